/*
 * Builds the control tree for the My Reservations page on top of the CalleRio.MyReservations base
 * class: a head block with client script and a style rule, and a main content area that holds a
 * callback panel. Inside the panel sit a reservations grid fed by an XPO data source, a hidden
 * field that lives only in the browser, a show-expired check box, and a popup with a
 * cancel-confirmation window and a result window. Each __BuildControl method creates or configures
 * one object and hands it back to the builder above it, so the call tree mirrors the nesting of
 * the markup and the order of the Add calls fixes the render order. FrameworkInitialize starts the
 * whole build, using a dependency list that the first constructed instance stores in static fields
 * for later instances to reuse. Cancellation runs through the script: CancelBooking stores a value
 * in the hidden field and opens PleaseConfirm, and that window's Cancel Reservation button sends
 * the value in a callback to the panel's Callback handler.
 */
namespace ASP 
{
    using System;
    using System.Web;
    using System.Web.Caching;
    using System.Web.DynamicData;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using CalleRio;
    
    
    /// <summary>
    /// Page handler type for ~/MyReservations.aspx. It adds the control tree to the inherited
    /// MyReservations logic. IRequiresSessionState gives each request read/write session access,
    /// and IHttpHandler lets ASP.NET dispatch requests straight to ProcessRequest.
    /// </summary>
    [global::System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public class myreservations_aspx : CalleRio.MyReservations, System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler {
        
        /// <summary>
        /// Static flag shared by every instance of the page. It becomes true after the first
        /// constructor has filled __fileDependencies, so later instances skip building the list
        /// again.
        /// </summary>
        private static bool @__initialized;
        
        /// <summary>
        /// Static holder for the wrapped dependency list that GetWrappedFileDependencies returns.
        /// It is typed as object because its only consumer is AddWrappedFileDependencies in
        /// FrameworkInitialize, which receives it unchanged.
        /// </summary>
        private static object @__fileDependencies;
        
        /// <summary>
        /// Runs once per request instance. It sets the virtual path, fills the shared dependency
        /// list on first use only, and sets the script timeout for the request this instance
        /// serves.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public @myreservations_aspx() {
            string[] dependencies;
            // The app-relative path has to be set before any later step resolves "~/" URLs or
            // relative paths against this page.
            this.AppRelativeVirtualPath = "~/MyReservations.aspx";
            // Only the first constructed instance gets here. Every later instance finds the flag
            // already true and reuses the stored list.
            if ((global::ASP.myreservations_aspx.@__initialized == false)) {
                // Three files make up the page: the page markup, its master page and a user
                // control. An edit to any one of them makes ASP.NET treat this page type as out of
                // date.
                dependencies = new string[3];
                dependencies[0] = "~/MyReservations.aspx";
                dependencies[1] = "~/MasterPage.Master";
                dependencies[2] = "~/TimeoutControl.ascx";
                // The wrapped list is stored before the flag is set, so the flag never reads true
                // while the list is still unset on this path.
                global::ASP.myreservations_aspx.@__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                global::ASP.myreservations_aspx.@__initialized = true;
            }
            // HttpServerUtility.ScriptTimeout is measured in seconds. It is assigned on every
            // construction, so each request handled by a new instance gets this same limit.
            this.Server.ScriptTimeout = 30000000;
        }
        
        /// <summary>
        /// Typed access to the current user's profile. A direct cast throws InvalidCastException if
        /// Context.Profile is of another type, and passes a null through unchanged.
        /// </summary>
        protected global::System.Web.Profile.DefaultProfile Profile {
            get {
                return ((global::System.Web.Profile.DefaultProfile)(this.Context.Profile));
            }
        }
        
        /// <summary>
        /// Typed access to the running application object as the global_asax class. Like Profile,
        /// it uses a direct cast, so a mismatched type throws and a null passes through.
        /// </summary>
        protected global::ASP.global_asax ApplicationInstance {
            get {
                return ((global::ASP.global_asax)(this.Context.ApplicationInstance));
            }
        }
        
        /// <summary>
        /// Builds the single literal that fills the "head" content area: client script plus a style
        /// rule that gives class style1 a width of 100%.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control2() {
            global::System.Web.UI.LiteralControl @__ctrl;
            // CancelBooking stores its argument in hfBNumber under "bookingData" and opens the
            // popup window named PleaseConfirm. btnCancelReservationClick reads that value back
            // and calls callbackPanel.PerformCallback with "btnCancelReservationClick|" plus the
            // value, so a stored value of 1024 is sent as "btnCancelReservationClick|1024".
            // hidePopup hides a window by name. GetPopupControl maps 'Popup' to ClientPopup and
            // 'Error' to ASPxPopupErrorClientControl, and returns undefined for any other name.
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n    <script language=\"javascript\" type=\"text/javascript\">\r\n        funct" +
                    "ion CancelBooking(bData) {\r\n            var sentData = bData;\r\n            //wi" +
                    "ndow.alert(\'bData received = \' +sentData);\r\n            hfBNumber.Set(\"bookingDat" +
                    "a\", sentData);\r\n\r\n            //window.alert(\"Setted\");\r\n            var bn = hf" +
                    "BNumber.Get(\"bookingData\");\r\n            //window.alert(bn);\r\n\r\n            //win" +
                    "dow.alert(\'Got this far \' + bn);  //BookingNumber);\r\n            var popupControl = " +
                    "GetPopupControl(\'Popup\');\r\n            //window.alert(\'popupControl value is \' +" +
                    " popupControl.toString());\r\n            var windowName = \'PleaseConfirm\';\r\n        " +
                    "    //window.alert(\'windowName is \' + windowName.toString()); //  popupControl.Ge" +
                    "tWindowByName(WindowName);\r\n            var windowControlName = popupControl.GetWind" +
                    "owByName(windowName);\r\n            popupControl.ShowWindow(windowControlName);\r\n  " +
                    "          //popupControl.ShowWindow(windowName);\r\n            //window.alert(\'se" +
                    "lection changed\');\r\n            //      var parameters = \'btnSubscribeClickEvent|\'" +
                    " + EventID;\r\n            //      callbackPanel.PerformCallback(parameters);\r\n        " +
                    "}\r\n\r\n        function btnCancelReservationClick() {\r\n\r\n            var bData = hf" +
                    "BNumber.Get(\"bookingData\");\r\n            //window.alert(\'Got this far \' + bNumber" +
                    "); \r\n            var parameters = \'btnCancelReservationClick|\' + bData;\r\n            " +
                    "//window.alert(\'Got this far \' + parameters); \r\n            callbackPanel.Perfo" +
                    "rmCallback(parameters);\r\n        }\r\n\r\n        //    function btnSubscribeConfirme" +
                    "dEvent() {\r\n        //      var parameters = \'btnSubscribeConfirmedClickEvent\';\r\n  " +
                    "      //      callbackPanel.PerformCallback(parameters);\r\n        //    }\r\n        " +
                    "function hidePopup(WindowName) {\r\n            var popupControl = GetPopupControl(\'" +
                    "Popup\');\r\n            var windowName = popupControl.GetWindowByName(WindowName);\r\n  " +
                    "          popupControl.HideWindow(windowName);\r\n        }\r\n\r\n        //    functi" +
                    "on showSubscribePopup(WindowName) {\r\n        //      var popupControl = GetPopupCo" +
                    "ntrol(\'Subscribe\');\r\n        //      var windowName = popupControl.GetWindowByName(Win" +
                    "dowName);\r\n        //      popupControl.ShowWindow(windowName);\r\n        //    }\r\n  " +
                    "      function GetPopupControl(name) {\r\n            if (name == \'Popup\')\r\n          " +
                    "      return ClientPopup;\r\n            else if (name == \'Error\')\r\n                " +
                    "return ASPxPopupErrorClientControl;\r\n        }\r\n\r\n    </script>\r\n    <style type" +
                    "=\"text/css\">\r\n        .style1\r\n        {\r\n            width: 100%;\r\n        }\r\n " +
                    "   </style>\r\n\r\n");
            // Ties the literal to this page as its template control, the same way the other head
            // and main-content literals are tied.
            @__ctrl.TemplateControl = this;
            // Forwards the control to the optional tracing helper. The call does nothing when that
            // helper was not found at type load.
            __PageInspector_SetTraceData(@__ctrl, null, 2025, 2549, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Looks up a static tracing method by name through reflection, so the page carries no
        /// compile-time reference to the tracing assembly. It returns null when the assembly or the
        /// method is unavailable.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
            // Type.GetType with only a name string returns null, without throwing, when the
            // assembly cannot be loaded. That null is the normal result on machines without the
            // tracing tools.
            System.Type helpersType = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=12.5.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a");
            if ((helpersType != null)) {
                // GetMethod returns null when no public method has this name, so callers have to
                // handle null from both this branch and the one below.
                return helpersType.GetMethod(helperName);
            }
            return null;
        }
        
        /// <summary>
        /// Every trace call in the file funnels through here. The params array is passed on as the
        /// argument list of the target method.
        /// </summary>
        private void __PageInspector_SetTraceData(params object[] parameters) {
            // The null check turns every trace call into a no-op when the helper is missing.
            // Invoke uses a null target because the looked-up method is static.
            if ((global::ASP.myreservations_aspx.@__PageInspector_SetTraceDataMethod != null)) {
                global::ASP.myreservations_aspx.@__PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Template body for the master page's "head" placeholder. It adds only the
        /// script-and-style literal built by control2.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlContent1(global::System.Web.UI.Control @__ctrl) {
            System.Web.UI.LiteralControl @__ctrl1;
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__ctrl1 = this.@__BuildControl__control2();
            @__parser.AddParsedSubObject(@__ctrl1);
        }
        
        /// <summary>
        /// Whitespace literal placed before the callback panel in the "mainContent" area.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control3() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n    ");
            @__ctrl.TemplateControl = this;
            __PageInspector_SetTraceData(@__ctrl, null, 4679, 6, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Sets a ridge border on the border object of the loading panel style. control4 passes
        /// that object in.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control5(global::DevExpress.Web.ASPxClasses.BorderWrapper @__ctrl) {
            @__ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Ridge;
        }
        
        /// <summary>
        /// Styles the loading panel that the callback panel shows during a callback: a yellow
        /// background, bold text, and centered alignment both ways.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control4(global::DevExpress.Web.ASPxClasses.LoadingPanelStyle @__ctrl) {
            @__ctrl.BackColor = System.Drawing.Color.Yellow;
            // This ridge border is set again by control5 on the same Border object two lines down,
            // and the end result is the same ridge style.
            @__ctrl.Border.BorderStyle = System.Web.UI.WebControls.BorderStyle.Ridge;
            @__ctrl.Font.Bold = true;
            @__ctrl.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Middle;
            @__ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center;
            this.@__BuildControl__control5(@__ctrl.Border);
        }
        
        /// <summary>
        /// Whitespace literal that opens the panel content, ahead of the grid.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control8() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                ");
            __PageInspector_SetTraceData(@__ctrl, null, 5292, 18, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Column for the IsPaid field. It is marked not visible, but the field stays in each row's
        /// data for code that reads it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control10() {
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            // FieldName is what binds the column to a data property. Caption only sets the header
            // text, and Name lets code look the column up.
            @__ctrl.FieldName = "IsPaid";
            @__ctrl.ShowInCustomizationForm = true;
            @__ctrl.Visible = false;
            @__ctrl.VisibleIndex = 0;
            @__ctrl.Caption = "IsPaid";
            @__ctrl.Name = "IsPaid";
            return @__ctrl;
        }
        
        /// <summary>
        /// Keeps the column out of the grid's edit form. It is applied to the ID column through
        /// control11.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control12(global::DevExpress.Web.ASPxGridView.GridColumnEditFormSettings @__ctrl) {
            @__ctrl.Visible = global::DevExpress.Utils.DefaultBoolean.False;
        }
        
        /// <summary>
        /// Column for the ID field, marked not visible and read-only, and left out of the edit form
        /// by control12.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control11() {
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.FieldName = "ID";
            @__ctrl.ShowInCustomizationForm = true;
            @__ctrl.Visible = false;
            @__ctrl.VisibleIndex = 1;
            @__ctrl.ReadOnly = true;
            this.@__BuildControl__control12(@__ctrl.EditFormSettings);
            return @__ctrl;
        }
        
        /// <summary>
        /// Column for BookingNumber, the field the grid also uses as its row key. It is marked not
        /// visible, and ShowInCustomizationForm is false, so it cannot be brought back from the
        /// customization form.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control13() {
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.FieldName = "BookingNumber";
            @__ctrl.ShowInCustomizationForm = false;
            @__ctrl.Visible = false;
            @__ctrl.VisibleIndex = 1;
            return @__ctrl;
        }
        
        /// <summary>
        /// Editor settings for PlayDay. The "dddd" format shows only the full weekday name, and
        /// null values and typed input are both turned off.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control15(global::DevExpress.Web.ASPxEditors.DateEditProperties @__ctrl) {
            @__ctrl.DisplayFormatString = "dddd";
            @__ctrl.AllowNull = false;
            @__ctrl.AllowUserInput = false;
        }
        
        /// <summary>
        /// Column for PlayDay, captioned "Day", marked not visible, and using the weekday-only
        /// editor from control15.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn @__BuildControl__control14() {
            global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn();
            @__ctrl.FieldName = "PlayDay";
            @__ctrl.ShowInCustomizationForm = true;
            @__ctrl.Caption = "Day";
            @__ctrl.Visible = false;
            @__ctrl.VisibleIndex = 1;
            this.@__BuildControl__control15(@__ctrl.PropertiesDateEdit);
            return @__ctrl;
        }
        
        /// <summary>
        /// Date editor settings for PlayTime: no typed input and a 200-pixel editor width.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control17(global::DevExpress.Web.ASPxEditors.DateEditProperties @__ctrl) {
            @__ctrl.AllowUserInput = false;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(200, System.Web.UI.WebControls.UnitType.Pixel);
        }
        
        /// <summary>
        /// Column for PlayTime, captioned "Time", read-only and marked not visible.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn @__BuildControl__control16() {
            global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn();
            @__ctrl.FieldName = "PlayTime";
            @__ctrl.ReadOnly = true;
            @__ctrl.ShowInCustomizationForm = true;
            @__ctrl.Caption = "Time";
            @__ctrl.Visible = false;
            @__ctrl.VisibleIndex = 2;
            this.@__BuildControl__control17(@__ctrl.PropertiesDateEdit);
            return @__ctrl;
        }
        
        /// <summary>
        /// The format gives the weekday name, a 12-hour time with AM/PM, a literal &lt;br/&gt;, and
        /// then the month name, two-digit day and four-digit year. EncodeHtml is false so that the
        /// &lt;br/&gt; is output as markup and splits the value over two lines; with encoding on,
        /// the tag text would show literally.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control19(global::DevExpress.Web.ASPxEditors.DateEditProperties @__ctrl) {
            @__ctrl.DisplayFormatString = "dddd hh:mm tt <br/>MMMM dd, yyyy";
            @__ctrl.AllowUserInput = false;
            @__ctrl.EncodeHtml = false;
        }
        
        /// <summary>
        /// Header style for the Reservation Starts column: left-aligned, wrapping and bold.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control20(global::DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left;
            @__ctrl.Wrap = global::DevExpress.Utils.DefaultBoolean.True;
            @__ctrl.Font.Bold = true;
        }
        
        /// <summary>
        /// Column for PlayDateTime, the first visible column. SortIndex 0 with Ascending order
        /// makes it the primary sort, so the earliest reservation start comes first on the first
        /// page.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn @__BuildControl__control18() {
            global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn();
            @__ctrl.FieldName = "PlayDateTime";
            @__ctrl.SortIndex = 0;
            @__ctrl.SortOrder = global::DevExpress.Data.ColumnSortOrder.Ascending;
            @__ctrl.ReadOnly = true;
            @__ctrl.ShowInCustomizationForm = true;
            // At 190 pixels, the two-line value from control19 fits without each line being
            // wrapped again.
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(190, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Caption = "Reservation Starts";
            @__ctrl.VisibleIndex = 1;
            this.@__BuildControl__control19(@__ctrl.PropertiesDateEdit);
            this.@__BuildControl__control20(@__ctrl.HeaderStyle);
            return @__ctrl;
        }
        
        /// <summary>
        /// Same two-line date format as control19 for DateMade, again with HTML encoding off so the
        /// &lt;br/&gt; takes effect. Unlike the other date editors, typed input is left at its
        /// default here.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control22(global::DevExpress.Web.ASPxEditors.DateEditProperties @__ctrl) {
            @__ctrl.DisplayFormatString = "dddd hh:mm tt <br/>MMMM dd, yyyy";
            @__ctrl.EncodeHtml = false;
        }
        
        /// <summary>
        /// Bold header for the Date Reserved column.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control23(global::DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }
        
        /// <summary>
        /// Column for DateMade, captioned "Date Reserved". It uses VisibleIndex 7, the same number
        /// given to the Confirmed column, which is marked not visible.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn @__BuildControl__control21() {
            global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn();
            @__ctrl.FieldName = "DateMade";
            @__ctrl.ShowInCustomizationForm = true;
            @__ctrl.Caption = "Date Reserved";
            @__ctrl.VisibleIndex = 7;
            this.@__BuildControl__control22(@__ctrl.PropertiesDateEdit);
            this.@__BuildControl__control23(@__ctrl.HeaderStyle);
            return @__ctrl;
        }
        
        /// <summary>
        /// Turns off HTML encoding for BookingLength values, so any markup in the value is rendered
        /// rather than shown as text.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control25(global::DevExpress.Web.ASPxEditors.TextBoxProperties @__ctrl) {
            @__ctrl.EncodeHtml = false;
        }
        
        /// <summary>
        /// Bold, wrapping header for the BookingLength column.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control26(global::DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Wrap = global::DevExpress.Utils.DefaultBoolean.True;
            @__ctrl.Font.Bold = true;
        }
        
        /// <summary>
        /// Column for BookingLength at VisibleIndex 3. No Caption is set here, so the header text
        /// is left to the grid's default.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control24() {
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.FieldName = "BookingLength";
            @__ctrl.ShowInCustomizationForm = true;
            @__ctrl.VisibleIndex = 3;
            this.@__BuildControl__control25(@__ctrl.PropertiesTextEdit);
            this.@__BuildControl__control26(@__ctrl.HeaderStyle);
            return @__ctrl;
        }
        
        /// <summary>
        /// Bold header for the CourtName column.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control28(global::DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }
        
        /// <summary>
        /// Column for CourtName at VisibleIndex 2, which puts it second among the visible columns,
        /// right after Reservation Starts.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control27() {
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.FieldName = "CourtName";
            @__ctrl.ShowInCustomizationForm = true;
            @__ctrl.VisibleIndex = 2;
            this.@__BuildControl__control28(@__ctrl.HeaderStyle);
            return @__ctrl;
        }
        
        /// <summary>
        /// Bold header for the Player 2 column.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control30(global::DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }
        
        /// <summary>
        /// Player2Name, Player3Name and Player4Name take VisibleIndex 4, 5 and 6, so the three
        /// player columns sit side by side after BookingLength.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control29() {
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.FieldName = "Player2Name";
            @__ctrl.ShowInCustomizationForm = true;
            @__ctrl.Caption = "Player 2";
            @__ctrl.VisibleIndex = 4;
            this.@__BuildControl__control30(@__ctrl.HeaderStyle);
            return @__ctrl;
        }
        
        /// <summary>
        /// Bold header for the Player 3 column.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control32(global::DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }
        
        /// <summary>
        /// Column for Player3Name, captioned "Player 3".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control31() {
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.FieldName = "Player3Name";
            @__ctrl.ShowInCustomizationForm = true;
            @__ctrl.Caption = "Player 3";
            @__ctrl.VisibleIndex = 5;
            this.@__BuildControl__control32(@__ctrl.HeaderStyle);
            return @__ctrl;
        }
        
        /// <summary>
        /// Bold header for the Player 4 column.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control34(global::DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }
        
        /// <summary>
        /// Column for Player4Name, captioned "Player 4".
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control33() {
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.FieldName = "Player4Name";
            @__ctrl.ShowInCustomizationForm = true;
            @__ctrl.Caption = "Player 4";
            @__ctrl.VisibleIndex = 6;
            this.@__BuildControl__control34(@__ctrl.HeaderStyle);
            return @__ctrl;
        }
        
        /// <summary>
        /// Check-box column for the Confirmed field, marked not visible, so the value stays in the
        /// row data only.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataCheckColumn @__BuildControl__control35() {
            global::DevExpress.Web.ASPxGridView.GridViewDataCheckColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataCheckColumn();
            @__ctrl.FieldName = "Confirmed";
            @__ctrl.ShowInCustomizationForm = true;
            @__ctrl.Visible = false;
            @__ctrl.VisibleIndex = 7;
            return @__ctrl;
        }
        
        /// <summary>
        /// Leading whitespace inside the Cancel column's cell template.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control38() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                ");
            @__ctrl.TemplateControl = this;
            __PageInspector_SetTraceData(@__ctrl, null, 10388, 34, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the Cancel button for one grid row. The template builder calls this method again
        /// for each row, which is why the button is not stored in a page field.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxButton @__BuildControl__control39() {
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxButton();
            @__ctrl.TemplateControl = this;
            // The skin and theme are applied before any property below is set, so the explicit
            // settings that follow take precedence over skin values.
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxBtnCancelBooking";
            // With AutoPostBack off, clicking the button sends nothing to the server, so any
            // action has to come from client script.
            @__ctrl.AutoPostBack = false;
            // Every row's button gets this same client instance name.
            @__ctrl.ClientInstanceName = "btnCancelBooking";
            @__ctrl.Text = "Cancel";
            @__ctrl.ToolTip = "Click to cancel this reservation.";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("UseSubmitBehaviour", "False");
            @__ctrl.Visible = true;
            @__ctrl.Image.Url = "~/Images/Cancel.png";
            // Removing the handler before adding it keeps it attached at most once. On a freshly
            // created button the removal has no effect, and btnCancelBooking_Init then runs as
            // each row's button initializes.
            @__ctrl.Init -= new System.EventHandler(this.btnCancelBooking_Init);
            @__ctrl.Init += new System.EventHandler(this.btnCancelBooking_Init);
            __PageInspector_SetTraceData(@__ctrl, null, 10422, 404, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Trailing whitespace inside the Cancel column's cell template.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control40() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                            ");
            @__ctrl.TemplateControl = this;
            __PageInspector_SetTraceData(@__ctrl, null, 10826, 30, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills one Cancel cell: whitespace, the per-row button, then whitespace. Because the
        /// method is wrapped in a CompiledTemplateBuilder, the grid runs it once for each data row
        /// it renders.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control37(global::System.Web.UI.Control @__ctrl) {
            System.Web.UI.LiteralControl @__ctrl1;
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl2;
            global::System.Web.UI.LiteralControl @__ctrl3;
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__ctrl1 = this.@__BuildControl__control38();
            @__parser.AddParsedSubObject(@__ctrl1);
            @__ctrl2 = this.@__BuildControl__control39();
            @__parser.AddParsedSubObject(@__ctrl2);
            @__ctrl3 = this.@__BuildControl__control40();
            @__parser.AddParsedSubObject(@__ctrl3);
        }
        
        /// <summary>
        /// Bold header for the Cancel column.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control41(global::DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }
        
        /// <summary>
        /// The Cancel column has no FieldName. Its cells come entirely from the DataItemTemplate
        /// below, which builds a fresh button for each row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control36() {
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            // Wrapping control37 in a template builder delays building until each row is
            // instantiated, rather than building once when the column is created.
            @__ctrl.DataItemTemplate = new System.Web.UI.CompiledTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.@__BuildControl__control37));
            @__ctrl.ShowInCustomizationForm = true;
            @__ctrl.Caption = "Cancel";
            @__ctrl.VisibleIndex = 9;
            this.@__BuildControl__control41(@__ctrl.HeaderStyle);
            return @__ctrl;
        }
        
        /// <summary>
        /// Bold header for the eCode column.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control43(global::DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }
        
        /// <summary>
        /// Column for the eCode field, 80 pixels wide, at VisibleIndex 8, just before the Cancel
        /// and Pay Now template columns.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control42() {
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.Caption = "eCode";
            @__ctrl.Name = "eCode";
            @__ctrl.ShowInCustomizationForm = true;
            @__ctrl.VisibleIndex = 8;
            @__ctrl.FieldName = "eCode";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(80, System.Web.UI.WebControls.UnitType.Pixel);
            this.@__BuildControl__control43(@__ctrl.HeaderStyle);
            return @__ctrl;
        }
        
        /// <summary>
        /// Leading whitespace inside the Pay Now cell template.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control46() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                ");
            @__ctrl.TemplateControl = this;
            __PageInspector_SetTraceData(@__ctrl, null, 11673, 34, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the Pay Now button for one grid row, using the same per-row pattern as the Cancel
        /// button. Unlike that button, it turns on EnableClientSideAPI, which lets client script
        /// work with the button object.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxButton @__BuildControl__control47() {
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxButton();
            @__ctrl.TemplateControl = this;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxBtnPayNow";
            @__ctrl.AutoPostBack = false;
            @__ctrl.ClientInstanceName = "btnPayNow";
            @__ctrl.Text = "Pay Now";
            @__ctrl.ToolTip = "Click to pay for this reservation.";
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("UseSubmitBehaviour", "False");
            @__ctrl.Visible = true;
            @__ctrl.EnableClientSideAPI = true;
            @__ctrl.Image.Url = "~/Images/Dollar.png";
            // Removing before adding keeps btnPayNow_Init attached once to each new button. It
            // runs as that row's button initializes.
            @__ctrl.Init -= new System.EventHandler(this.btnPayNow_Init);
            @__ctrl.Init += new System.EventHandler(this.btnPayNow_Init);
            __PageInspector_SetTraceData(@__ctrl, null, 11707, 412, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Trailing whitespace inside the Pay Now cell template.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control48() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                            ");
            @__ctrl.TemplateControl = this;
            __PageInspector_SetTraceData(@__ctrl, null, 12119, 30, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills one Pay Now cell with whitespace, the per-row button and whitespace. It runs once
        /// for each rendered row through the CompiledTemplateBuilder in control44.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control45(global::System.Web.UI.Control @__ctrl) {
            System.Web.UI.LiteralControl @__ctrl1;
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl2;
            global::System.Web.UI.LiteralControl @__ctrl3;
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__ctrl1 = this.@__BuildControl__control46();
            @__parser.AddParsedSubObject(@__ctrl1);
            @__ctrl2 = this.@__BuildControl__control47();
            @__parser.AddParsedSubObject(@__ctrl2);
            @__ctrl3 = this.@__BuildControl__control48();
            @__parser.AddParsedSubObject(@__ctrl3);
        }
        
        /// <summary>
        /// Bold header for the Pay Now column.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control49(global::DevExpress.Web.ASPxGridView.GridViewHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }
        
        /// <summary>
        /// Centers Pay Now cells both ways. The column also sets these same values directly before
        /// calling this, so the end result is centered either way.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control50(global::DevExpress.Web.ASPxGridView.GridViewCellStyle @__ctrl) {
            @__ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center;
            @__ctrl.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Middle;
        }
        
        /// <summary>
        /// Template column for Pay Now, 90 pixels wide, at VisibleIndex 10, the highest index among
        /// the visible columns. Name "PayNow" lets code find the column even though it has no
        /// FieldName.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control44() {
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.DataItemTemplate = new System.Web.UI.CompiledTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.@__BuildControl__control45));
            @__ctrl.ShowInCustomizationForm = true;
            @__ctrl.Caption = "Pay Now";
            @__ctrl.VisibleIndex = 10;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(90, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.CellStyle.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Middle;
            @__ctrl.CellStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center;
            @__ctrl.Name = "PayNow";
            this.@__BuildControl__control49(@__ctrl.HeaderStyle);
            this.@__BuildControl__control50(@__ctrl.CellStyle);
            return @__ctrl;
        }
        
        /// <summary>
        /// Keeps CourtID out of the edit form.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control52(global::DevExpress.Web.ASPxGridView.GridColumnEditFormSettings @__ctrl) {
            @__ctrl.Visible = global::DevExpress.Utils.DefaultBoolean.False;
        }
        
        /// <summary>
        /// Column for CourtID, marked not visible and left out of the edit form. The value is still
        /// present in each row's data.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control51() {
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            @__ctrl.Caption = "CourtID";
            @__ctrl.FieldName = "CourtID";
            @__ctrl.Name = "CourtID";
            @__ctrl.ShowInCustomizationForm = true;
            @__ctrl.Visible = false;
            @__ctrl.VisibleIndex = 11;
            this.@__BuildControl__control52(@__ctrl.EditFormSettings);
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds all 17 columns in a fixed order. The on-screen order of the visible ones is set by
        /// VisibleIndex, not by this order: Reservation Starts, CourtName, BookingLength, Player 2,
        /// Player 3, Player 4, Date Reserved, eCode, Cancel, Pay Now.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control9(global::DevExpress.Web.ASPxGridView.GridViewColumnCollection @__ctrl) {
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control10();
            @__ctrl.Add(@__ctrl1);
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control11();
            @__ctrl.Add(@__ctrl2);
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control13();
            @__ctrl.Add(@__ctrl3);
            global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn @__ctrl4;
            @__ctrl4 = this.@__BuildControl__control14();
            @__ctrl.Add(@__ctrl4);
            global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn @__ctrl5;
            @__ctrl5 = this.@__BuildControl__control16();
            @__ctrl.Add(@__ctrl5);
            global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn @__ctrl6;
            @__ctrl6 = this.@__BuildControl__control18();
            @__ctrl.Add(@__ctrl6);
            global::DevExpress.Web.ASPxGridView.GridViewDataDateColumn @__ctrl7;
            @__ctrl7 = this.@__BuildControl__control21();
            @__ctrl.Add(@__ctrl7);
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl8;
            @__ctrl8 = this.@__BuildControl__control24();
            @__ctrl.Add(@__ctrl8);
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl9;
            @__ctrl9 = this.@__BuildControl__control27();
            @__ctrl.Add(@__ctrl9);
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl10;
            @__ctrl10 = this.@__BuildControl__control29();
            @__ctrl.Add(@__ctrl10);
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl11;
            @__ctrl11 = this.@__BuildControl__control31();
            @__ctrl.Add(@__ctrl11);
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl12;
            @__ctrl12 = this.@__BuildControl__control33();
            @__ctrl.Add(@__ctrl12);
            global::DevExpress.Web.ASPxGridView.GridViewDataCheckColumn @__ctrl13;
            @__ctrl13 = this.@__BuildControl__control35();
            @__ctrl.Add(@__ctrl13);
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl14;
            @__ctrl14 = this.@__BuildControl__control36();
            @__ctrl.Add(@__ctrl14);
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl15;
            @__ctrl15 = this.@__BuildControl__control42();
            @__ctrl.Add(@__ctrl15);
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl16;
            @__ctrl16 = this.@__BuildControl__control44();
            @__ctrl.Add(@__ctrl16);
            global::DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl17;
            @__ctrl17 = this.@__BuildControl__control51();
            @__ctrl.Add(@__ctrl17);
        }
        
        /// <summary>
        /// Turns on focused-row tracking, so the row the user clicks is drawn with the FocusedRow
        /// style from control59.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control53(global::DevExpress.Web.ASPxGridView.ASPxGridViewBehaviorSettings @__ctrl) {
            @__ctrl.AllowFocusedRow = true;
        }
        
        /// <summary>
        /// Sets the same AllowFocusedRow flag on the same settings object again, so the end value
        /// is still true.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control54(global::DevExpress.Web.ASPxGridView.ASPxGridViewBehaviorSettings @__ctrl) {
            @__ctrl.AllowFocusedRow = true;
        }
        
        /// <summary>
        /// At most 30 rows per page. For example, 65 reservations split into pages of 30, 30 and 5.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control55(global::DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings @__ctrl) {
            @__ctrl.PageSize = 30;
        }
        
        /// <summary>
        /// Shows the filter bar under the grid.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control56(global::DevExpress.Web.ASPxGridView.ASPxGridViewSettings @__ctrl) {
            @__ctrl.ShowFilterBar = global::DevExpress.Web.ASPxGridView.GridViewStatusBarMode.Visible;
        }
        
        /// <summary>
        /// Alternating rows get RGB 255, 255, 102 as their background.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control58(global::DevExpress.Web.ASPxGridView.GridViewAlternatingRowStyle @__ctrl) {
            @__ctrl.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(102)))));
        }
        
        /// <summary>
        /// The focused row gets RGB 51, 204, 51 as its background, which stands out from both plain
        /// and alternating rows.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control59(global::DevExpress.Web.ASPxGridView.GridViewDataRowStyle @__ctrl) {
            @__ctrl.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(51)))), ((int)(((byte)(204)))), ((int)(((byte)(51)))));
        }
        
        /// <summary>
        /// Applies the alternating-row and focused-row colors to the grid's style set.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control57(global::DevExpress.Web.ASPxGridView.GridViewStyles @__ctrl) {
            this.@__BuildControl__control58(@__ctrl.AlternatingRow);
            this.@__BuildControl__control59(@__ctrl.FocusedRow);
        }
        
        /// <summary>
        /// Builds the reservations grid. It is stored in the page field, configured, then given its
        /// columns, behavior, pager, filter bar and styles in that order.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxGridView.ASPxGridView @__BuildControlgridViewMyReservations() {
            global::DevExpress.Web.ASPxGridView.ASPxGridView @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxGridView.ASPxGridView();
            // The field is assigned right after the grid is created, so page event handlers can
            // reach it through gridViewMyReservations.
            this.gridViewMyReservations = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();
            // Client script can reach the grid under the name gvMyReservations.
            @__ctrl.ClientInstanceName = "gvMyReservations";
            // Rows are keyed by the BookingNumber data field, even though that column is marked
            // not visible. The key comes from the data, not from the column.
            @__ctrl.KeyFieldName = "BookingNumber";
            // With auto-generation off, only the 17 columns added in control9 appear, whatever
            // properties the data objects have.
            @__ctrl.AutoGenerateColumns = false;
            @__ctrl.Caption = "My Reservations";
            // The grid finds its data source by this ID string. It has to match the ID set in the
            // XpoDataSourceMyReservations builder, and renaming either side breaks binding.
            @__ctrl.DataSourceID = "XpoDataSourceMyReservations";
            @__ctrl.ID = "gridViewMyReservations";
            this.@__BuildControl__control9(@__ctrl.Columns);
            this.@__BuildControl__control53(@__ctrl.SettingsBehavior);
            this.@__BuildControl__control54(@__ctrl.SettingsBehavior);
            this.@__BuildControl__control55(@__ctrl.SettingsPager);
            this.@__BuildControl__control56(@__ctrl.Settings);
            this.@__BuildControl__control57(@__ctrl.Styles);
            __PageInspector_SetTraceData(@__ctrl, null, 5310, 8048, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace between the grid and its data source.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control60() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                ");
            __PageInspector_SetTraceData(@__ctrl, null, 13358, 18, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the data source that the grid names. It has no markup of its own, and it is also
        /// stored in a page field for code-behind access.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Xpo.XpoDataSource @__BuildControlXpoDataSourceMyReservations() {
            global::DevExpress.Xpo.XpoDataSource @__ctrl;
            @__ctrl = new global::DevExpress.Xpo.XpoDataSource();
            this.XpoDataSourceMyReservations = @__ctrl;
            @__ctrl.ID = "XpoDataSourceMyReservations";
            // The "+" in the name is the CLR's separator for a nested type, so this names a
            // UserBookings type declared inside CalleRio.MyReservations.
            @__ctrl.TypeName = "CalleRio.MyReservations+UserBookings";
            __PageInspector_SetTraceData(@__ctrl, null, 13376, 179, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace before the hidden field.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control61() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                ");
            __PageInspector_SetTraceData(@__ctrl, null, 13555, 18, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the hidden field that the script uses as scratch storage between opening the
        /// confirm window and sending the callback.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxHiddenField.ASPxHiddenField @__BuildControlhfBNumber() {
            global::DevExpress.Web.ASPxHiddenField.ASPxHiddenField @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxHiddenField.ASPxHiddenField();
            this.hfBNumber = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "hfBNumber";
            // The client name has to stay "hfBNumber", because the head script calls hfBNumber.Set
            // and hfBNumber.Get by that name.
            @__ctrl.ClientInstanceName = "hfBNumber";
            // With sync turned off, values the script stores stay in the browser. The script
            // therefore copies the value into the callback parameter string itself rather than
            // relying on the field to carry it.
            @__ctrl.SyncWithServer = false;
            __PageInspector_SetTraceData(@__ctrl, null, 13573, 164, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// A line break between the hidden field and the check box.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control62() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                <br />\r\n                ");
            __PageInspector_SetTraceData(@__ctrl, null, 13737, 42, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the "Show expired reservations?" check box and stores it in a page field.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxCheckBox @__BuildControlcheckBoxShowAll() {
            global::DevExpress.Web.ASPxEditors.ASPxCheckBox @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxCheckBox();
            this.checkBoxShowAll = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();
            // TextAlign Left places the caption to the left of the box.
            @__ctrl.TextAlign = System.Web.UI.WebControls.TextAlign.Left;
            @__ctrl.Text = "Show expired reservations?";
            // AutoPostBack makes each toggle post the page back, which raises CheckedChanged on
            // the server right away rather than on the next submit.
            @__ctrl.AutoPostBack = true;
            @__ctrl.Font.Bold = true;
            @__ctrl.ID = "checkBoxShowAll";
            // Removing before adding keeps checkBoxShowAll_CheckedChanged subscribed only once to
            // this instance.
            @__ctrl.CheckedChanged -= new System.EventHandler(this.checkBoxShowAll_CheckedChanged);
            @__ctrl.CheckedChanged += new System.EventHandler(this.checkBoxShowAll_CheckedChanged);
            __PageInspector_SetTraceData(@__ctrl, null, 13779, 250, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace before the popup control.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control63() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                ");
            __PageInspector_SetTraceData(@__ctrl, null, 14029, 18, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Alternate text for the close-button image in the PleaseConfirm window's header.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control66(global::DevExpress.Web.ASPxPopupControl.HeaderButtonImageProperties @__ctrl) {
            @__ctrl.AlternateText = "Click to close window.";
        }
        
        /// <summary>
        /// Opens a yellow table that uses class style1 from the head style rule. The table is left
        /// open, and control69, control72 and control74 close its cells in order around the label
        /// and the buttons.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control68() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                    <table class=\"style1\" bgcolor=\"Yellow\">\r\n   " +
                    "                                     <tr>\r\n                                       " +
                    "         <td align=\"left\" colspan=\"2\">\r\n                                          " +
                    "      ");
            __PageInspector_SetTraceData(@__ctrl, null, 14874, 248, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Label prompting the user to confirm the cancellation. EncodeHtml is off, so markup
        /// placed in Text would be rendered as HTML.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabelCancel() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabelCancel = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxLabelCancel";
            @__ctrl.Text = "Please confirm cancellation of the highlighted reservation.";
            @__ctrl.EncodeHtml = false;
            __PageInspector_SetTraceData(@__ctrl, null, 15122, 256, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the label's cell and row with two line breaks, then opens a bottom-aligned row
        /// and its first cell, which holds the Close button.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control69() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                <br />\r\n                                         " +
                    "       <br />\r\n                                            </td>\r\n              " +
                    "                          </tr>\r\n                                        <tr valig" +
                    "n=\"bottom\">\r\n                                            <td>\r\n                  " +
                    "                              ");
            __PageInspector_SetTraceData(@__ctrl, null, 15378, 372, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Client click handler that hides the PleaseConfirm window by name through hidePopup.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control70(global::DevExpress.Web.ASPxEditors.ButtonClientSideEvents @__ctrl) {
            @__ctrl.Click = "function(s, e) {\r\n                          hidePopup('PleaseConfirm');\r\n}";
        }
        
        /// <summary>
        /// Assigns the same script string to the same ClientSideEvents.Click, so after both calls
        /// the button still has this one handler text.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control71(global::DevExpress.Web.ASPxEditors.ButtonClientSideEvents @__ctrl) {
            @__ctrl.Click = "function(s, e) {\r\n                          hidePopup('PleaseConfirm');\r\n}";
        }
        
        /// <summary>
        /// Close button for the PleaseConfirm window. It acts only in the browser: no postback, no
        /// submit.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxButton @__BuildControlbtnCloseCancelWindow() {
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxButton();
            this.btnCloseCancelWindow = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "btnCloseCancelWindow";
            @__ctrl.AutoPostBack = false;
            @__ctrl.Text = "Close";
            @__ctrl.ClientInstanceName = "btnClose";
            // UseSubmitBehavior false renders a plain button, so pressing it cannot submit the
            // form.
            @__ctrl.UseSubmitBehavior = false;
            this.@__BuildControl__control70(@__ctrl.ClientSideEvents);
            this.@__BuildControl__control71(@__ctrl.ClientSideEvents);
            __PageInspector_SetTraceData(@__ctrl, null, 15750, 606, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the Close button's cell and opens the cell that holds the Cancel Reservation
        /// button.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control72() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                            </td>\r\n                                         " +
                    "   <td>\r\n                                                ");
            __PageInspector_SetTraceData(@__ctrl, null, 16356, 151, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// The click handler calls btnCancelReservationClick, which reads the stored booking value
        /// and starts the panel callback.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control73(global::DevExpress.Web.ASPxEditors.ButtonClientSideEvents @__ctrl) {
            @__ctrl.Click = "function(s, e) {\r\n                             btnCancelReservationClick();\r\n                             }";
        }
        
        /// <summary>
        /// Confirm button inside PleaseConfirm. It posts nothing itself; its client click is the
        /// step that sends the "btnCancelReservationClick|..." callback to the server.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxButton @__BuildControlbtnCancelReservation() {
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxButton();
            this.btnCancelReservation = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "btnCancelReservation";
            @__ctrl.AutoPostBack = false;
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Cancel Reservation";
            @__ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(230, System.Web.UI.WebControls.UnitType.Pixel);
            this.@__BuildControl__control73(@__ctrl.ClientSideEvents);
            __PageInspector_SetTraceData(@__ctrl, null, 16507, 709, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the last cell, the row and the table opened by control68.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control74() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                            </td>\r\n                                        </" +
                    "tr>\r\n                                    </table>\r\n                                ");
            __PageInspector_SetTraceData(@__ctrl, null, 17216, 178, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Content of the PleaseConfirm window. All seven children are built first and then added
        /// in order. That order matters because the literals carry the table's opening and closing
        /// tags, so reordering the adds would produce broken HTML around the label and buttons.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__BuildControlPopupControlContentControl3() {
            global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl();
            this.PopupControlContentControl3 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ID = "PopupControlContentControl3";
            global::System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control68();
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl2;
            @__ctrl2 = this.@__BuildControlASPxLabelCancel();
            global::System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control69();
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl4;
            @__ctrl4 = this.@__BuildControlbtnCloseCancelWindow();
            global::System.Web.UI.LiteralControl @__ctrl5;
            @__ctrl5 = this.@__BuildControl__control72();
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl6;
            @__ctrl6 = this.@__BuildControlbtnCancelReservation();
            global::System.Web.UI.LiteralControl @__ctrl7;
            @__ctrl7 = this.@__BuildControl__control74();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            @__parser.AddParsedSubObject(@__ctrl2);
            @__parser.AddParsedSubObject(@__ctrl3);
            @__parser.AddParsedSubObject(@__ctrl4);
            @__parser.AddParsedSubObject(@__ctrl5);
            @__parser.AddParsedSubObject(@__ctrl6);
            @__parser.AddParsedSubObject(@__ctrl7);
            __PageInspector_SetTraceData(@__ctrl, null, 14793, 2635, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Puts the single content control into the PleaseConfirm window's content collection.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control67(global::DevExpress.Web.ASPxClasses.ContentControlCollection @__ctrl) {
            global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl1;
            @__ctrl1 = this.@__BuildControlPopupControlContentControl3();
            @__ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// The window named PleaseConfirm. The script passes the same string to GetWindowByName in
        /// CancelBooking and to hidePopup, so the name and those strings have to match.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxPopupControl.PopupWindow @__BuildControl__control65() {
            global::DevExpress.Web.ASPxPopupControl.PopupWindow @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxPopupControl.PopupWindow();
            @__ctrl.HeaderText = "Please confirm.";
            @__ctrl.Name = "PleaseConfirm";
            // The window stays hidden on page load until CancelBooking calls ShowWindow on it.
            @__ctrl.ShowOnPageLoad = false;
            this.@__BuildControl__control66(@__ctrl.CloseButtonImage);
            this.@__BuildControl__control67(@__ctrl.ContentCollection);
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the yellow table for the Confirmation window, the same layout used in
        /// PleaseConfirm.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control78() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                    <table class=\"style1\" bgcolor=\"Yellow\">\r\n   " +
                    "                                     <tr>\r\n                                       " +
                    "         <td align=\"left\" colspan=\"2\">\r\n                                          " +
                    "      ");
            __PageInspector_SetTraceData(@__ctrl, null, 17744, 248, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Label telling the user the reservation has been cancelled. It is stored in a page field,
        /// so server code can change its text.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlaspxlblConfirmed() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.aspxlblConfirmed = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "aspxlblConfirmed";
            @__ctrl.Text = "Your reservation has been cancelled.";
            @__ctrl.EncodeHtml = false;
            __PageInspector_SetTraceData(@__ctrl, null, 17992, 234, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the label's row and opens the row and cell for the Confirmation window's Close
        /// button.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control79() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                <br />\r\n                                         " +
                    "       <br />\r\n                                            </td>\r\n              " +
                    "                          </tr>\r\n                                        <tr valig" +
                    "n=\"bottom\">\r\n                                            <td>\r\n                  " +
                    "                              ");
            __PageInspector_SetTraceData(@__ctrl, null, 18226, 372, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Client click handler that hides the Confirmation window by name.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control80(global::DevExpress.Web.ASPxEditors.ButtonClientSideEvents @__ctrl) {
            @__ctrl.Click = "function(s, e) {\r\n                          hidePopup('Confirmation');\r\n}";
        }
        
        /// <summary>
        /// Assigns the same string to the same Click property again, so the end handler is
        /// unchanged.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control81(global::DevExpress.Web.ASPxEditors.ButtonClientSideEvents @__ctrl) {
            @__ctrl.Click = "function(s, e) {\r\n                          hidePopup('Confirmation');\r\n}";
        }
        
        /// <summary>
        /// Close button for the Confirmation window. It works only in the browser, with no postback
        /// and no submit.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxButton @__BuildControlaspxBtnConfirmationClose() {
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxButton();
            this.aspxBtnConfirmationClose = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "aspxBtnConfirmationClose";
            @__ctrl.AutoPostBack = false;
            @__ctrl.Text = "Close";
            @__ctrl.ClientInstanceName = "btnConfirmationClose";
            @__ctrl.UseSubmitBehavior = false;
            this.@__BuildControl__control80(@__ctrl.ClientSideEvents);
            this.@__BuildControl__control81(@__ctrl.ClientSideEvents);
            __PageInspector_SetTraceData(@__ctrl, null, 18598, 620, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the button cell, adds a cell holding only a non-breaking space, and closes the
        /// row and the table.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control82() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                            </td>\r\n                                         " +
                    "   <td>\r\n                                                &nbsp;\r\n                 " +
                    "                           </td>\r\n                                        </tr>\r" +
                    "\n                                    </table>\r\n                                ");
            __PageInspector_SetTraceData(@__ctrl, null, 19218, 335, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Content of the Confirmation window. Children are added in markup order so the literal
        /// table tags enclose the label and the button.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__BuildControl__control77() {
            global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl();
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            global::System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control78();
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl2;
            @__ctrl2 = this.@__BuildControlaspxlblConfirmed();
            global::System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control79();
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl4;
            @__ctrl4 = this.@__BuildControlaspxBtnConfirmationClose();
            global::System.Web.UI.LiteralControl @__ctrl5;
            @__ctrl5 = this.@__BuildControl__control82();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            @__parser.AddParsedSubObject(@__ctrl2);
            @__parser.AddParsedSubObject(@__ctrl3);
            @__parser.AddParsedSubObject(@__ctrl4);
            @__parser.AddParsedSubObject(@__ctrl5);
            __PageInspector_SetTraceData(@__ctrl, null, 17696, 1891, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Puts the single content control into the Confirmation window's content collection.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control76(global::DevExpress.Web.ASPxClasses.ContentControlCollection @__ctrl) {
            global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control77();
            @__ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// The window named Confirmation, which hidePopup('Confirmation') targets. ShowOnPageLoad
        /// is not set here, unlike on PleaseConfirm.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxPopupControl.PopupWindow @__BuildControl__control75() {
            global::DevExpress.Web.ASPxPopupControl.PopupWindow @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxPopupControl.PopupWindow();
            @__ctrl.HeaderText = "Confirmation";
            @__ctrl.Name = "Confirmation";
            this.@__BuildControl__control76(@__ctrl.ContentCollection);
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds PleaseConfirm first and Confirmation second. The script looks windows up by name,
        /// not by position.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control64(global::DevExpress.Web.ASPxPopupControl.PopupWindowCollection @__ctrl) {
            global::DevExpress.Web.ASPxPopupControl.PopupWindow @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control65();
            @__ctrl.Add(@__ctrl1);
            global::DevExpress.Web.ASPxPopupControl.PopupWindow @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control75();
            @__ctrl.Add(@__ctrl2);
        }
        
        /// <summary>
        /// Popup headers are bold and centered.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control83(global::DevExpress.Web.ASPxPopupControl.PopupWindowStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
            @__ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center;
        }
        
        /// <summary>
        /// Whitespace that makes up the popup's own content, outside either named window.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control86() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                        ");
            __PageInspector_SetTraceData(@__ctrl, null, 19941, 26, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Default content of the popup control itself. It holds only whitespace, since the visible
        /// content lives in the two named windows.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__BuildControl__control85() {
            global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl();
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("SupportsDisabledAttribute", "True");
            global::System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control86();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            __PageInspector_SetTraceData(@__ctrl, null, 19860, 141, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control84(global::DevExpress.Web.ASPxClasses.ContentControlCollection @__ctrl) {
            global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control85();
            @__ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Builds the popup control that holds both windows, and stores it in the Popup page field.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__BuildControlPopup() {
            global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl();
            this.Popup = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "Popup";
            @__ctrl.CloseAction = ((global::DevExpress.Web.ASPxClasses.CloseAction)(1));
            // Windows open centered in the browser window, and then shifted by the offsets set
            // below.
            @__ctrl.PopupHorizontalAlign = global::DevExpress.Web.ASPxClasses.PopupHorizontalAlign.WindowCenter;
            @__ctrl.PopupVerticalAlign = global::DevExpress.Web.ASPxClasses.PopupVerticalAlign.WindowCenter;
            // The client name "ClientPopup" is what GetPopupControl('Popup') returns in the head
            // script, so the two have to stay in step.
            @__ctrl.ClientInstanceName = "ClientPopup";
            @__ctrl.AllowDragging = true;
            // With view state off, the popup does not carry its state across postbacks, and each
            // request rebuilds it from these settings.
            @__ctrl.EnableViewState = false;
            // A 40-pixel horizontal and 40-pixel vertical shift from the centered position.
            @__ctrl.PopupHorizontalOffset = 40;
            @__ctrl.PopupVerticalOffset = 40;
            // Turns on the client-side object that the script uses for GetWindowByName, ShowWindow
            // and HideWindow.
            @__ctrl.EnableClientSideAPI = true;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(383, System.Web.UI.WebControls.UnitType.Pixel);
            this.@__BuildControl__control64(@__ctrl.Windows);
            this.@__BuildControl__control83(@__ctrl.HeaderStyle);
            this.@__BuildControl__control84(@__ctrl.ContentCollection);
            __PageInspector_SetTraceData(@__ctrl, null, 14047, 6038, false);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control87() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n            ");
            __PageInspector_SetTraceData(@__ctrl, null, 20085, 14, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Content of the callback panel, in markup order: grid, data source, hidden field, line
        /// break, check box and popup, with whitespace literals in between. All of it sits inside
        /// the panel, so it is what a callback can refresh.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxPanel.PanelContent @__BuildControl__control7() {
            global::DevExpress.Web.ASPxPanel.PanelContent @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxPanel.PanelContent();
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            // Gives the panel content the CSS class dxeBase.
            @__ctrl.CssClass = "dxeBase";
            global::System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control8();
            global::DevExpress.Web.ASPxGridView.ASPxGridView @__ctrl2;
            @__ctrl2 = this.@__BuildControlgridViewMyReservations();
            global::System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control60();
            global::DevExpress.Xpo.XpoDataSource @__ctrl4;
            @__ctrl4 = this.@__BuildControlXpoDataSourceMyReservations();
            global::System.Web.UI.LiteralControl @__ctrl5;
            @__ctrl5 = this.@__BuildControl__control61();
            global::DevExpress.Web.ASPxHiddenField.ASPxHiddenField @__ctrl6;
            @__ctrl6 = this.@__BuildControlhfBNumber();
            global::System.Web.UI.LiteralControl @__ctrl7;
            @__ctrl7 = this.@__BuildControl__control62();
            global::DevExpress.Web.ASPxEditors.ASPxCheckBox @__ctrl8;
            @__ctrl8 = this.@__BuildControlcheckBoxShowAll();
            global::System.Web.UI.LiteralControl @__ctrl9;
            @__ctrl9 = this.@__BuildControl__control63();
            global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl10;
            @__ctrl10 = this.@__BuildControlPopup();
            global::System.Web.UI.LiteralControl @__ctrl11;
            @__ctrl11 = this.@__BuildControl__control87();
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            @__parser.AddParsedSubObject(@__ctrl2);
            @__parser.AddParsedSubObject(@__ctrl3);
            @__parser.AddParsedSubObject(@__ctrl4);
            @__parser.AddParsedSubObject(@__ctrl5);
            @__parser.AddParsedSubObject(@__ctrl6);
            @__parser.AddParsedSubObject(@__ctrl7);
            @__parser.AddParsedSubObject(@__ctrl8);
            @__parser.AddParsedSubObject(@__ctrl9);
            @__parser.AddParsedSubObject(@__ctrl10);
            @__parser.AddParsedSubObject(@__ctrl11);
            __PageInspector_SetTraceData(@__ctrl, null, 5241, 14876, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Puts the single panel content into the callback panel's panel collection.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control6(global::DevExpress.Web.ASPxPanel.PanelCollection @__ctrl) {
            global::DevExpress.Web.ASPxPanel.PanelContent @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control7();
            @__ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Builds the callback panel that wraps the page's main content. The script's
        /// PerformCallback calls arrive here on the server as the Callback event.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel @__BuildControlASPxCallbackPanel1() {
            global::DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel();
            this.ASPxCallbackPanel1 = @__ctrl;
            @__ctrl.TemplateControl = this;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxCallbackPanel1";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(613, System.Web.UI.WebControls.UnitType.Pixel);
            // The script calls callbackPanel.PerformCallback, so this client name has to stay
            // "callbackPanel".
            @__ctrl.ClientInstanceName = "callbackPanel";
            // &hellip; is the HTML entity for an ellipsis, so the loading text ends in "…".
            @__ctrl.LoadingPanelText = "Performing Request&hellip;";
            @__ctrl.LoadingPanelImagePosition = ((global::DevExpress.Web.ASPxClasses.ImagePosition)(1));
            // With HideContentOnCallback false, the grid and the other content stay visible while
            // the loading panel is shown during a callback.
            @__ctrl.HideContentOnCallback = false;
            this.@__BuildControl__control4(@__ctrl.LoadingPanelStyle);
            this.@__BuildControl__control6(@__ctrl.PanelCollection);
            // Removing before adding keeps ASPxCallbackPanel1_Callback subscribed once. That
            // handler receives the "btnCancelReservationClick|value" string sent by the script.
            @__ctrl.Callback -= new DevExpress.Web.ASPxClasses.CallbackEventHandlerBase(this.ASPxCallbackPanel1_Callback);
            @__ctrl.Callback += new DevExpress.Web.ASPxClasses.CallbackEventHandlerBase(this.ASPxCallbackPanel1_Callback);
            __PageInspector_SetTraceData(@__ctrl, null, 4685, 15489, false);
            return @__ctrl;
        }
        
        /// <summary>
        /// Trailing line break after the callback panel in the main content area.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control88() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n");
            @__ctrl.TemplateControl = this;
            __PageInspector_SetTraceData(@__ctrl, null, 20174, 2, true);
            return @__ctrl;
        }
        
        /// <summary>
        /// Template body for the master page's "mainContent" placeholder: whitespace, the callback
        /// panel and its whole subtree, then a line break.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlContent2(global::System.Web.UI.Control @__ctrl) {
            System.Web.UI.LiteralControl @__ctrl1;
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__ctrl1 = this.@__BuildControl__control3();
            @__parser.AddParsedSubObject(@__ctrl1);
            global::DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel @__ctrl2;
            @__ctrl2 = this.@__BuildControlASPxCallbackPanel1();
            @__parser.AddParsedSubObject(@__ctrl2);
            global::System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control88();
            @__parser.AddParsedSubObject(@__ctrl3);
        }
        
        /// <summary>
        /// Root of the build. It picks the master page, applies culture, and registers the two
        /// content templates; their bodies are built only when the master page instantiates its
        /// placeholders.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlTree(global::ASP.myreservations_aspx @__ctrl) {
            // The master page file is set before any content template is registered, so the
            // templates have a master page to attach to.
            @__ctrl.MasterPageFile = "MasterPage.Master";
            // Culture is initialized before any control is built, so culture-dependent values
            // later in the build use the request's culture.
            this.InitializeCulture();
            // The strings "head" and "mainContent" must match ContentPlaceHolder IDs in
            // MasterPage.Master. ASP.NET throws if a content template names a placeholder that the
            // master page does not have.
            this.AddContentTemplate("head", new System.Web.UI.CompiledTemplateBuilder(this.@__BuildControlContent1));
            this.AddContentTemplate("mainContent", new System.Web.UI.CompiledTemplateBuilder(this.@__BuildControlContent2));
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // Only whitespace literals are added to the page itself. All visible content comes
            // through the two content templates above.
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n\r\n\r\n\r\n\r\n\r\n\r\n"));
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n"));
        }
        
        /// <summary>
        /// Called by the page framework before the page lifecycle starts. It runs the base setup,
        /// builds the control tree, registers file dependencies and turns on request validation, in
        /// that order.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            base.FrameworkInitialize();
            this.@__BuildControlTree(this);
            // Registers the shared list built in the constructor, so edits to the page, the master
            // page or the user control mark this page as out of date.
            this.AddWrappedFileDependencies(global::ASP.myreservations_aspx.@__fileDependencies);
            // ValidateInput turns on request validation for the form, query string and cookie
            // collections, which is then checked when they are first read.
            this.Request.ValidateInput();
        }
        
        /// <summary>
        /// A fixed value that the page framework uses to identify this page type. It is returned as
        /// is on every call.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override int GetTypeHashCode() {
            return -148705260;
        }
        
        /// <summary>
        /// Passes the request straight to the base Page pipeline, which runs FrameworkInitialize
        /// and the rest of the lifecycle.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override void ProcessRequest(System.Web.HttpContext context) {
            base.ProcessRequest(context);
        }
        /// <summary>
        /// Resolved once, when the type is first initialized, before any instance exists. It stays
        /// null when the tracing helper cannot be loaded, which makes every
        /// __PageInspector_SetTraceData call a no-op.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");
    }
}
