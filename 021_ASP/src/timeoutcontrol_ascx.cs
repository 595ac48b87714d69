/*
 * Builds and renders the session time-out warning. The control tree holds a modal popup with a
 * countdown text and an OK button, a global-events object that schedules the popup once the client
 * controls are ready, and a callback object that the OK button uses to keep the session alive.
 * Rendering writes a style block, then the script from TimeoutControl's byte array with the
 * time-out URL and the popup delay spliced in, then the three child controls. Each build and
 * render step also reports to optional trace helpers, which are looked up by name and skipped when
 * they are absent.
 */
using System;

namespace ASP {
    
    #line 1 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
    
    #line 60 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
    /// <summary>
    /// Because the class derives from TimeoutControl, its calls to ReadStringResource,
    /// SetStringResourcePointer and WriteUTF8ResourceString bind to that class's hiding versions
    /// instead of TemplateControl's.
    /// </summary>
    [System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public class timeoutcontrol_ascx : global::TimeoutControl {
        
        /// <summary>
        /// The first constructor sets this, so the resource is read once per application domain.
        /// The check takes no lock, but every read yields the same array.
        /// </summary>
        private static bool @__initialized;
        
        /// <summary>
        /// Holds what ReadStringResource returned, and FrameworkInitialize passes it to
        /// SetStringResourcePointer.
        /// </summary>
        private static object @__stringResource;
        
        /// <summary>
        /// Milliseconds before the popup appears, one minute short of the session length. With
        /// Session.Timeout at 20 minutes, the delay is 60000 × 19 = 1,140,000 ms, which leaves the
        /// 60-second countdown to run out as the session ends. A timeout of 1 minute gives 0, so
        /// the popup shows as soon as it is scheduled.
        /// </summary>
        public int PopupShowDelay {
            get {
                return 60000 * (Session.Timeout - 1);
            }
        }
        
        /// <summary>
        /// Turns TimeOutUrl into a JavaScript string literal. The URL is resolved for the client,
        /// each double quote gets a backslash, and the result is wrapped in quotes. A resolved
        /// Availability.aspx is written as "Availability.aspx", quotes included, after the script's
        /// timeOutUrl: key.
        /// </summary>
        protected string QuotedTimeOutUrl {
            get {
                return '"' + ResolveClientUrl(TimeOutUrl).Replace("\"", "\\\"") + '"';
            }
        }
        
        #line default
        /// <summary>
        /// The URL is app-relative, and ResolveClientUrl maps the ~ against the current request.
        /// Because it is a public field, a different target can be assigned before rendering.
        /// </summary>
        public string TimeOutUrl = "~/Availability.aspx";
        #line hidden
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public timeoutcontrol_ascx() {
            // Fixes the control's virtual path, which ResolveClientUrl and other path resolution
            // depend on.
            this.AppRelativeVirtualPath = "~/TimeoutControl.ascx";
            // Only the first instance reads the resource, and later instances reuse the static.
            if ((global::ASP.timeoutcontrol_ascx.@__initialized == false)) {
                global::ASP.timeoutcontrol_ascx.@__stringResource = this.ReadStringResource();
                global::ASP.timeoutcontrol_ascx.@__initialized = true;
            }
            
            #line default
            #line hidden
        }
        
        /// <summary>
        /// Typed access to the request's profile. The cast throws if Context.Profile is not a
        /// DefaultProfile.
        /// </summary>
        protected System.Web.Profile.DefaultProfile Profile {
            get {
                return ((System.Web.Profile.DefaultProfile)(this.Context.Profile));
            }
        }
        
        /// <summary>
        /// Typed access to the running application object as global_asax.
        /// </summary>
        protected global_asax ApplicationInstance {
            get {
                return ((global_asax)(this.Context.ApplicationInstance));
            }
        }
        
        /// <summary>
        /// Opening markup of the popup footer: a full-width table whose first cell is a fixed-width
        /// spacer and whose second cell receives the OK button that follows.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control3() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        <table class=\"auto-style1\">\r\n            <tr>\r\n                <td class=\"auto-style2" +
                    "\">\r\n                    &nbsp;</td>\r\n                <td>\r\n                    ");
            @__ctrl.TemplateControl = this;
            // Slot 0 carries the control and slot 1 stays null. Slots 2 to 4 are handed to the
            // trace helper unchanged.
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 5465;
            parameters[3] = 174;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        /// <summary>
        /// Type.GetType is called with throwOnError false, so it returns null when the helper
        /// assembly is absent. Each method field then stays null and every trace call below does
        /// nothing. GetMethod can also return null if a helper lacks the named method.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
            System.Type helperType = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=12.5.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", false, false);
            if (helperType != null) {
                return helperType.GetMethod(helperName);
            }
            return null;
        }
        /// <summary>
        /// The helper is invoked with a null target, so it is called as a static method, and only
        /// when it was found.
        /// </summary>
        private void __PageInspector_SetTraceData(Object[] parameters) {
            if (__PageInspector_SetTraceDataMethod != null) {
                __PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }
        /// <summary>
        /// Same guard as above, for the start of a rendered span of output.
        /// </summary>
        private void __PageInspector_BeginRenderTracing(Object[] parameters) {
            if (__PageInspector_BeginRenderTracingMethod != null) {
                __PageInspector_BeginRenderTracingMethod.Invoke(null, parameters);
            }
        }
        /// <summary>
        /// Same guard as above, and always paired with a preceding begin call in the renderer.
        /// </summary>
        private void __PageInspector_EndRenderTracing(Object[] parameters) {
            if (__PageInspector_EndRenderTracingMethod != null) {
                __PageInspector_EndRenderTracingMethod.Invoke(null, parameters);
            }
        }
        
        #line default
        /// <summary>
        /// These initializers run once when the type is initialized, so the name lookups are not
        /// repeated per request.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");
        
        private static System.Reflection.MethodInfo __PageInspector_BeginRenderTracingMethod = __PageInspector_LoadHelper("BeginRenderTracing");
        
        private static System.Reflection.MethodInfo __PageInspector_EndRenderTracingMethod = __PageInspector_LoadHelper("EndRenderTracing");
        #line hidden

        
        #line 64 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
        
        #line default
        #line hidden

        /// <summary>
        /// The name refers to the script's sendKeepAlive. It hides the popup, fires the keep-alive
        /// callback and calls schedulePopup. schedulePopup clears SessionTimeout.timer, which is
        /// the same field the countdown's tick stores its timer in, so pressing OK also stops the
        /// running countdown before the popup is rescheduled.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control5(DevExpress.Web.ASPxEditors.ButtonClientSideEvents @__ctrl) {
            
            #line 64 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.Click = "SessionTimeout.sendKeepAlive";
            
            #line default
            #line hidden
        }
        
        /// <summary>
        /// The OK button in the popup footer. AutoPostBack is false, so a click runs only the
        /// client handler and never posts the page back. The keep-alive request goes through
        /// KeepAliveHelper instead.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxButton @__BuildControl__control4() {
            DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxButton();
            @__ctrl.TemplateControl = this;
            // The page's skin and theme are applied before the markup's own properties are set, so
            // those properties take effect over the theme.
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();

            #line 63 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.ID = "OkButton";
            
            #line default
            #line hidden

            #line 64 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.AutoPostBack = false;
            
            #line default
            #line hidden

            #line 64 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.Text = "OK";
            
            #line default
            #line hidden

            #line 65 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(100D, System.Web.UI.WebControls.UnitType.Pixel);
            
            #line default
            #line hidden

            #line 64 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            // Attaches the client click handler to the button's client-side events.
            this.@__BuildControl__control5(@__ctrl.ClientSideEvents);

            #line default
            #line hidden
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 5639;
            parameters[3] = 238;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        #line default
        
        #line default
        #line hidden
        #line default
        #line hidden
        
        /// <summary>
        /// Closes the table that the first footer literal opened, which is why the three footer
        /// parts must be added in the order control2 uses.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control6() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                </td>\r\n            </tr>\r\n        </table>\r\n    ");
            @__ctrl.TemplateControl = this;
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 5877;
            parameters[3] = 66;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        #line default
        #line hidden
        
        /// <summary>
        /// Used by CompiledTemplateBuilder each time the popup's footer template is instantiated.
        /// It adds the table opening, the OK button and the table closing, in that order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control2(System.Web.UI.Control @__ctrl) {
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control3();
            DevExpress.Web.ASPxEditors.ASPxButton @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control4();
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control6();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            @__parser.AddParsedSubObject(@__ctrl2);
            @__parser.AddParsedSubObject(@__ctrl3);
        }
        
        #line 57 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
        
        #line default
        #line hidden

        /// <summary>
        /// Popup body text. The span with id CountDownHolder is where the script's tick writes the
        /// remaining seconds, counting 60 down to 0. Right after showing 0 it sends the browser to
        /// the time-out URL. If that id changes, getElementById returns null and the countdown
        /// fails.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control8() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n            Your session is about to expire!\r\n            <br />\r\n            You have " +
                    "<span id=\"CountDownHolder\"></span> seconds left.\r\n            <br />\r\n            C" +
                    "lick OK to continue your session.\r\n        ");
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 5105;
            parameters[3] = 215;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        #line default
        #line hidden
        
        #line 56 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
        /// <summary>
        /// The content container of the popup. It is stored in the PopupControlContentControl1
        /// field and holds only the body text built by control8.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__BuildControlPopupControlContentControl1() {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxPopupControl.PopupControlContentControl();
            this.PopupControlContentControl1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            
            #line 56 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.ID = "PopupControlContentControl1";
            
            #line default
            #line hidden

            #line 56 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("SupportsDisabledAttribute", "True");
            
            #line default
            #line hidden
            
            #line 57 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            System.Web.UI.LiteralControl @__ctrl1;

            #line default
            #line hidden
            
            #line 57 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            // Builds the body text that is added as the container's only child.
            @__ctrl1 = this.@__BuildControl__control8();
            
            #line default
            #line hidden
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            
            #line 57 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__parser.AddParsedSubObject(@__ctrl1);

            #line default
            #line hidden
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 4978;
            parameters[3] = 376;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        #line default
        
        #line default
        #line hidden
        #line default
        #line hidden
        #line default
        #line hidden
        
        /// <summary>
        /// Puts the single content container into the popup's content collection.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control7(DevExpress.Web.ASPxClasses.ContentControlCollection @__ctrl) {
            
            #line 55 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl1;
            
            #line default
            #line hidden
            
            #line 55 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl1 = this.@__BuildControlPopupControlContentControl1();

            #line default
            #line hidden
            ((System.Web.UI.ControlCollection)(@__ctrl)).Add(@__ctrl1);
        }
        
        #line default
        
        #line default
        #line hidden
        
        #line default
        #line hidden
        
        #line default
        #line hidden
        
        #line default
        #line hidden
        /// <summary>
        /// Header text is bold and centred.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control9(DevExpress.Web.ASPxPopupControl.PopupWindowStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
            @__ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center;
        }
        
        #line 54 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
        /// <summary>
        /// The warning popup. Its client name, ClientTimeoutPopup, is the object the script calls
        /// Show and Hide on. CloseAction None together with ShowCloseButton false means the popup
        /// can be dismissed only through OK, which always sends a keep-alive. Modal blocks the page
        /// behind it until then.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__BuildControlTimeoutPopup() {
            DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxPopupControl.ASPxPopupControl();
            this.TimeoutPopup = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();

            #line 59 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            // The footer template carries the OK button. ShowFooter, set below, must be true for
            // the footer to render.
            @__ctrl.FooterTemplate = new System.Web.UI.CompiledTemplateBuilder(this.@__BuildControl__control2);
            
            #line default
            #line hidden

            #line 54 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.ID = "TimeoutPopup";
            
            #line default
            #line hidden

            #line 62 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            // The client name must match the one used in TimeoutControl's script.
            @__ctrl.ClientInstanceName = "ClientTimeoutPopup";
            
            #line default
            #line hidden

            #line 62 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            // With no close action, the popup cannot be dismissed by clicking outside it or by
            // other close triggers.
            @__ctrl.CloseAction = DevExpress.Web.ASPxClasses.CloseAction.None;
            
            #line default
            #line hidden

            #line 60 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.HeaderText = "TortaTra User Session Expiring";
            
            #line default
            #line hidden

            #line 62 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            // Modal means the rest of the page cannot be used while the countdown runs.
            @__ctrl.Modal = true;
            
            #line default
            #line hidden

            #line 64 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.PopupHorizontalAlign = DevExpress.Web.ASPxClasses.PopupHorizontalAlign.WindowCenter;
            
            #line default
            #line hidden

            #line 63 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.PopupVerticalAlign = DevExpress.Web.ASPxClasses.PopupVerticalAlign.WindowCenter;
            
            #line default
            #line hidden

            #line 61 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.ShowCloseButton = false;
            
            #line default
            #line hidden

            #line 59 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.ShowFooter = true;
            
            #line default
            #line hidden

            #line 62 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.AllowDragging = true;
            
            #line default
            #line hidden

            #line 54 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(274D, System.Web.UI.WebControls.UnitType.Pixel);
            
            #line default
            #line hidden

            #line 55 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            this.@__BuildControl__control7(@__ctrl.ContentCollection);

            #line default
            #line hidden

            #line 67 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            // Applies the bold, centred header style built by control9.
            this.@__BuildControl__control9(@__ctrl.HeaderStyle);

            #line default
            #line hidden
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 4603;
            parameters[3] = 1383;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        #line default
        #line hidden
        #line default
        #line hidden
        
        #line 38 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
        /// <summary>
        /// On every page load, once the DevExpress client controls are initialized (so
        /// ClientTimeoutPopup exists), this runs schedulePopup and starts the delay before the
        /// warning.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control10(DevExpress.Web.ASPxGlobalEvents.GlobalEventsClientSideEvents @__ctrl) {
            
            #line 42 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.ControlsInitialized = "SessionTimeout.schedulePopup";
            
            #line default
            #line hidden
        }
        
        /// <summary>
        /// The global-events object has no markup of its own. It only carries the client-side hook
        /// above.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxGlobalEvents.ASPxGlobalEvents @__BuildControlGlobalEvents() {
            DevExpress.Web.ASPxGlobalEvents.ASPxGlobalEvents @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxGlobalEvents.ASPxGlobalEvents();
            this.GlobalEvents = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();

            #line 41 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.ID = "GlobalEvents";
            
            #line default
            #line hidden

            #line 38 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            this.@__BuildControl__control10(@__ctrl.ClientSideEvents);

            #line default
            #line hidden
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 5990;
            parameters[3] = 159;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        #line default
        
        #line default
        #line hidden
        #line default
        #line hidden
        
        #line 46 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
        /// <summary>
        /// The keep-alive callback object. sendKeepAlive calls PerformCallback on it by the client
        /// name ClientKeepAliveHelper, which sends a request to the server under the current
        /// session.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxCallback.ASPxCallback @__BuildControlKeepAliveHelper() {
            DevExpress.Web.ASPxCallback.ASPxCallback @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxCallback.ASPxCallback();
            this.KeepAliveHelper = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ApplyStyleSheetThemeInternal();

            #line 47 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            @__ctrl.ID = "KeepAliveHelper";
            
            #line default
            #line hidden

            #line 46 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            // The client name must match the one used in TimeoutControl's script.
            @__ctrl.ClientInstanceName = "ClientKeepAliveHelper";
            
            #line default
            #line hidden
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 6153;
            parameters[3] = 120;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        #line default
        
        #line default
        #line hidden
        #line default
        #line hidden
        
        /// <summary>
        /// The children are added as popup, global events, then callback. The render method refers
        /// to them as Controls[0], [1] and [2], so this order and the render's indexes must change
        /// together.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlTree(timeoutcontrol_ascx @__ctrl) {
            DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl1;
            @__ctrl1 = this.@__BuildControlTimeoutPopup();
            DevExpress.Web.ASPxGlobalEvents.ASPxGlobalEvents @__ctrl2;
            @__ctrl2 = this.@__BuildControlGlobalEvents();
            DevExpress.Web.ASPxCallback.ASPxCallback @__ctrl3;
            @__ctrl3 = this.@__BuildControlKeepAliveHelper();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);

            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl2);
            @__parser.AddParsedSubObject(@__ctrl3);
            // Replaces normal child rendering with the method below, which interleaves fixed text
            // and script with the three children.
            @__ctrl.SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.@__Render__control1));
        }
        
        #line default
        #line hidden
        
        #line default
        #line hidden
        /// <summary>
        /// Each piece of output is wrapped in a begin/end trace pair. These pairs have no effect
        /// when the helpers are absent.
        /// </summary>
        private void @__Render__control1(System.Web.UI.HtmlTextWriter @__w, System.Web.UI.Control parameterContainer) {
            Object[] parameters = new object[5];
            parameters[0] = @__w;
            parameters[1] = "/TimeoutControl.ascx";
            parameters[2] = 2646;
            parameters[3] = 150;
            parameters[4] = true;
            __PageInspector_BeginRenderTracing(parameters);
            // Styles for the footer table: auto-style1 spans the full width and auto-style2 fixes
            // the spacer cell at 129 px.
            @__w.Write("\r\n\r\n<style type=\"text/css\">\r\n    .auto-style1\r\n    {\r\n        width: 100%;\r\n    }" +
                    "\r\n    .auto-style2\r\n    {\r\n        width: 129px;\r\n    }\r\n</style>\r\n\r\n");
            Object[] parameters1 = new object[1];
            parameters1[0] = @__w;
            __PageInspector_EndRenderTracing(parameters1);
            Object[] parameters2 = new object[5];
            parameters2[0] = @__w;
            parameters2[1] = "/TimeoutControl.ascx";
            parameters2[2] = 3134;
            parameters2[3] = 775;
            parameters2[4] = true;
            __PageInspector_BeginRenderTracing(parameters2);
            // First slice: the opening script tag and the object up to "timeOutUrl: ".
            this.WriteUTF8ResourceString(@__w, 0, 775, true);
            Object[] parameters3 = new object[1];
            parameters3[0] = @__w;
            __PageInspector_EndRenderTracing(parameters3);
            Object[] parameters4 = new object[5];
            parameters4[0] = @__w;
            parameters4[1] = "/TimeoutControl.ascx";
            parameters4[2] = 3909;
            parameters4[3] = 23;
            parameters4[4] = false;
            __PageInspector_BeginRenderTracing(parameters4);
            
            #line 31 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            // Completes the timeOutUrl property with the quoted URL.
            __w.Write(QuotedTimeOutUrl);
            
            #line default
            #line hidden
            Object[] parameters5 = new object[1];
            parameters5[0] = @__w;
            __PageInspector_EndRenderTracing(parameters5);
            Object[] parameters6 = new object[5];
            parameters6[0] = @__w;
            parameters6[1] = "/TimeoutControl.ascx";
            parameters6[2] = 3932;
            parameters6[3] = 311;
            parameters6[4] = true;
            __PageInspector_BeginRenderTracing(parameters6);
            // Second slice: from the comma after the URL up to "popupShowDelay: ".
            this.WriteUTF8ResourceString(@__w, 775, 311, true);
            Object[] parameters7 = new object[1];
            parameters7[0] = @__w;
            __PageInspector_EndRenderTracing(parameters7);
            Object[] parameters8 = new object[5];
            parameters8[0] = @__w;
            parameters8[1] = "/TimeoutControl.ascx";
            parameters8[2] = 4243;
            parameters8[3] = 21;
            parameters8[4] = false;
            __PageInspector_BeginRenderTracing(parameters8);
            
            #line 48 "E:\4.5\JavaScript\OnlineCourts.Admin\TimeoutControl.ascx"
            // The delay is written as a plain decimal integer, which the script passes straight to
            // setTimeout.
            __w.Write(PopupShowDelay);
            
            #line default
            #line hidden
            Object[] parameters9 = new object[1];
            parameters9[0] = @__w;
            __PageInspector_EndRenderTracing(parameters9);
            Object[] parameters10 = new object[5];
            parameters10[0] = @__w;
            parameters10[1] = "/TimeoutControl.ascx";
            parameters10[2] = 4264;
            parameters10[3] = 339;
            parameters10[4] = true;
            __PageInspector_BeginRenderTracing(parameters10);
            // Third slice: the rest of the object and the closing script tag. The script is
            // therefore in the page before the popup's markup.
            this.WriteUTF8ResourceString(@__w, 1086, 339, true);
            Object[] parameters11 = new object[1];
            parameters11[0] = @__w;
            __PageInspector_EndRenderTracing(parameters11);
            // Controls[0] is the popup, with its body and footer.
            parameterContainer.Controls[0].RenderControl(@__w);
            Object[] parameters12 = new object[5];
            parameters12[0] = @__w;
            parameters12[1] = "/TimeoutControl.ascx";
            parameters12[2] = 5986;
            parameters12[3] = 4;
            parameters12[4] = true;
            __PageInspector_BeginRenderTracing(parameters12);
            @__w.Write("\r\n\r\n");
            Object[] parameters13 = new object[1];
            parameters13[0] = @__w;
            __PageInspector_EndRenderTracing(parameters13);
            // Controls[1] is the global-events object, which hooks schedulePopup.
            parameterContainer.Controls[1].RenderControl(@__w);
            Object[] parameters14 = new object[5];
            parameters14[0] = @__w;
            parameters14[1] = "/TimeoutControl.ascx";
            parameters14[2] = 6149;
            parameters14[3] = 4;
            parameters14[4] = true;
            __PageInspector_BeginRenderTracing(parameters14);
            @__w.Write("\r\n\r\n");
            Object[] parameters15 = new object[1];
            parameters15[0] = @__w;
            __PageInspector_EndRenderTracing(parameters15);
            // Controls[2] is the keep-alive callback object.
            parameterContainer.Controls[2].RenderControl(@__w);
            Object[] parameters16 = new object[5];
            parameters16[0] = @__w;
            parameters16[1] = "/TimeoutControl.ascx";
            parameters16[2] = 6273;
            parameters16[3] = 6;
            parameters16[4] = true;
            __PageInspector_BeginRenderTracing(parameters16);
            @__w.Write("\r\n\r\n\r\n");
            Object[] parameters17 = new object[1];
            parameters17[0] = @__w;
            __PageInspector_EndRenderTracing(parameters17);
        }
        
        #line default
        #line hidden
        
        /// <summary>
        /// The base setup runs first. Next the stored resource is handed to
        /// SetStringResourcePointer, which does nothing in TimeoutControl. Last, the control tree
        /// is built, so the three children exist before the render delegate indexes them.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            base.FrameworkInitialize();
            this.SetStringResourcePointer(global::ASP.timeoutcontrol_ascx.@__stringResource, 0);
            this.@__BuildControlTree(this);
        }
    }
}


