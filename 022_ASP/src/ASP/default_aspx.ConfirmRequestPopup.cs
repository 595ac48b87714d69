/*
 * Builds the page's main content and the confirm-request popup, then hooks the page into request
 * processing. Each builder creates one control, sets its properties, appends its children in
 * render order through IParserAccessor.AddParsedSubObject, passes it to
 * __PageInspector_SetTraceData, and returns it. Builders that receive a collection add into it
 * instead of returning. Control runs top-down: FrameworkInitialize calls __BuildControlTree, which
 * registers the "mainContent" template; that template nests the callback panel, its PanelContent2,
 * and inside that the confirm popup with its labels and buttons. Several builders also store the
 * new control in a page field so other members can reach it after the tree exists.
 */
namespace ASP {
    public partial class default_aspx : CalleRio.Default, System.Web.SessionState.IRequiresSessionState, System.Web.IHttpAsyncHandler, System.Web.IHttpHandler {
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control246() {
            System.Web.UI.LiteralControl @__ctrl;
            // Markup only, no server controls: closes the cell, row and table that lay out the
            // popup's label pairs and buttons, and ends the popup content.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                </td>\r\n                                     " +
                    "       </tr>\r\n                                        </table>\r\n                                    ");
            // The trace record is the control, null, two integers and a flag. In the builders
            // shown, the flag is true for every literal and false for every other control.
            object[] objArray1 = new object[] {
                    @__ctrl,
                    null,
                    83065,
                    194,
                    true};
            // Hands the record to the helper whose MethodInfo the static field at the end of the
            // class loads once.
            __PageInspector_SetTraceData(objArray1);
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__BuildControlPopupControlContentControl1() {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxPopupControl.PopupControlContentControl();
            // The page field is assigned before the ID and children are set, so it refers to the
            // same instance the tree holds, even while the tree is still being built.
            this.PopupControlContentControl1 = @__ctrl;
            // The skin is applied before the explicit settings below, so a value set here, such as
            // the 70-pixel height, wins over the same value from the stylesheet theme.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PopupControlContentControl1";
            @__ctrl.Height = new System.Web.UI.WebControls.Unit(70, System.Web.UI.WebControls.UnitType.Pixel);
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control232();
            // AddParsedSubObject appends in call order, so this sequence is the render order.
            // Literal markup alternates with label pairs (lblconfirmBookingDate then
            // confirmBookingDate2, group, court, start time, length), followed by the cancel
            // button, a literal, the OK button, and the closing markup from
            // __BuildControl__control246.
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl2;
            @__ctrl2 = this.@__BuildControllblconfirmBookingDate();
            @__parser.AddParsedSubObject(@__ctrl2);
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control233();
            @__parser.AddParsedSubObject(@__ctrl3);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl4;
            @__ctrl4 = this.@__BuildControlconfirmBookingDate2();
            @__parser.AddParsedSubObject(@__ctrl4);
            System.Web.UI.LiteralControl @__ctrl5;
            @__ctrl5 = this.@__BuildControl__control234();
            @__parser.AddParsedSubObject(@__ctrl5);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl6;
            @__ctrl6 = this.@__BuildControllblconfirmGroupName();
            @__parser.AddParsedSubObject(@__ctrl6);
            System.Web.UI.LiteralControl @__ctrl7;
            @__ctrl7 = this.@__BuildControl__control235();
            @__parser.AddParsedSubObject(@__ctrl7);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl8;
            @__ctrl8 = this.@__BuildControlconfirmGroupName();
            @__parser.AddParsedSubObject(@__ctrl8);
            System.Web.UI.LiteralControl @__ctrl9;
            @__ctrl9 = this.@__BuildControl__control236();
            @__parser.AddParsedSubObject(@__ctrl9);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl10;
            @__ctrl10 = this.@__BuildControllblconfirmCourtName();
            @__parser.AddParsedSubObject(@__ctrl10);
            System.Web.UI.LiteralControl @__ctrl11;
            @__ctrl11 = this.@__BuildControl__control237();
            @__parser.AddParsedSubObject(@__ctrl11);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl12;
            @__ctrl12 = this.@__BuildControlconfirmCourtName2();
            @__parser.AddParsedSubObject(@__ctrl12);
            System.Web.UI.LiteralControl @__ctrl13;
            @__ctrl13 = this.@__BuildControl__control238();
            @__parser.AddParsedSubObject(@__ctrl13);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl14;
            @__ctrl14 = this.@__BuildControllblconfirmStartTime();
            @__parser.AddParsedSubObject(@__ctrl14);
            System.Web.UI.LiteralControl @__ctrl15;
            @__ctrl15 = this.@__BuildControl__control239();
            @__parser.AddParsedSubObject(@__ctrl15);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl16;
            @__ctrl16 = this.@__BuildControlconfirmStartTime2();
            @__parser.AddParsedSubObject(@__ctrl16);
            System.Web.UI.LiteralControl @__ctrl17;
            @__ctrl17 = this.@__BuildControl__control240();
            @__parser.AddParsedSubObject(@__ctrl17);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl18;
            @__ctrl18 = this.@__BuildControllblconfirmBookingLength();
            @__parser.AddParsedSubObject(@__ctrl18);
            System.Web.UI.LiteralControl @__ctrl19;
            @__ctrl19 = this.@__BuildControl__control241();
            @__parser.AddParsedSubObject(@__ctrl19);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl20;
            @__ctrl20 = this.@__BuildControlconfirmBookingLength2();
            @__parser.AddParsedSubObject(@__ctrl20);
            System.Web.UI.LiteralControl @__ctrl21;
            @__ctrl21 = this.@__BuildControl__control242();
            @__parser.AddParsedSubObject(@__ctrl21);
            // Cancel comes before OK in the child list, so it renders first; swapping these two
            // calls swaps the buttons on screen.
            DevExpress.Web.ASPxEditors.ASPxButton @__ctrl22;
            @__ctrl22 = this.@__BuildControlbtConfirmCancel();
            @__parser.AddParsedSubObject(@__ctrl22);
            System.Web.UI.LiteralControl @__ctrl23;
            @__ctrl23 = this.@__BuildControl__control244();
            @__parser.AddParsedSubObject(@__ctrl23);
            DevExpress.Web.ASPxEditors.ASPxButton @__ctrl24;
            @__ctrl24 = this.@__BuildControlbtConfirmOK();
            @__parser.AddParsedSubObject(@__ctrl24);
            System.Web.UI.LiteralControl @__ctrl25;
            @__ctrl25 = this.@__BuildControl__control246();
            @__parser.AddParsedSubObject(@__ctrl25);
            object[] objArray1 = new object[] {
                    @__ctrl,
                    null,
                    76147,
                    7146,
                    false};
            __PageInspector_SetTraceData(objArray1);
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control231(DevExpress.Web.ASPxClasses.ContentControlCollection @__ctrl) {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl1;
            @__ctrl1 = this.@__BuildControlPopupControlContentControl1();
            @__ctrl.Add(@__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__BuildControlASPxPopupControlConfirmBookingRequest() {
            DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxPopupControl.ASPxPopupControl();
            // Stored in a page field before configuration, so other members can show, hide or fill
            // the popup through this reference.
            this.ASPxPopupControlConfirmBookingRequest = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            // The theme is applied after the skin and before the ID and other settings, so the
            // explicit values below take precedence over both.
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxPopupControlConfirmBookingRequest";
            @__ctrl.CloseAction = DevExpress.Web.ASPxClasses.CloseAction.CloseButton;
            @__ctrl.PopupHorizontalAlign = DevExpress.Web.ASPxClasses.PopupHorizontalAlign.WindowCenter;
            @__ctrl.PopupVerticalAlign = DevExpress.Web.ASPxClasses.PopupVerticalAlign.WindowCenter;
            // Client script addresses this popup by this name, not by its server ID. Renaming it
            // means updating every script that calls popupConfirmBookingRequest.
            @__ctrl.ClientInstanceName = "popupConfirmBookingRequest";
            @__ctrl.HeaderText = "Please Confirm Your Request";
            @__ctrl.AllowDragging = true;
            // With view state off, the popup keeps no property changes across postbacks. Any value
            // set at run time must be set again on each request.
            @__ctrl.EnableViewState = false;
            @__ctrl.ShowCloseButton = false;
            // The popup is modal and centred in the window; with ShowPageScrollbarWhenModal on,
            // the page underneath can still scroll while it is open.
            @__ctrl.Modal = true;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(326, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.BackColor = System.Drawing.Color.Yellow;
            @__ctrl.ShowSizeGrip = DevExpress.Web.ASPxPopupControl.ShowSizeGrip.False;
            @__ctrl.Height = new System.Web.UI.WebControls.Unit(70, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.ShowPageScrollbarWhenModal = true;
            // The client events, the modal background style and the content are filled only after
            // all scalar properties are set. The content comes from __BuildControl__control231,
            // which builds PopupControlContentControl1.
            this.@__BuildControl__control229(@__ctrl.ClientSideEvents);
            this.@__BuildControl__control230(@__ctrl.ModalBackgroundStyle);
            this.@__BuildControl__control231(@__ctrl.ContentCollection);
            object[] objArray1 = new object[] {
                    @__ctrl,
                    null,
                    74550,
                    8851,
                    false};
            __PageInspector_SetTraceData(objArray1);
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control247() {
            System.Web.UI.LiteralControl @__ctrl;
            // Markup only: four line breaks after the confirm popup, closing the callback panel's
            // content.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                            <br />\r\n                            <br />\r\n\r\n                   " +
                    "         <br />\r\n                            <br />\r\n\r\n                        ");
            object[] objArray1 = new object[] {
                    @__ctrl,
                    null,
                    83401,
                    174,
                    true};
            __PageInspector_SetTraceData(objArray1);
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPanel.PanelContent @__BuildControlPanelContent2() {
            DevExpress.Web.ASPxPanel.PanelContent @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxPanel.PanelContent();
            this.PanelContent2 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PanelContent2";
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control7();
            // The children of PanelContent2 follow in this order, separated by literals:
            // facilities label, view-date label and date editor, groups tab control, grid, offline
            // label, booking request panel, payment selector popup, timer, hidden field, SQL and
            // object data sources, and the confirm popup. All of them sit inside the callback
            // panel's single content.
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            System.Web.UI.LiteralControl @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control8();
            @__parser.AddParsedSubObject(@__ctrl2);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl3;
            @__ctrl3 = this.@__BuildControlASPxLabelFacilities();
            @__parser.AddParsedSubObject(@__ctrl3);
            System.Web.UI.LiteralControl @__ctrl4;
            @__ctrl4 = this.@__BuildControl__control9();
            @__parser.AddParsedSubObject(@__ctrl4);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl5;
            @__ctrl5 = this.@__BuildControlASPxLabelViewDate();
            @__parser.AddParsedSubObject(@__ctrl5);
            System.Web.UI.LiteralControl @__ctrl6;
            @__ctrl6 = this.@__BuildControl__control10();
            @__parser.AddParsedSubObject(@__ctrl6);
            DevExpress.Web.ASPxEditors.ASPxDateEdit @__ctrl7;
            @__ctrl7 = this.@__BuildControlASPxDateEditViewDate();
            @__parser.AddParsedSubObject(@__ctrl7);
            System.Web.UI.LiteralControl @__ctrl8;
            @__ctrl8 = this.@__BuildControl__control13();
            @__parser.AddParsedSubObject(@__ctrl8);
            DevExpress.Web.ASPxTabControl.ASPxTabControl @__ctrl9;
            @__ctrl9 = this.@__BuildControlgroupsTabControl();
            @__parser.AddParsedSubObject(@__ctrl9);
            System.Web.UI.LiteralControl @__ctrl10;
            @__ctrl10 = this.@__BuildControl__control16();
            @__parser.AddParsedSubObject(@__ctrl10);
            DevExpress.Web.ASPxGridView.ASPxGridView @__ctrl11;
            @__ctrl11 = this.@__BuildControlASPxGridView1();
            @__parser.AddParsedSubObject(@__ctrl11);
            System.Web.UI.LiteralControl @__ctrl12;
            @__ctrl12 = this.@__BuildControl__control45();
            @__parser.AddParsedSubObject(@__ctrl12);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl13;
            @__ctrl13 = this.@__BuildControlaspxlblBookingsOffline();
            @__parser.AddParsedSubObject(@__ctrl13);
            System.Web.UI.LiteralControl @__ctrl14;
            @__ctrl14 = this.@__BuildControl__control46();
            @__parser.AddParsedSubObject(@__ctrl14);
            DevExpress.Web.ASPxPanel.ASPxPanel @__ctrl15;
            @__ctrl15 = this.@__BuildControlASPxPanelBookingRequest();
            @__parser.AddParsedSubObject(@__ctrl15);
            System.Web.UI.LiteralControl @__ctrl16;
            @__ctrl16 = this.@__BuildControl__control80();
            @__parser.AddParsedSubObject(@__ctrl16);
            DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl17;
            @__ctrl17 = this.@__BuildControlASPxPopupControlPaymentSelector();
            @__parser.AddParsedSubObject(@__ctrl17);
            System.Web.UI.LiteralControl @__ctrl18;
            @__ctrl18 = this.@__BuildControl__control206();
            @__parser.AddParsedSubObject(@__ctrl18);
            DevExpress.Web.ASPxTimer.ASPxTimer @__ctrl19;
            @__ctrl19 = this.@__BuildControlASPxTimer1();
            @__parser.AddParsedSubObject(@__ctrl19);
            System.Web.UI.LiteralControl @__ctrl20;
            @__ctrl20 = this.@__BuildControl__control208();
            @__parser.AddParsedSubObject(@__ctrl20);
            System.Web.UI.WebControls.HiddenField @__ctrl21;
            @__ctrl21 = this.@__BuildControlHiddenField1();
            @__parser.AddParsedSubObject(@__ctrl21);
            System.Web.UI.LiteralControl @__ctrl22;
            @__ctrl22 = this.@__BuildControl__control209();
            @__parser.AddParsedSubObject(@__ctrl22);
            System.Web.UI.WebControls.SqlDataSource @__ctrl23;
            @__ctrl23 = this.@__BuildControlSqlDataSource1();
            @__parser.AddParsedSubObject(@__ctrl23);
            System.Web.UI.LiteralControl @__ctrl24;
            @__ctrl24 = this.@__BuildControl__control210();
            @__parser.AddParsedSubObject(@__ctrl24);
            System.Web.UI.WebControls.ObjectDataSource @__ctrl25;
            @__ctrl25 = this.@__BuildControlObjectDataSourceCourts();
            @__parser.AddParsedSubObject(@__ctrl25);
            System.Web.UI.LiteralControl @__ctrl26;
            @__ctrl26 = this.@__BuildControl__control228();
            @__parser.AddParsedSubObject(@__ctrl26);
            // The confirm popup is the last server control in the panel content; only the spacing
            // literal from __BuildControl__control247 follows it.
            DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl27;
            @__ctrl27 = this.@__BuildControlASPxPopupControlConfirmBookingRequest();
            @__parser.AddParsedSubObject(@__ctrl27);
            System.Web.UI.LiteralControl @__ctrl28;
            @__ctrl28 = this.@__BuildControl__control247();
            @__parser.AddParsedSubObject(@__ctrl28);
            object[] objArray1 = new object[] {
                    @__ctrl,
                    null,
                    8594,
                    75000,
                    false};
            __PageInspector_SetTraceData(objArray1);
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control6(DevExpress.Web.ASPxPanel.PanelCollection @__ctrl) {
            DevExpress.Web.ASPxPanel.PanelContent @__ctrl1;
            @__ctrl1 = this.@__BuildControlPanelContent2();
            @__ctrl.Add(@__ctrl1);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel @__BuildControlASPxCallbackPanel1() {
            DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel();
            this.ASPxCallbackPanel1 = @__ctrl;
            // Ties the panel to the page as its template control, as is done for the other
            // top-level control in this template, the closing literal in
            // __BuildControl__control248.
            @__ctrl.TemplateControl = this;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxCallbackPanel1";
            // Client script reaches this panel as cbPanel, for example to start a callback.
            @__ctrl.ClientInstanceName = "cbPanel";
            // The panel's content stays visible during a callback while the loading panel shows
            // the text set below, with its image to the right.
            @__ctrl.HideContentOnCallback = false;
            @__ctrl.LoadingPanelText = "Performing Request&hellip;";
            @__ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right;
            this.@__BuildControl__control4(@__ctrl.LoadingPanelStyle);
            this.@__BuildControl__control6(@__ctrl.PanelCollection);
            // Removing before adding leaves exactly one subscription of the base-class
            // ASPxCallbackPanel1_Callback. On this freshly created control the removal matches
            // nothing and has no effect.
            @__ctrl.Callback -= new DevExpress.Web.ASPxClasses.CallbackEventHandlerBase(base.ASPxCallbackPanel1_Callback);
            @__ctrl.Callback += new DevExpress.Web.ASPxClasses.CallbackEventHandlerBase(base.ASPxCallbackPanel1_Callback);
            object[] objArray1 = new object[] {
                    @__ctrl,
                    null,
                    8012,
                    75667,
                    false};
            __PageInspector_SetTraceData(objArray1);
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control248() {
            System.Web.UI.LiteralControl @__ctrl;
            // Markup only: closes the outer layout table after the callback panel.
            @__ctrl = new System.Web.UI.LiteralControl("\r\n            </td>\r\n        </tr>\r\n    </table>\r\n\r\n\r\n");
            // Like the callback panel, this top-level literal of the mainContent template gets the
            // page as its template control.
            @__ctrl.TemplateControl = this;
            object[] objArray1 = new object[] {
                    @__ctrl,
                    null,
                    83679,
                    54,
                    true};
            __PageInspector_SetTraceData(objArray1);
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlContent1(System.Web.UI.Control @__ctrl) {
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control3();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel @__ctrl2;
            @__ctrl2 = this.@__BuildControlASPxCallbackPanel1();
            @__parser.AddParsedSubObject(@__ctrl2);
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control248();
            @__parser.AddParsedSubObject(@__ctrl3);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlTree(ASP.default_aspx @__ctrl) {
            // The master page file is set here, during FrameworkInitialize, before the templates
            // are registered and well before the page is rendered.
            @__ctrl.Title = "";
            @__ctrl.MasterPageFile = "MasterPage.Master";
            // Culture is initialized before any template is registered, so controls built later
            // see the request's culture.
            this.InitializeCulture();
            // Only delegates are registered here. __BuildControlContentHead and
            // __BuildControlContent1 run later, when the master page instantiates "head" and
            // "mainContent", not at this point.
            this.AddContentTemplate("head", new System.Web.UI.CompiledTemplateBuilder(this.@__BuildControlContentHead));
            this.AddContentTemplate("mainContent", new System.Web.UI.CompiledTemplateBuilder(this.@__BuildControlContent1));
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            // Whitespace literals outside the content placeholders become direct children of the
            // page.
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n\r\n"));
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl("\r\n"));
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            // The base initialization must run first. The tree is then built, file dependencies
            // are attached, and input validation is switched on for the request's later reads of
            // form, query and cookie values.
            base.FrameworkInitialize();
            this.@__BuildControlTree(this);
            this.AddWrappedFileDependencies(@__fileDependencies);
            this.Request.ValidateInput();
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override int GetTypeHashCode() {
            // A fixed constant that is the same for every instance of this page type.
            return 661423517;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public virtual System.IAsyncResult BeginProcessRequest(System.Web.HttpContext context, System.AsyncCallback cb, object data) {
            return this.AsyncPageBeginProcessRequest(context, cb, data);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public virtual void EndProcessRequest(System.IAsyncResult ar) {
            this.AsyncPageEndProcessRequest(ar);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override void ProcessRequest(System.Web.HttpContext context) {
            base.ProcessRequest(context);
        }
        /// <summary>
        /// Static, so the SetTraceData MethodInfo is loaded once per type, when the class is first
        /// initialized, and shared by every instance.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");
    }
}
namespace __ASP {
    /// <summary>
    /// Holds static creators that each return a new instance of one page type. The private
    /// constructor keeps the class itself from being instantiated.
    /// </summary>
    internal class FastObjectFactory_app_web_tvhqrzu2 {
        
        private FastObjectFactory_app_web_tvhqrzu2() {
        }
        
        private static object Create_ASP_mypassword_aspx() {
            return new ASP.mypassword_aspx();
        }
        
        private static object Create_ASP_default_aspx() {
            return new ASP.default_aspx();
        }
    }
}
