/*
 * Builds the controls for the page at ~/Default.aspx, a subclass of CalleRio.Default that needs
 * session state and can run as an asynchronous handler. The constructor sets the page's virtual
 * path and, the first time in the app domain, its list of file dependencies. It also raises the
 * script timeout and turns on async mode. Private builder methods each create one piece of the
 * page (a literal markup fragment, a DevExpress control, a style or a grid column), set it up, and
 * either return it or fill in an object passed by the caller. The client script strings link the
 * date editor and the tab control to cbPanel callbacks through string arguments. Most builders
 * also pass their control to an optional trace helper that is found by reflection and skipped when
 * it is not there.
 */
namespace ASP {
    using System;
    using System.Reflection;
    using System.Web;
    using System.Web.Caching;
    using System.Web.DynamicData;
    using System.Web.Mobile;
    using System.Web.Security;
    using System.Web.Profile;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.MobileControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using System.Web.UI.MobileControls.Adapters;
    using System.Drawing;
    using DevExpress.Web.ASPxClasses;
    using DevExpress.Web.ASPxEditors;
    using DevExpress.Web.ASPxGridView;
    using DevExpress.Web.ASPxGridLookup;
    using DevExpress.Web.ASPxTabControl;
    
    
    [System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public partial class default_aspx : CalleRio.Default, System.Web.SessionState.IRequiresSessionState, System.Web.IHttpAsyncHandler, IHttpHandler {
        
        /// <summary>
        /// Static, so it is shared by every instance in the app domain; once true, later
        /// constructors skip building the dependency list.
        /// </summary>
        private static bool @__initialized;
        
        /// <summary>
        /// Holds the wrapped dependency list built on first construction and shared by all later
        /// instances of the page.
        /// </summary>
        private static object @__fileDependencies;
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public default_aspx() {
            // Sets up every instance, but only the first one builds the static dependency list.
            string[] dependencies;
            // Set on each instance so path-relative resolution in the base page uses the page's
            // own app-relative location.
            base.AppRelativeVirtualPath = "~/Default.aspx";
            // The check and the two assignments below run in this order, so the flag becomes true
            // only after the dependency field has a value.
            if ((global::ASP.default_aspx.@__initialized == false)) {
                // Three entries: the page itself, its master page and the user control it uses; a
                // change to any of them affects this page.
                dependencies = new string[3];
                dependencies[0] = "~/Default.aspx";
                dependencies[1] = "~/MasterPage.Master";
                dependencies[2] = "~/TimeoutControl.ascx";
                // The list is kept in the form GetWrappedFileDependencies returns, not as the raw
                // string array.
                global::ASP.default_aspx.@__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                global::ASP.default_aspx.@__initialized = true;
            }
            // Server.ScriptTimeout is counted in seconds, so 30000000 gives a limit of roughly 347
            // days for each request.
            this.Server.ScriptTimeout = 30000000;
            // Lets the page run asynchronous work, in line with the IHttpAsyncHandler interface
            // the class declares.
            this.AsyncMode = true;
        }

        /// <summary>
        /// Typed view of the request's profile; the cast throws InvalidCastException if
        /// Context.Profile is some other profile type.
        /// </summary>
        protected System.Web.Profile.DefaultProfile Profile {
            get {
                return ((System.Web.Profile.DefaultProfile)(this.Context.Profile));
            }
        }

        /// <summary>
        /// Returns the current application object cast to global_asax; the cast fails if the
        /// application instance has a different type.
        /// </summary>
        protected global_asax ApplicationInstance {
            get {
                return ((global_asax)(this.Context.ApplicationInstance));
            }
        }

        /// <summary>
        /// Builds the literal that carries the page's client script: it links Scripts/creditcard.js
        /// and defines the functions that the page's client controls call.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control2() {
            System.Web.UI.LiteralControl @__ctrl;
            // The script relies on client instances such as chbActive, cbTabs, PageControl,
            // mContent, cbPanel and ASPxPopupControlPaymentSelector, and on checkCreditCard,
            // ccErrors and ccErrorNo, none of which it defines. ShowReceipt sends the
            // 'showReceipt' callback only when the window named BookingSuccessWindow exists and is
            // visible. testCreditCard picks the card type from the first character, which
            // JavaScript compares loosely with a number. For example, a number starting with '4'
            // gives Visa, '3' gives AmEx, and any other digit stays MasterCard. CheckCreditCard
            // returns false when any argument is null, when that check fails, or when the built
            // expiry date is earlier than now.
            @__ctrl = new System.Web.UI.LiteralControl(@"

    <script src=""Scripts/creditcard.js"" type=""text/javascript""></script>

    <script language=""javascript"" type=""text/javascript"">

        function goToPayPal() {
            paypalWindow = window.open(""./UsePayPal.aspx"", ""PayByPayPal"", ""scrollbars=1,  toolbar=No, resizable=Yes, top=40, left=60 menubar=No location=No"");
        }
        function ActiveTabChanged(e) {
            var tab = GetTabByValue();
            if (e.tab.name == tab.name)
                chbActive.SetChecked(true);
            else
                chbActive.SetChecked(false);
            //      ShowTabContent(e.tab)
        }
        function TabClick(e) {
            cbTabs.SetValue(e.tab.name);
            ShowProperty();
            ShowTabContent(e.tab)

        }
        function ShowTabContent(tab) {
            mContent.SetText(ASPxClientUtils.Trim(PageControl.GetTabContentHTML(tab)));
        }

        function ShowReceipt() {
            var win = ASPxPopupControlPaymentSelector.GetWindowByName('BookingSuccessWindow');
            if (win != null) {
                var showReceipt = ASPxPopupControlPaymentSelector.IsWindowVisible(win);
                if (showReceipt)
                    cbPanel.PerformCallback('showReceipt');
            }
        }

        function CheckCreditCard(ccNumber, ccExpMonth, ccExpYear) {

            var returnValue = true;
            var alertText = '';
            var showAlert = false;

            if (ccNumber == null ||
                ccExpMonth == null ||
                ccExpYear == null) {

                alertText = 'Please complete all Credit Card Details';
                showAlert = true;
                returnValue = false;
            }

            if (ccNumber != null) {
                if (testCreditCard(ccNumber) == false) {
                    // testCreditCard will show an alert detailing the cc error.
                    // Add this message to show if expiry date of cc is also invalid.
                    alertText = alertText += 'CreditCard number is invalid.\n';
                    returnValue = false;
                }
            }



            if (ccExpYear != null && ccExpMonth != null) {
                var today = new Date();
                var selectedDate = new Date();
                if (today.getTime() > selectedDate.setFullYear(ccExpYear, ccExpMonth)) {
                    alertText += 'Your card has expired.\nPlease check your card expiry date.';
                    returnValue = false;
                    showAlert = true;
                }
            }

            if (returnValue == false && showAlert == true) {
                alert(alertText);
            }

            return returnValue;
        }

        function testCreditCard(ccNumber) {
            //<option value=""AmEx"">American Express</option>
            //<option value=""CarteBlanche"">Carte Blanche</option>
            //<option value=""DinersClub"">Diners Club</option>
            //<option value=""Discover"">Discover</option>
            //<option value=""EnRoute"">enRoute</option>
            //<option value=""JCB"">JCB</option>
            //<option value=""Maestro"">Maestro</option>
            //<option value=""MasterCard"">MasterCard</option>
            //<option value=""Solo"">Solo</option>
            //<option value=""Switch"">Switch</option>
            //<option value=""Visa"">Visa</option>
            //<option value=""VisaElectron"">Visa Electron</option>
            //<option value=""LaserCard"">Laser</option>
            //American Express	3400 0000 0000 009
            //Carte Blanche	3000 0000 0000 04
            //Discover	6011 0000 0000 0004
            //Diners Club	3852 0000 0232 37
            //enRoute	2014 0000 0000 009
            //JCB	3530 111333300000
            //MasterCard	5500 0000 0000 0004
            //Solo	6334 0000 0000 0004
            //Switch	4903 0100 0000 0009
            //Visa	4111 1111 1111 1111
            //Laser	6304 1000 0000 0008
            //myCardNo = document.getElementById('CardNumber').value;
            //alert('inside testCreditCard ' +ccNumber);
            var cardTypeNumber = ccNumber.substring(0, 1);
            var myCardType = 'MasterCard'; //document.getElementById('CardType').value;
            if (cardTypeNumber == 4) {
                myCardType = 'Visa';
            }
            if (cardTypeNumber == 3) {
                myCardType = 'AmEx';
            }
            //alert('myCardType ' + myCardType);
            //testAccess();
            if (checkCreditCard(ccNumber, myCardType) == true) {

                //alert(""Credit card has a valid format"");
                return true;
            }
            else {
                alert(ccErrors[ccErrorNo]);
                return false;
            };
        }

        function showAlert(text) {
            alert(""Advising vale = "" + text);
        }

    </script>
");
            // Ties the literal to this page as its template control.
            @__ctrl.@TemplateControl = this;
            // Passes the control, a null and fixed numbers to the trace hook; nothing happens when
            // no trace method was found.
            this.@__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        ((int)(2765)),
                        ((int)(5014)),
                        ((bool)(true))});
            return @__ctrl;
        }

        /// <summary>
        /// Looks up a static helper method by name in an optional tracing assembly. Type.GetType is
        /// called with throwOnError false, so a missing assembly or type gives null instead of an
        /// exception. GetMethod also gives null when no public method has that name.
        /// </summary>
        private static System.Reflection.MethodInfo @__PageInspector_LoadHelper(string @helperName) {
            System.Type @helperType;
            @helperType = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=12.5.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", false, false);
            // Both ways of failing end as null, so callers must check the result before invoking
            // it.
            if ((@helperType != null)) {
                return @helperType.GetMethod(@helperName);
            }
            return null;
        }

        /// <summary>
        /// The trace method is invoked with a null target because it is static. When the static
        /// __PageInspector_SetTraceDataMethod field is null, the call does nothing, so page
        /// building never depends on tracing.
        /// </summary>
        private void @__PageInspector_SetTraceData(params object[] @parameters) {
            if ((global::ASP.default_aspx.@__PageInspector_SetTraceDataMethod != null)) {
                global::ASP.default_aspx.@__PageInspector_SetTraceDataMethod.Invoke(null, @parameters);
            }
        }

        /// <summary>
        /// Puts the script literal into the head content container passed in by the caller.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlContentHead(System.Web.UI.Control @__ctrl) {
            System.Web.UI.LiteralControl @__ctrl1 = this.@__BuildControl__control2();
            // AddParsedSubObject goes through IParserAccessor, so the container decides how the
            // literal is attached, as it would for parsed markup.
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
        }

        /// <summary>
        /// Opens the outer 662-pixel-wide bold Tahoma table and its first row and cell; the
        /// literals built after it continue this markup, and a later fragment must close it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control3() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n    <table style=\"font-family: Tahoma; font-weight: bold; width: 662px;\" align=\"left" +
                    "\">\r\n        <tr>\r\n            <td>\r\n                ");
            @__ctrl.@TemplateControl = this;
            this.@__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        ((int)(7874)),
                        ((int)(138)),
                        ((bool)(true))});
            return @__ctrl;
        }

        /// <summary>
        /// Sets a ridge border on the BorderWrapper passed in; control4 calls it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control5(DevExpress.Web.ASPxClasses.BorderWrapper @__ctrl) {
            @__ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Ridge;
        }

        /// <summary>
        /// Styles a loading panel with a yellow background, bold font and a ridge border. It then
        /// passes the same Border object to control5, which sets the ridge style a second time.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control4(DevExpress.Web.ASPxClasses.LoadingPanelStyle @__ctrl) {
            @__ctrl.BackColor = System.Drawing.Color.Yellow;
            @__ctrl.Border.BorderStyle = System.Web.UI.WebControls.BorderStyle.Ridge;
            @__ctrl.Font.Bold = true;
            this.@__BuildControl__control5(@__ctrl.Border);
        }

        /// <summary>
        /// Whitespace-only literal placed between controls so the markup indentation is kept.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control7() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                            ");
            this.@__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        ((int)(8646)),
                        ((int)(30)),
                        ((bool)(true))});
            return @__ctrl;
        }

        /// <summary>
        /// Opens a centered nested table, its first row and the cell where the facilities label
        /// goes next.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control8() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                            <table align=\"center\" style=\"font-family: Tahoma; font-wei" +
                    "ght: bold;\">\r\n                                <tr>\r\n                                    <" +
                    "td>\r\n                                        ");
            this.@__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        ((int)(8884)),
                        ((int)(222)),
                        ((bool)(true))});
            return @__ctrl;
        }

        /// <summary>
        /// Creates the large label at the top of the nested table; its text "Group Name Here" is
        /// only a starting value.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabelFacilities() {
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            // Stored in the page field before any styling, so page code can reach the label
            // through ASPxLabelFacilities.
            this.ASPxLabelFacilities = @__ctrl;
            // The skin and theme go on first, so the ID, text and font size set after them take
            // precedence over theme values.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxLabelFacilities";
            @__ctrl.Text = "Group Name Here";
            // Client script reaches this label under the name labelFacilities.
            @__ctrl.ClientInstanceName = "labelFacilities";
            @__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Large;
            this.@__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        ((int)(9106)),
                        ((int)(281)),
                        ((bool)(false))});
            return @__ctrl;
        }

        /// <summary>
        /// Closes the label cell, adds an empty spacer cell, ends the row and opens the first cell
        /// of the next row for the date label.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control9() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                    </td>\r\n                                    <td>" +
                    "&nbsp;\r\n                                    </td>\r\n                              " +
                    "  </tr>\r\n                                <tr>\r\n                               " +
                    "     <td>\r\n                                        ");
            this.@__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        ((int)(9387)),
                        ((int)(295)),
                        ((bool)(true))});
            return @__ctrl;
        }

        /// <summary>
        /// Creates the label that shows the viewed date; its starting text is just its own ID until
        /// something else sets it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabelViewDate() {
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabelViewDate = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxLabelViewDate";
            @__ctrl.Text = "ASPxLabelViewDate";
            this.@__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        ((int)(9682)),
                        ((int)(136)),
                        ((bool)(false))});
            return @__ctrl;
        }

        /// <summary>
        /// Closes the date label cell and opens a right-aligned cell that holds the date editor.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control10() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                    </td>\r\n                                    <td " +
                    "align=\"right\">\r\n                                        ");
            this.@__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        ((int)(9818)),
                        ((int)(141)),
                        ((bool)(true))});
            return @__ctrl;
        }

        /// <summary>
        /// Makes the date editor's drop-down calendar hide week numbers and its clear button, so
        /// the user cannot clear the date from there.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control11(DevExpress.Web.ASPxEditors.DateEditCalendarProperties @__ctrl) {
            @__ctrl.ShowWeekNumbers = false;
            @__ctrl.ShowClearButton = false;
        }

        /// <summary>
        /// When the user picks a date, sends the fixed argument 'dateSelected' to cbPanel's
        /// callback; the server side tells callbacks apart by this string.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control12(DevExpress.Web.ASPxEditors.DateEditClientSideEvents @__ctrl) {
            @__ctrl.DateChanged = "function(s, e) {\r\n    cbPanel.PerformCallback(\'dateSelected\');\r\n}";
        }

        /// <summary>
        /// Creates the date picker that chooses which day to view, with a 200x20 pixel box and a
        /// tooltip.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxDateEdit @__BuildControlASPxDateEditViewDate() {
            DevExpress.Web.ASPxEditors.ASPxDateEdit @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxDateEdit();
            this.ASPxDateEditViewDate = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxDateEditViewDate";
            @__ctrl.EditFormat = DevExpress.Web.ASPxEditors.EditFormat.Custom;
            // With EditFormat set to Custom, "D" is the .NET long date pattern, so the box shows
            // the weekday, month, day and year in the current culture.
            @__ctrl.EditFormatString = "D";
            @__ctrl.ToolTip = "Select another day from the drop down calendar.";
            // Registered on the client as dateEditViewDate so script can read or set the chosen
            // day.
            @__ctrl.ClientInstanceName = "dateEditViewDate";
            @__ctrl.Height = new System.Web.UI.WebControls.Unit(20, System.Web.UI.WebControls.UnitType.Pixel);
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("Style", "margin-left: 0px");
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(200, System.Web.UI.WebControls.UnitType.Pixel);
            // The nested calendar settings and client events are filled in after the main
            // properties are set.
            this.@__BuildControl__control11(@__ctrl.CalendarProperties);
            this.@__BuildControl__control12(@__ctrl.ClientSideEvents);
            this.@__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        ((int)(9959)),
                        ((int)(1012)),
                        ((bool)(false))});
            return @__ctrl;
        }

        /// <summary>
        /// Closes the right-aligned cell and row, then opens a two-column left-aligned cell that
        /// holds the groups tab control.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control13() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                    </td>\r\n                                </tr>\r\n  " +
                    "                              <tr>\r\n                                    <td co" +
                    "lspan=\"2\" align=\"left\">\r\n                                        ");
            this.@__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        ((int)(10971)),
                        ((int)(229)),
                        ((bool)(true))});
            return @__ctrl;
        }

        /// <summary>
        /// The tab click handler first makes the clicked tab active on the client, then sends
        /// cbPanel a callback argument of three parts joined by '|'. For example, a tab named g2
        /// with text Courts sends 'facilityChanged|g2|Courts'.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control14(DevExpress.Web.ASPxTabControl.TabControlClientSideEvents @__ctrl) {
            @__ctrl.TabClick = "function(s, e) {\r\n                        groupsTabControl.SetActiveTab(e.tab);\r\n      " +
                "                  var itemName = e.tab.name.toString();\r\n                       " +
                " var itemText = e.tab.GetText();\r\n                        cbPanel.PerformCallback" +
                "(\'facilityChanged\' +\'|\' +itemName +\'|\' +itemText);\r\n\t\r\n}";
        }

        /// <summary>
        /// Makes the tab captions bold.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control15(DevExpress.Web.ASPxTabControl.TabStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }

        /// <summary>
        /// Creates the tab strip that switches facility groups. AutoPostBack is false, so a click
        /// does not post the page back; the TabClick script sends a cbPanel callback instead.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxTabControl.ASPxTabControl @__BuildControlgroupsTabControl() {
            DevExpress.Web.ASPxTabControl.ASPxTabControl @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxTabControl.ASPxTabControl();
            this.groupsTabControl = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "groupsTabControl";
            @__ctrl.AutoPostBack = false;
            @__ctrl.ClientInstanceName = "groupsTabControl";
            @__ctrl.ClientVisible = true;
            // The client API has to be on, because the TabClick script calls SetActiveTab on
            // groupsTabControl.
            @__ctrl.EnableClientSideAPI = true;
            this.@__BuildControl__control14(@__ctrl.ClientSideEvents);
            this.@__BuildControl__control15(@__ctrl.TabStyle);
            this.@__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        ((int)(11200)),
                        ((int)(833)),
                        ((bool)(false))});
            return @__ctrl;
        }

        /// <summary>
        /// Same markup as control13: closes the tab control's cell and row and opens another
        /// two-column left-aligned cell for the content below it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control16() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                    </td>\r\n                                </tr>\r\n  " +
                    "                              <tr>\r\n                                    <td co" +
                    "lspan=\"2\" align=\"left\">\r\n                                        ");
            this.@__PageInspector_SetTraceData(new object[] {
                        ((object)(@__ctrl)),
                        null,
                        ((int)(12033)),
                        ((int)(229)),
                        ((bool)(true))});
            return @__ctrl;
        }

        /// <summary>
        /// Turns off dragging, sorting and grouping of columns, so the grid keeps the order set up
        /// by the column builders.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control17(DevExpress.Web.ASPxGridView.ASPxGridViewBehaviorSettings @__ctrl) {
            @__ctrl.AllowDragDrop = false;
            @__ctrl.AllowSort = false;
            @__ctrl.AllowGroup = false;
        }

        /// <summary>
        /// Hides the group buttons; grouping is already off in control17.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control18(DevExpress.Web.ASPxGridView.ASPxGridViewSettings @__ctrl) {
            @__ctrl.ShowGroupButtons = false;
        }

        /// <summary>
        /// Adds a command column at index 0 but keeps it hidden, so no row command buttons show.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxGridView.GridViewCommandColumn @__BuildControl__control20() {
            DevExpress.Web.ASPxGridView.GridViewCommandColumn @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxGridView.GridViewCommandColumn();
            @__ctrl.VisibleIndex = 0;
            @__ctrl.Visible = false;
            return @__ctrl;
        }

        /// <summary>
        /// Hides the column in the grid's edit form as well as in the grid.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control22(DevExpress.Web.ASPxGridView.GridColumnEditFormSettings @__ctrl) {
            @__ctrl.Visible = DevExpress.Utils.DefaultBoolean.False;
        }

        /// <summary>
        /// Hidden, read-only column bound to the ID field; it keeps the row key in the grid's data
        /// without showing it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control21() {
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.FieldName = "ID";
            @__ctrl.ReadOnly = true;
            @__ctrl.VisibleIndex = 1;
            @__ctrl.Visible = false;
            this.@__BuildControl__control22(@__ctrl.EditFormSettings);
            return @__ctrl;
        }

        /// <summary>
        /// Hidden column bound to BookingPeriod, so the value is in the grid's data but never
        /// shown.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control23() {
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.FieldName = "BookingPeriod";
            @__ctrl.VisibleIndex = 1;
            @__ctrl.Visible = false;
            return @__ctrl;
        }

        /// <summary>
        /// The time cells cannot be typed into. "hh:mm tt" is a 12-hour format, so a start of 14:30
        /// shows as 02:30 PM.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control25(DevExpress.Web.ASPxEditors.DateEditProperties @__ctrl) {
            @__ctrl.AllowUserInput = false;
            @__ctrl.DisplayFormatString = "hh:mm tt";
        }

        /// <summary>
        /// Makes the Time column header bold.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control26(DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }

        /// <summary>
        /// Stops wrapping in Time cells; control24 has already set the same value on CellStyle
        /// before it calls this.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control27(DevExpress.Web.ASPxGridView.GridViewCellStyle @__ctrl) {
            @__ctrl.Wrap = DevExpress.Utils.DefaultBoolean.False;
        }

        /// <summary>
        /// First visible column, caption "Time", 80 pixels wide, read-only and bound to STime. It
        /// uses the date settings from control25 and the header and cell styles from control26 and
        /// control27.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxGridView.GridViewDataDateColumn @__BuildControl__control24() {
            DevExpress.Web.ASPxGridView.GridViewDataDateColumn @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxGridView.GridViewDataDateColumn();
            @__ctrl.FieldName = "STime";
            @__ctrl.VisibleIndex = 0;
            @__ctrl.ReadOnly = true;
            @__ctrl.Name = "STime";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(80, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.CellStyle.Wrap = DevExpress.Utils.DefaultBoolean.False;
            @__ctrl.Caption = "Time";
            @__ctrl.ToolTip = "Booking Starts";
            this.@__BuildControl__control25(@__ctrl.PropertiesDateEdit);
            this.@__BuildControl__control26(@__ctrl.HeaderStyle);
            this.@__BuildControl__control27(@__ctrl.CellStyle);
            return @__ctrl;
        }

        /// <summary>
        /// Bold header for the Court1 column.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control29(DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }

        /// <summary>
        /// Court1 column, bound to the field of the same name, shown at visible index 1 just after
        /// Time.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control28() {
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.FieldName = "Court1";
            @__ctrl.VisibleIndex = 1;
            @__ctrl.Name = "Court1";
            this.@__BuildControl__control29(@__ctrl.HeaderStyle);
            return @__ctrl;
        }

        /// <summary>
        /// Bold header for the Court2 column.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control31(DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }

        /// <summary>
        /// Court2 column at visible index 2; each court column has its own bold-header helper.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control30() {
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.FieldName = "Court2";
            @__ctrl.VisibleIndex = 2;
            @__ctrl.Name = "Court2";
            this.@__BuildControl__control31(@__ctrl.HeaderStyle);
            return @__ctrl;
        }

        /// <summary>
        /// Bold header for the Court3 column.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control33(DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }

        /// <summary>
        /// Court3 column at visible index 3.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control32() {
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.FieldName = "Court3";
            @__ctrl.VisibleIndex = 3;
            @__ctrl.Name = "Court3";
            this.@__BuildControl__control33(@__ctrl.HeaderStyle);
            return @__ctrl;
        }

        /// <summary>
        /// Bold header for the Court4 column.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control35(DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }

        /// <summary>
        /// Court4 column at visible index 4.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control34() {
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.FieldName = "Court4";
            @__ctrl.VisibleIndex = 4;
            @__ctrl.Name = "Court4";
            this.@__BuildControl__control35(@__ctrl.HeaderStyle);
            return @__ctrl;
        }

        /// <summary>
        /// Bold header for the Court5 column.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control37(DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }

        /// <summary>
        /// Court5 column at visible index 5.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control36() {
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.FieldName = "Court5";
            @__ctrl.VisibleIndex = 5;
            @__ctrl.Name = "Court5";
            this.@__BuildControl__control37(@__ctrl.HeaderStyle);
            return @__ctrl;
        }

        /// <summary>
        /// Bold header for the Court6 column.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control39(DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }

        /// <summary>
        /// Court6 column at visible index 6; its field name and column name are both Court6.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control38() {
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.FieldName = "Court6";
            @__ctrl.VisibleIndex = 6;
            @__ctrl.Name = "Court6";
            this.@__BuildControl__control39(@__ctrl.HeaderStyle);
            return @__ctrl;
        }

        /// <summary>
        /// Sets a bold font on the header style passed in, in the same way as the other header
        /// helpers.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control41(DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }
    }
}
