/*
 * Builds the privacy policy page on top of the CalleRio.PrivacyPolicy code-behind, placing a
 * DevExpress label inside a one-cell table in the master page's mainContent region. The first
 * instance stores the page, master page and TimeoutControl.ascx paths as file dependencies in
 * static fields, and FrameworkInitialize attaches them to every instance. The region is filled
 * through a template delegate that runs three builders in render order. Each builder reports its
 * control to a Page Inspector trace helper, and that call is skipped when the helper is
 * unavailable.
 */
#pragma warning disable 1591

namespace ASP {
    
    
    /// <summary>
    /// privacypolicy_aspx class.
    /// </summary>
    /// <remarks>
    /// Auto-generated class.
    /// </remarks>
    [global::System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public class privacypolicy_aspx : global::CalleRio.PrivacyPolicy, global::System.Web.SessionState.IRequiresSessionState, global::System.Web.IHttpHandler {
        
        /// <summary>
        /// Static flag shared by all instances; once it is true, later constructors skip rebuilding
        /// the dependency list.
        /// </summary>
        private static bool @__initialized;
        
        private static object @__fileDependencies;
        
        /// <summary>
        /// Runs per instance, but the dependency block runs only while the static flag is false, so
        /// the list is filled before FrameworkInitialize reads it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public privacypolicy_aspx() {
            this.AppRelativeVirtualPath = "~/PrivacyPolicy.aspx";
            if ((global::ASP.privacypolicy_aspx.@__initialized == false)) {
                string[] dependencies = new string[3];
                dependencies[0] = "~/PrivacyPolicy.aspx";
                dependencies[1] = "~/MasterPage.Master";
                dependencies[2] = "~/TimeoutControl.ascx";
                global::ASP.privacypolicy_aspx.@__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                global::ASP.privacypolicy_aspx.@__initialized = true;
            }
            // Applied on every construction, outside the one-time block; ScriptTimeout is measured
            // in seconds.
            this.Server.ScriptTimeout = 30000000;
        }
        
        /// <summary>
        /// Casts the request profile to DefaultProfile; if another profile type is configured, this
        /// getter throws InvalidCastException.
        /// </summary>
        protected global::System.Web.Profile.DefaultProfile Profile {
            get {
                return ((global::System.Web.Profile.DefaultProfile)(this.Context.Profile));
            }
        }
        
        protected global::ASP.global_asax ApplicationInstance {
            get {
                return ((global::ASP.global_asax)(this.Context.ApplicationInstance));
            }
        }

        
        /// <summary>
        /// Opens the table cell that the label goes into; control3 closes it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control2() {
            global::System.Web.UI.LiteralControl __ctrl;
            __ctrl = new global::System.Web.UI.LiteralControl("\r\n    <table width=\"500px\">\r\n        <tr>\r\n            <td>\r\n                ");
            __ctrl.TemplateControl = this;
            object[] tempVar;
            tempVar = new object[5];
            tempVar[0] = __ctrl;
            tempVar[2] = 525;
            tempVar[3] = 77;
            tempVar[4] = true;
            this.__PageInspector_SetTraceData(tempVar);
            return __ctrl;
        }
        

/// <summary>
/// Type.GetType with throwOnError false yields null when the tracing assembly is absent, and
/// GetMethod yields null for an unknown name, so callers must check for null.
/// </summary>
static System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
    System.Type type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=12.5.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", false, false);
    if (type != null) {
        return type.GetMethod(helperName);
    }
    return null;
}



        /// <summary>
        /// Skips the call when no helper was found; Invoke is given a null target, so it expects a
        /// static helper.
        /// </summary>
        void __PageInspector_SetTraceData(params object[] parameters) {
            if (@__PageInspector_SetTraceDataMethod != null) {
                @__PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Also stores the label in the inherited lblPrivacyPolicy field, and applies the theme
        /// skin and style sheet before ID and Text are set.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControllblPrivacyPolicy() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblPrivacyPolicy = @__ctrl;
            @__ctrl.TemplateControl = this;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "lblPrivacyPolicy";
            @__ctrl.Text = "Privacy Policy Text";
            @__ctrl.EncodeHtml = false;
            object[] tempVar;
            tempVar = new object[5];
            tempVar[0] = @__ctrl;
            tempVar[2] = 602;
            tempVar[3] = 151;
            tempVar[4] = false;
            this.__PageInspector_SetTraceData(tempVar);
            return @__ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control3() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n            </td>\r\n        </tr>\r\n    </table>\r\n");
            @__ctrl.TemplateControl = this;
            object[] tempVar;
            tempVar = new object[5];
            tempVar[0] = @__ctrl;
            tempVar[2] = 753;
            tempVar[3] = 50;
            tempVar[4] = true;
            this.__PageInspector_SetTraceData(tempVar);
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the pieces in order to the container handed over by the template; that order is the
        /// render order, so moving the label would place it outside the cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlAboutContent(global::System.Web.UI.Control @__ctrl) {
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            global::System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control2();
            @__parser.AddParsedSubObject(@__ctrl1);
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl2;
            @__ctrl2 = this.@__BuildControllblPrivacyPolicy();
            @__parser.AddParsedSubObject(@__ctrl2);
            global::System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control3();
            @__parser.AddParsedSubObject(@__ctrl3);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlTree(global::ASP.privacypolicy_aspx @__ctrl) {
            // Set during tree building, ahead of PreInit, the last stage at which ASP.NET accepts
            // a master page change.
            @__ctrl.MasterPageFile = "~/MasterPage.Master";
            this.InitializeCulture();
            // The key must match a ContentPlaceHolder ID in the master page; the builder delegate
            // runs only when that template is instantiated.
            this.AddContentTemplate("mainContent", new global::System.Web.UI.CompiledTemplateBuilder(new global::System.Web.UI.BuildTemplateMethod(this.@__BuildControlAboutContent)));
            global::System.Web.UI.IParserAccessor @__parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(new global::System.Web.UI.LiteralControl("\r\n"));
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            // Base setup comes first; then the tree is built, the shared dependencies are
            // attached, and request validation is enabled so later reads of form, query string and
            // cookie values are checked.
            base.FrameworkInitialize();
            this.@__BuildControlTree(this);
            this.AddWrappedFileDependencies(global::ASP.privacypolicy_aspx.@__fileDependencies);
            this.Request.ValidateInput();
        }
        
        /// <summary>
        /// Returns a fixed constant rather than a computed hash; the refund policy page returns the
        /// same number.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override int GetTypeHashCode() {
            return -613373373;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override void ProcessRequest(global::System.Web.HttpContext context) {
            base.ProcessRequest(context);
        }
        

/// <summary>
/// Resolved once per type on first use, so the reflection lookup is not repeated for each request.
/// </summary>
static readonly System.Reflection.MethodInfo @__PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");

    }
}

#pragma warning restore 1591
