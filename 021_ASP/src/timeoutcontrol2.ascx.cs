/*
 * Builds a session-timeout warning widget for an ASP.NET page out of library popup, global-events
 * and callback controls. FrameworkInitialize first points the control at a shared string resource,
 * then builds the child tree in a fixed order: a modal warning popup with an OK footer button, a
 * global-events control, a callback control named for keep-alive use, and a second bare popup. At
 * render time, __Render__control1 interleaves resource text with two computed values: the quoted
 * timeout URL and a delay derived from Session.Timeout. It then renders the four children by
 * index, so the render order depends on the order the tree was built in.
 */
namespace ASP {
    using System;
    using System.Web;
    using System.Web.Caching;
    using System.Web.Profile;
    using System.Web.Security;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;

    [global::System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public class timeoutcontrol2_ascx : System.Web.UI.UserControl {
        /// <summary>
        /// Static, so it is shared by every instance in the AppDomain; it makes sure the string
        /// resource is read only once.
        /// </summary>
        private static bool __initialized;
        
        /// <summary>
        /// Holds the resource read by the first constructed instance; FrameworkInitialize hands it
        /// to every instance before rendering.
        /// </summary>
        private static object __stringResource;
        
        /// <summary>
        /// Defaults to empty; the page sets it, and QuotedTimeOutUrl resolves and quotes it on each
        /// render.
        /// </summary>
        public string TimeOutUrl = "";

        /// <summary>
        /// Milliseconds to wait before showing the warning, one minute less than the session
        /// timeout. Session.Timeout is in minutes and 60000 is milliseconds per minute, so a
        /// 20-minute timeout gives 60000 * 19 = 1,140,000. A timeout of 1 gives 0. Reading Session
        /// needs session state to be available for the request.
        /// </summary>
        public int PopupShowDelay {
            get {
                return (60000 * (Session.Timeout - 1));
            }
        }
        /// <summary>
        /// These four fields are assigned by the matching __BuildControl methods during
        /// FrameworkInitialize, so they are null until then.
        /// </summary>
        protected DevExpress.Web.ASPxPopupControl.ASPxPopupControl TimeoutPopup;
        protected DevExpress.Web.ASPxGlobalEvents.ASPxGlobalEvents GlobalEvents;
        protected DevExpress.Web.ASPxCallback.ASPxCallback KeepAliveHelper;
        protected DevExpress.Web.ASPxPopupControl.ASPxPopupControl ASPxPopupControl1;
        
        /// <summary>
        /// Emits TimeOutUrl as a double-quoted literal for the rendered script. ResolveClientUrl
        /// makes an app-relative path usable from the client, and each double quote is prefixed
        /// with a backslash, so a URL a"b becomes "a\"b".
        /// </summary>
        protected string QuotedTimeOutUrl {
            get {
                return string.Concat('"', ResolveClientUrl(TimeOutUrl).Replace("\"", "\\\""), '"');
            }
        }

        /// <summary>
        /// The first instance reads the string resource and sets the static flag, and later
        /// instances reuse the cached object. No lock surrounds the check.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public timeoutcontrol2_ascx() {
            AppRelativeVirtualPath = "~/TimeoutControl2.ascx";
            if ((global::ASP.timeoutcontrol2_ascx.@__initialized == false)) {
                __stringResource = ReadStringResource();
                global::ASP.timeoutcontrol2_ascx.@__initialized = true;
            }
        }
        
        /// <summary>
        /// Casts the request's profile, so it throws if Context.Profile is not a DefaultProfile.
        /// </summary>
        protected System.Web.Profile.DefaultProfile Profile {
            get {
                return ((System.Web.Profile.DefaultProfile)(Context.Profile));
            }
        }
        
        /// <summary>
        /// Casts the running application object to the site's global_asax type and throws on a
        /// mismatch.
        /// </summary>
        protected global_asax ApplicationInstance {
            get {
                return ((global_asax)(Context.ApplicationInstance));
            }
        }
        
        #pragma warning disable 219
        /// <summary>
        /// Adds the four top-level children in a fixed order: TimeoutPopup, GlobalEvents,
        /// KeepAliveHelper, ASPxPopupControl1. __Render__control1 renders Controls[0] to
        /// Controls[3] by index, so changing this order changes which control appears between which
        /// pieces of text.
        /// </summary>
        private void __BuildControlTree(global::ASP.timeoutcontrol2_ascx __ctrl) {
            global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl1;
            global::DevExpress.Web.ASPxGlobalEvents.ASPxGlobalEvents @__ctrl2;
            global::DevExpress.Web.ASPxCallback.ASPxCallback @__ctrl3;
            global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl4;
            @__ctrl1 = this.@__BuildControlTimeoutPopup();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            @__ctrl2 = this.@__BuildControlGlobalEvents();
            @__parser.AddParsedSubObject(@__ctrl2);
            @__ctrl3 = this.@__BuildControlKeepAliveHelper();
            @__parser.AddParsedSubObject(@__ctrl3);
            @__ctrl4 = this.@__BuildControlASPxPopupControl1();
            @__parser.AddParsedSubObject(@__ctrl4);
            // Replaces default child rendering with __Render__control1, which writes the literal
            // text around the children itself.
            __ctrl.SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.@__Render__control1));
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// Leading whitespace literal for the popup footer, placed before the OK button.
        /// </summary>
        private System.Web.UI.LiteralControl @__BuildControl__control3() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        ");
            @__ctrl.TemplateControl = this;
            // Slot 1 stays null, and the numbers are passed to the trace helper as they stand.
            // When tracing is not loaded, the call does nothing.
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 3324;
            parameters[3] = 10;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        #pragma warning restore 219
        
        /// <summary>
        /// Looks the tracing helper type up by name with throwOnError false, so a missing assembly
        /// or type yields null rather than an exception. Every tracing wrapper below then skips its
        /// call.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
            System.Type type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=12.5.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", false, false);
            if ((type != null)) {
                return type.GetMethod(helperName);
            }
            return null;
        }
        
        /// <summary>
        /// Resolved once, when the type is initialized; a null result turns
        /// __PageInspector_SetTraceData into a no-op for the life of the AppDomain.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");
        
        /// <summary>
        /// Invokes the static helper with no target object, passing the array as its arguments.
        /// </summary>
        private void __PageInspector_SetTraceData(object[] parameters) {
            if ((__PageInspector_SetTraceDataMethod != null)) {
                __PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Like the other trace hooks, this is resolved once, and while it stays null the wrapper
        /// below skips every begin call.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_BeginRenderTracingMethod = __PageInspector_LoadHelper("BeginRenderTracing");
        
        private void __PageInspector_BeginRenderTracing(object[] parameters) {
            if ((__PageInspector_BeginRenderTracingMethod != null)) {
                __PageInspector_BeginRenderTracingMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Paired with BeginRenderTracing around each render chunk; it also stays null if the
        /// helper type is absent.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_EndRenderTracingMethod = __PageInspector_LoadHelper("EndRenderTracing");
        
        private void __PageInspector_EndRenderTracing(object[] parameters) {
            if ((__PageInspector_EndRenderTracingMethod != null)) {
                __PageInspector_EndRenderTracingMethod.Invoke(null, parameters);
            }
        }
        
        #pragma warning disable 219
        /// <summary>
        /// Sets the button's client Click handler by name. The browser looks up
        /// SessionTimeout.sendKeepAlive when the button is clicked, and this code only emits the
        /// name.
        /// </summary>
        private void @__BuildControl__control5(DevExpress.Web.ASPxEditors.ButtonClientSideEvents @__ctrl) {
            @__ctrl.Click = "SessionTimeout.sendKeepAlive";
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// Builds the footer's OK button and applies skin and theme before setting ID, Text and
        /// events, so those explicit values take precedence.
        /// </summary>
        private DevExpress.Web.ASPxEditors.ASPxButton @__BuildControl__control4() {
            DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxButton();
            ((System.Web.UI.Control)(@__ctrl)).TemplateControl = this;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this.Page);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            ((System.Web.UI.Control)(@__ctrl)).ID = "OkButton";
            @__ctrl.Text = "OK";
            // With AutoPostBack off, clicking OK submits nothing to the server, and only the
            // client Click handler runs.
            @__ctrl.AutoPostBack = false;
            this.@__BuildControl__control5(@__ctrl.ClientSideEvents);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 3334;
            parameters[3] = 174;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// Trailing whitespace literal, placed after the OK button in the footer.
        /// </summary>
        private System.Web.UI.LiteralControl @__BuildControl__control6() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n    ");
            @__ctrl.TemplateControl = this;
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 3508;
            parameters[3] = 6;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// Template method for the popup footer. The framework calls it with the footer container,
        /// which gets a literal, the OK button and a literal, in that order.
        /// </summary>
        private void @__BuildControl__control2(System.Web.UI.Control @__ctrl) {
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control3();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            DevExpress.Web.ASPxEditors.ASPxButton @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control4();
            @__parser.AddParsedSubObject(@__ctrl2);
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control6();
            @__parser.AddParsedSubObject(@__ctrl3);
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// Popup body text with an empty span whose id is CountDownHolder; nothing here fills the
        /// span.
        /// </summary>
        private System.Web.UI.LiteralControl @__BuildControl__control9() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n            Your session is about to expire!\r\n            <br /><br />\r\n" +
                    "            <span id=\"CountDownHolder\"></span>\r\n            <br /><br />\r\n         " +
                    "   Click OK to continue your session.\r\n        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 3038;
            parameters[3] = 204;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// The single content container of the warning popup, holding only the message literal.
        /// </summary>
        private DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__BuildControl__control8() {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxPopupControl.PopupControlContentControl();
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this.Page);
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("SupportsDisabledAttribute", "True");
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control9();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 2957;
            parameters[3] = 319;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// Fills the popup's ContentCollection with exactly one content control.
        /// </summary>
        private void @__BuildControl__control7(DevExpress.Web.ASPxClasses.ContentControlCollection @__ctrl) {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control8();
            ((System.Web.UI.ControlCollection)(@__ctrl)).Add(@__ctrl1);
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// Gives the footer 5 pixels of padding on every side.
        /// </summary>
        private void @__BuildControl__control11(DevExpress.Web.ASPxClasses.Paddings @__ctrl) {
            @__ctrl.Padding = new System.Web.UI.WebControls.Unit(5D, System.Web.UI.WebControls.UnitType.Pixel);
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// Reaches the footer padding through the AppearanceStyle base type's Paddings.
        /// </summary>
        private void @__BuildControl__control10(DevExpress.Web.ASPxPopupControl.PopupWindowFooterStyle @__ctrl) {
            this.@__BuildControl__control11(((DevExpress.Web.ASPxClasses.AppearanceStyle)(@__ctrl)).Paddings);
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// Builds the warning popup and stores it in TimeoutPopup. Client script reaches it through
        /// ClientInstanceName "ClientTimeoutPopup". The footer is a compiled template, so its
        /// button is created when the template is instantiated, not here.
        /// </summary>
        private DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__BuildControlTimeoutPopup() {
            DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxPopupControl.ASPxPopupControl();
            this.TimeoutPopup = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this.Page);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            ((DevExpress.Web.ASPxPopupControl.ASPxPopupControlBase)(@__ctrl)).FooterTemplate = new System.Web.UI.CompiledTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.@__BuildControl__control2));
            ((System.Web.UI.Control)(@__ctrl)).ID = "TimeoutPopup";
            ((DevExpress.Web.ASPxPopupControl.ASPxPopupControlBase)(@__ctrl)).ClientInstanceName = "ClientTimeoutPopup";
            // With no close action and, below, no close button, the popup has no built-in close;
            // hiding it is left to client script such as the OK handler.
            @__ctrl.CloseAction = DevExpress.Web.ASPxClasses.CloseAction.None;
            ((DevExpress.Web.ASPxPopupControl.ASPxPopupControlBase)(@__ctrl)).HeaderText = "Session Expiring";
            // Modal and centred in the window, so it blocks the page until it is hidden.
            @__ctrl.Modal = true;
            @__ctrl.PopupHorizontalAlign = DevExpress.Web.ASPxClasses.PopupHorizontalAlign.WindowCenter;
            @__ctrl.PopupVerticalAlign = DevExpress.Web.ASPxClasses.PopupVerticalAlign.WindowCenter;
            ((DevExpress.Web.ASPxPopupControl.ASPxPopupControlBase)(@__ctrl)).ShowCloseButton = false;
            ((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = new System.Web.UI.WebControls.Unit(250D, System.Web.UI.WebControls.UnitType.Pixel);
            ((DevExpress.Web.ASPxPopupControl.ASPxPopupControlBase)(@__ctrl)).ShowFooter = true;
            ((DevExpress.Web.ASPxPopupControl.ASPxPopupControlBase)(@__ctrl)).AllowDragging = true;
            // Content is filled before the footer style; the two steps are independent of each
            // other.
            this.@__BuildControl__control7(((DevExpress.Web.ASPxPopupControl.ASPxPopupControlBase)(@__ctrl)).ContentCollection);
            this.@__BuildControl__control10(@__ctrl.FooterStyle);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 2607;
            parameters[3] = 1023;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// Runs SessionTimeout.schedulePopup, named as a string, once the client-side controls are
        /// initialized. It is the client entry point that presumably uses the rendered delay.
        /// </summary>
        private void @__BuildControl__control12(DevExpress.Web.ASPxGlobalEvents.GlobalEventsClientSideEvents @__ctrl) {
            @__ctrl.ControlsInitialized = "SessionTimeout.schedulePopup";
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// Second child in the tree; it renders nothing visible itself and carries only client-side
        /// event wiring.
        /// </summary>
        private DevExpress.Web.ASPxGlobalEvents.ASPxGlobalEvents @__BuildControlGlobalEvents() {
            DevExpress.Web.ASPxGlobalEvents.ASPxGlobalEvents @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxGlobalEvents.ASPxGlobalEvents();
            this.GlobalEvents = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this.Page);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            ((System.Web.UI.Control)(@__ctrl)).ID = "GlobalEvents";
            this.@__BuildControl__control12(@__ctrl.ClientSideEvents);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 3634;
            parameters[3] = 159;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// Third child, a callback control whose client handle is ClientKeepAliveHelper. No server
        /// callback handler is attached in this class.
        /// </summary>
        private DevExpress.Web.ASPxCallback.ASPxCallback @__BuildControlKeepAliveHelper() {
            DevExpress.Web.ASPxCallback.ASPxCallback @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxCallback.ASPxCallback();
            this.KeepAliveHelper = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this.Page);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            ((System.Web.UI.Control)(@__ctrl)).ID = "KeepAliveHelper";
            // The name client script uses to find this control in the browser.
            @__ctrl.ClientInstanceName = "ClientKeepAliveHelper";
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 3797;
            parameters[3] = 120;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// Fourth child: only ID, skin and theme are set, and it renders last, as Controls[3].
        /// </summary>
        private DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__BuildControlASPxPopupControl1() {
            DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxPopupControl.ASPxPopupControl();
            this.ASPxPopupControl1 = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this.Page);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            ((System.Web.UI.Control)(@__ctrl)).ID = "ASPxPopupControl1";
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 3921;
            parameters[3] = 87;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// Writes the control's output in one fixed sequence. It writes resource text, then the
        /// quoted URL, resource text, then the delay in milliseconds, and resource text again.
        /// After that it renders the four children, with blank lines between them. Each chunk is
        /// wrapped in begin and end trace calls, which do nothing without the tracing helpers.
        /// </summary>
        private void @__Render__control1(System.Web.UI.HtmlTextWriter __w, System.Web.UI.Control parameterContainer) {
            object[] parameters = new object[5];
            parameters[0] = __w;
            parameters[1] = "/TimeoutControl2.ascx";
            parameters[2] = 1065;
            parameters[3] = 762;
            parameters[4] = true;
            __PageInspector_BeginRenderTracing(parameters);
            // Copies a slice of the shared string resource straight to the writer; this needs the
            // pointer set in FrameworkInitialize.
            this.WriteUTF8ResourceString(__w, 1425, 762, true);
            object[] parameters1 = new object[1];
            parameters1[0] = __w;
            __PageInspector_EndRenderTracing(parameters1);
            object[] parameters2 = new object[5];
            parameters2[0] = __w;
            parameters2[1] = "/TimeoutControl2.ascx";
            parameters2[2] = 1827;
            parameters2[3] = 23;
            parameters2[4] = false;
            __PageInspector_BeginRenderTracing(parameters2);
            // The URL is written already quoted and escaped, so the surrounding resource text can
            // treat it as a complete string literal.
            __w.Write(this.QuotedTimeOutUrl);
            object[] parameters3 = new object[1];
            parameters3[0] = __w;
            __PageInspector_EndRenderTracing(parameters3);
            object[] parameters4 = new object[5];
            parameters4[0] = __w;
            parameters4[1] = "/TimeoutControl2.ascx";
            parameters4[2] = 1850;
            parameters4[3] = 329;
            parameters4[4] = true;
            __PageInspector_BeginRenderTracing(parameters4);
            this.WriteUTF8ResourceString(__w, 2187, 329, true);
            object[] parameters5 = new object[1];
            parameters5[0] = __w;
            __PageInspector_EndRenderTracing(parameters5);
            object[] parameters6 = new object[5];
            parameters6[0] = __w;
            parameters6[1] = "/TimeoutControl2.ascx";
            parameters6[2] = 2179;
            parameters6[3] = 21;
            parameters6[4] = false;
            __PageInspector_BeginRenderTracing(parameters6);
            // Written as a plain integer, for example 1140000 for a 20-minute session.
            __w.Write(this.PopupShowDelay);
            object[] parameters7 = new object[1];
            parameters7[0] = __w;
            __PageInspector_EndRenderTracing(parameters7);
            object[] parameters8 = new object[5];
            parameters8[0] = __w;
            parameters8[1] = "/TimeoutControl2.ascx";
            parameters8[2] = 2200;
            parameters8[3] = 407;
            parameters8[4] = true;
            __PageInspector_BeginRenderTracing(parameters8);
            this.WriteUTF8ResourceString(__w, 2516, 407, true);
            object[] parameters9 = new object[1];
            parameters9[0] = __w;
            __PageInspector_EndRenderTracing(parameters9);
            // Index 0 is TimeoutPopup because it was added first in __BuildControlTree.
            parameterContainer.Controls[0].RenderControl(__w);
            object[] parameters10 = new object[5];
            parameters10[0] = __w;
            parameters10[1] = "/TimeoutControl2.ascx";
            parameters10[2] = 3630;
            parameters10[3] = 4;
            parameters10[4] = true;
            __PageInspector_BeginRenderTracing(parameters10);
            __w.Write("\r\n\r\n");
            object[] parameters11 = new object[1];
            parameters11[0] = __w;
            __PageInspector_EndRenderTracing(parameters11);
            // Index 1 is GlobalEvents.
            parameterContainer.Controls[1].RenderControl(__w);
            object[] parameters12 = new object[5];
            parameters12[0] = __w;
            parameters12[1] = "/TimeoutControl2.ascx";
            parameters12[2] = 3793;
            parameters12[3] = 4;
            parameters12[4] = true;
            __PageInspector_BeginRenderTracing(parameters12);
            __w.Write("\r\n\r\n");
            object[] parameters13 = new object[1];
            parameters13[0] = __w;
            __PageInspector_EndRenderTracing(parameters13);
            // Index 2 is KeepAliveHelper.
            parameterContainer.Controls[2].RenderControl(__w);
            object[] parameters14 = new object[5];
            parameters14[0] = __w;
            parameters14[1] = "/TimeoutControl2.ascx";
            parameters14[2] = 3917;
            parameters14[3] = 4;
            parameters14[4] = true;
            __PageInspector_BeginRenderTracing(parameters14);
            __w.Write("\r\n\r\n");
            object[] parameters15 = new object[1];
            parameters15[0] = __w;
            __PageInspector_EndRenderTracing(parameters15);
            // Index 3 is ASPxPopupControl1, the last child added.
            parameterContainer.Controls[3].RenderControl(__w);
            object[] parameters16 = new object[5];
            parameters16[0] = __w;
            parameters16[1] = "/TimeoutControl2.ascx";
            parameters16[2] = 4008;
            parameters16[3] = 2;
            parameters16[4] = true;
            __PageInspector_BeginRenderTracing(parameters16);
            __w.Write("\r\n");
            object[] parameters17 = new object[1];
            parameters17[0] = __w;
            __PageInspector_EndRenderTracing(parameters17);
        }
        #pragma warning restore 219
        
        #pragma warning disable 219
        /// <summary>
        /// Runs when the control is set up, before any rendering.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            base.FrameworkInitialize();
            // Must come before rendering, because every WriteUTF8ResourceString call reads from
            // this resource.
            this.SetStringResourcePointer(__stringResource, 0);
            // Builds the child tree on this instance, filling the four control fields and
            // installing the render delegate.
            this.__BuildControlTree(this);
        }
        #pragma warning restore 219
    }
}
