/*
 * Renders a password-change form inside a master page, on top of the CalleRio.MyPassword base
 * class. The "head" placeholder gets a script and style block. The "mainContent" placeholder gets
 * a callback panel holding three masked text boxes, a popup and an update button.
 * FrameworkInitialize starts the build through __BuildControlTree, and the registered content
 * templates then call the __BuildControl* methods in document order; each method returns one
 * control or literal, which its caller appends as the next child. In the browser, the button
 * validates the "pword" group and only then calls PerformCallback on the panel named cbPanel,
 * whose server Callback event goes to ASPxCallbackPanel1_Callback. When an optional tracing helper
 * type can be loaded, the build methods that contain a trace block also report the objects they
 * create to it.
 */
namespace ASP {
    using System;
    using System.Data.SqlClient;
    using System.Data.OleDb;
    using System.Web;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.WebControls;
    
    
    /// <summary>
    /// Page handler for ~/MyPassword.aspx. It inherits the control fields it fills
    /// (ASPxLabelOldPassword, ASPxCallbackPanel1 and the rest) and the callback handler from
    /// CalleRio.MyPassword, which lets base-class code reach every control built here. Implementing
    /// IRequiresSessionState makes ASP.NET load read-write session state before the request runs.
    /// </summary>
    [System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public class mypassword_aspx : CalleRio.MyPassword, System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler {
        
        /// <summary>
        /// Static, so it is shared by every instance in the application domain. It becomes true
        /// once the first constructor has stored __fileDependencies, and later instances then skip
        /// rebuilding the list.
        /// </summary>
        private static bool __initialized;
        
        /// <summary>
        /// Wrapped list of the files the page depends on, built once by the constructor.
        /// FrameworkInitialize hands it to AddWrappedFileDependencies on every request, so the
        /// framework tracks changes to all three files for this page.
        /// </summary>
        private static object __fileDependencies;
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public mypassword_aspx() {
            // Set first in the constructor, so that app-relative paths used later, such as the
            // relative MasterPageFile and the "~/App_Themes/..." URLs, resolve against this page's
            // location.
            base.AppRelativeVirtualPath = "~/MyPassword.aspx";
            // Only the first construction builds the dependency list; every later instance reuses
            // the stored static value.
            if ((ASP.mypassword_aspx.__initialized == false)) {
                // Three app-relative paths: the page itself, the master page that
                // __BuildControlTree assigns, and a user control file.
                string[] dependencies = new string[3];
                dependencies[0] = "~/MyPassword.aspx";
                dependencies[1] = "~/MasterPage.Master";
                dependencies[2] = "~/TimeoutControl.ascx";
                ASP.mypassword_aspx.__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                ASP.mypassword_aspx.__initialized = true;
            }
            // This sits outside the initialization check, so it runs on every construction and
            // affects the server object of the current request.
            this.Server.ScriptTimeout = 30000000;
        }
        
        /// <summary>
        /// Typed view of the request's profile. The explicit cast throws InvalidCastException if
        /// the configured profile object is not a DefaultProfile.
        /// </summary>
        protected System.Web.Profile.DefaultProfile Profile {
            get {
                return ((System.Web.Profile.DefaultProfile)(this.Context.Profile));
            }
        }
        
        /// <summary>
        /// Gives page code typed access to the global_asax application object that serves this
        /// request. The cast throws if the context holds a different application type.
        /// </summary>
        protected global_asax ApplicationInstance {
            get {
                return ((global_asax)(this.Context.ApplicationInstance));
            }
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control2() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
<script language=""javascript"" type=""text/javascript"">  

</script>
    <style type=""text/css"">
        .style1
        {
            width: 100%;
            height: 161px;
        }
        .style2
        {
            width: 316px;
        }
    </style>

 ");
            @__ctrl.TemplateControl = this;
            object[] @__newPageInspectorParameters;
            // This trace block recurs in most build methods. It runs only when the helper method
            // was found. It passes five arguments: the new object, a null, two integers and a
            // flag. The invoke target is null, so the helper is called as a static method. When
            // the helper is absent, the control is returned unchanged.
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 1119;
                    @__newPageInspectorParameters[3] = 277;
                    @__newPageInspectorParameters[4] = true;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        /// <summary>
        /// Resolves an assembly-qualified type name with throwOnError and ignoreCase both false, so
        /// a missing assembly yields a null type instead of an exception. In that case this method
        /// returns null, and every caller treats null as "tracing off". When the type exists but
        /// has no public method with that name, GetMethod also returns null.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
            System.Type type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.Vi" +
                    "sualStudio.Web.PageInspector.Tracing, Version=12.5.0.0, Culture=neutral, PublicK" +
                    "eyToken=b03f5f7f11d50a3a", false, false);
            if ((type != null)) {
                return type.GetMethod(helperName);
            }
            else {
                return null;
            }
        }

        /// <summary>
        /// Looked up once, when the class is first used. Every trace block checks it for null, so
        /// the page builds the same control tree whether or not the helper assembly is installed.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = ASP.mypassword_aspx.__PageInspector_LoadHelper("SetTraceData");

        /// <summary>
        /// Calls the helper with a caller-prepared argument array when it was found, and does
        /// nothing otherwise.
        /// </summary>
        private void __PageInspector_SetTraceData(object[] parameters) {
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControlContent1(System.Web.UI.Control @__ctrl) {
            System.Web.UI.LiteralControl @__ctrl__0;
            @__ctrl__0 = this.__BuildControl__control2();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl__0);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control3() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"

    ");
            @__ctrl.TemplateControl = this;
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 1491;
                    @__newPageInspectorParameters[3] = 8;
                    @__newPageInspectorParameters[4] = true;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control5() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
    <table class=""style1"">
        <tr>
            <td class=""style2"" style=""font-weight: bold"">
                &nbsp;</td>
            <td>
                &nbsp;</td>
        </tr>
        <tr>
            <td class=""style2"" style=""font-weight: bold"">
                ");
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 1971;
                    @__newPageInspectorParameters[3] = 283;
                    @__newPageInspectorParameters[4] = true;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel __BuildControlASPxLabelOldPassword() {
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabelOldPassword = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxLabelOldPassword";
            @__ctrl.Text = "Please enter your current password:";
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 2254;
                    @__newPageInspectorParameters[3] = 155;
                    @__newPageInspectorParameters[4] = false;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control6() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
            </td>
            <td>
                ");
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 2409;
                    @__newPageInspectorParameters[3] = 55;
                    @__newPageInspectorParameters[4] = true;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control8(DevExpress.Web.ASPxEditors.RequiredFieldValidationPattern @__ctrl) {
            @__ctrl.ErrorText = "Current password is required.";
            @__ctrl.IsRequired = true;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control7(DevExpress.Web.ASPxEditors.ValidationSettings @__ctrl) {
            @__ctrl.ValidationGroup = "pword";
            @__ctrl.ErrorDisplayMode = DevExpress.Web.ASPxEditors.ErrorDisplayMode.ImageWithTooltip;
            this.__BuildControl__control8(@__ctrl.RequiredField);
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxTextBox __BuildControlASPxTextBoxCurrentPassword() {
            DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxTextBox();
            this.ASPxTextBoxCurrentPassword = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxTextBoxCurrentPassword";
            @__ctrl.Password = true;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.ToolTip = "Enter your old password please.";
            this.__BuildControl__control7(@__ctrl.ValidationSettings);
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 2464;
                    @__newPageInspectorParameters[3] = 442;
                    @__newPageInspectorParameters[4] = false;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control9() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
            </td>
        </tr>
        <tr>
            <td class=""style2"" style=""font-weight: bold"">
                ");
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 2906;
                    @__newPageInspectorParameters[3] = 125;
                    @__newPageInspectorParameters[4] = true;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel __BuildControlASPxLabelNewPassword() {
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabelNewPassword = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxLabelNewPassword";
            @__ctrl.Text = "Please enter your new password:";
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 3031;
                    @__newPageInspectorParameters[3] = 151;
                    @__newPageInspectorParameters[4] = false;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control10() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
            </td>
            <td>
                ");
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 3182;
                    @__newPageInspectorParameters[3] = 55;
                    @__newPageInspectorParameters[4] = true;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control12(DevExpress.Web.ASPxEditors.RequiredFieldValidationPattern @__ctrl) {
            @__ctrl.ErrorText = "Enter your new password please.";
            @__ctrl.IsRequired = true;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control11(DevExpress.Web.ASPxEditors.ValidationSettings @__ctrl) {
            @__ctrl.ValidationGroup = "pword";
            @__ctrl.ErrorDisplayMode = DevExpress.Web.ASPxEditors.ErrorDisplayMode.ImageWithTooltip;
            this.__BuildControl__control12(@__ctrl.RequiredField);
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxTextBox __BuildControlASPxTextBoxNewPassword() {
            DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxTextBox();
            this.ASPxTextBoxNewPassword = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxTextBoxNewPassword";
            @__ctrl.Password = true;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.ToolTip = "Enter your new password please.";
            @__ctrl.ClientInstanceName = "tbPassword1";
            this.__BuildControl__control11(@__ctrl.ValidationSettings);
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 3237;
                    @__newPageInspectorParameters[3] = 473;
                    @__newPageInspectorParameters[4] = false;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control13() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
            </td>
        </tr>
        <tr>
            <td class=""style2"" style=""font-weight: bold"">
                ");
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 3710;
                    @__newPageInspectorParameters[3] = 125;
                    @__newPageInspectorParameters[4] = true;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel __BuildControlASPxLabelNewPasswordAgain() {
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabelNewPasswordAgain = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxLabelNewPasswordAgain";
            @__ctrl.Text = "Please enter your new password again:";
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 3835;
                    @__newPageInspectorParameters[3] = 162;
                    @__newPageInspectorParameters[4] = false;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control14() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
            </td>
            <td>
                ");
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 3997;
                    @__newPageInspectorParameters[3] = 55;
                    @__newPageInspectorParameters[4] = true;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control16(DevExpress.Web.ASPxEditors.RequiredFieldValidationPattern @__ctrl) {
            @__ctrl.ErrorText = "Enter your new password again please.";
            @__ctrl.IsRequired = true;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control15(DevExpress.Web.ASPxEditors.ValidationSettings @__ctrl) {
            @__ctrl.ValidationGroup = "pword";
            @__ctrl.SetFocusOnError = true;
            @__ctrl.ErrorDisplayMode = DevExpress.Web.ASPxEditors.ErrorDisplayMode.ImageWithTooltip;
            @__ctrl.CausesValidation = true;
            @__ctrl.EnableCustomValidation = true;
            @__ctrl.ErrorText = "Password is not the same.";
            this.__BuildControl__control16(@__ctrl.RequiredField);
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control17(DevExpress.Web.ASPxEditors.TextBoxClientSideEvents @__ctrl) {
            @__ctrl.Validation = @"function(s, e) {
                                                  e.isValid = (tbPassword1.GetText()==tbPassword2.GetText());
                                                  }";
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxTextBox __BuildControlASPxTextBoxNewPasswordAgain() {
            DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxTextBox();
            this.ASPxTextBoxNewPasswordAgain = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxTextBoxNewPasswordAgain";
            @__ctrl.Password = true;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.ToolTip = "Enter your new password again please.";
            @__ctrl.ClientInstanceName = "tbPassword2";
            this.__BuildControl__control15(@__ctrl.ValidationSettings);
            this.__BuildControl__control17(@__ctrl.ClientSideEvents);
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 4052;
                    @__newPageInspectorParameters[3] = 910;
                    @__newPageInspectorParameters[4] = false;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control18() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
            </td>
        </tr>
        <tr>
            <td class=""style2"" style=""font-weight: bold"">
                &nbsp;</td>
            <td>
                &nbsp;</td>
        </tr>
        <tr>
            <td class=""style2"" style=""font-weight: bold"">
                ");
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 4962;
                    @__newPageInspectorParameters[3] = 289;
                    @__newPageInspectorParameters[4] = true;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control19(DevExpress.Web.ASPxClasses.ImageProperties @__ctrl) {
            @__ctrl.Height = new System.Web.UI.WebControls.Unit(12D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Url = "~/App_Themes/BlackGlass/Web/pcSizeGrip.gif";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(12D, System.Web.UI.WebControls.UnitType.Pixel);
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control20(DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle @__ctrl) {
            @__ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left;
            @__ctrl.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Top;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control22(DevExpress.Web.ASPxClasses.Paddings @__ctrl) {
            @__ctrl.PaddingBottom = new System.Web.UI.WebControls.Unit(6D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.PaddingLeft = new System.Web.UI.WebControls.Unit(15D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.PaddingRight = new System.Web.UI.WebControls.Unit(6D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.PaddingTop = new System.Web.UI.WebControls.Unit(3D, System.Web.UI.WebControls.UnitType.Pixel);
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control21(DevExpress.Web.ASPxPopupControl.PopupWindowStyle @__ctrl) {
            this.__BuildControl__control22(@__ctrl.Paddings);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control25() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
                        ");
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 5890;
                    @__newPageInspectorParameters[3] = 26;
                    @__newPageInspectorParameters[4] = true;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPopupControl.PopupControlContentControl __BuildControl__control24() {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxPopupControl.PopupControlContentControl();
            @__ctrl.ApplyStyleSheetSkin(this);
            System.Web.UI.LiteralControl @__ctrl__0;
            @__ctrl__0 = this.__BuildControl__control25();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl__0);
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 5842;
                    @__newPageInspectorParameters[3] = 108;
                    @__newPageInspectorParameters[4] = false;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control23(DevExpress.Web.ASPxClasses.ContentControlCollection @__ctrl) {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl__0;
            @__ctrl__0 = this.__BuildControl__control24();
            @__ctrl.Add(@__ctrl__0);
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPopupControl.ASPxPopupControl __BuildControlASPxPopupControl1() {
            DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxPopupControl.ASPxPopupControl();
            this.ASPxPopupControl1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxPopupControl1";
            this.__BuildControl__control19(@__ctrl.SizeGripImage);
            this.__BuildControl__control20(@__ctrl.ContentStyle);
            this.__BuildControl__control21(@__ctrl.HeaderStyle);
            this.__BuildControl__control23(@__ctrl.ContentCollection);
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 5251;
                    @__newPageInspectorParameters[3] = 783;
                    @__newPageInspectorParameters[4] = false;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control26() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
            </td>
            <td>
                ");
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 6034;
                    @__newPageInspectorParameters[3] = 55;
                    @__newPageInspectorParameters[4] = true;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control27(DevExpress.Web.ASPxEditors.ButtonClientSideEvents @__ctrl) {
            @__ctrl.Click = @"function(s, e) {
	          if(ASPxClientEdit.ValidateGroup('pword')) 
              cbPanel.PerformCallback(0);
}";
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxButton __BuildControlASPxButton1() {
            DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxButton();
            this.ASPxButton1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxButton1";
            @__ctrl.AutoPostBack = false;
            @__ctrl.CausesValidation = false;
            @__ctrl.ClientInstanceName = "btnUpdatePassword";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Update Password";
            @__ctrl.UseSubmitBehavior = false;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(184D, System.Web.UI.WebControls.UnitType.Pixel);
            this.__BuildControl__control27(@__ctrl.ClientSideEvents);
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 6089;
                    @__newPageInspectorParameters[3] = 482;
                    @__newPageInspectorParameters[4] = false;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control28() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
            </td>
        </tr>
    </table>
            ");
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 6571;
                    @__newPageInspectorParameters[3] = 62;
                    @__newPageInspectorParameters[4] = true;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPanel.PanelContent __BuildControlPanelContent1() {
            DevExpress.Web.ASPxPanel.PanelContent @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxPanel.PanelContent();
            this.PanelContent1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PanelContent1";
            System.Web.UI.LiteralControl @__ctrl__0;
            @__ctrl__0 = this.__BuildControl__control5();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl__0);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl__1;
            @__ctrl__1 = this.__BuildControlASPxLabelOldPassword();
            @__parser.AddParsedSubObject(@__ctrl__1);
            System.Web.UI.LiteralControl @__ctrl__2;
            @__ctrl__2 = this.__BuildControl__control6();
            @__parser.AddParsedSubObject(@__ctrl__2);
            DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl__3;
            @__ctrl__3 = this.__BuildControlASPxTextBoxCurrentPassword();
            @__parser.AddParsedSubObject(@__ctrl__3);
            System.Web.UI.LiteralControl @__ctrl__4;
            @__ctrl__4 = this.__BuildControl__control9();
            @__parser.AddParsedSubObject(@__ctrl__4);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl__5;
            @__ctrl__5 = this.__BuildControlASPxLabelNewPassword();
            @__parser.AddParsedSubObject(@__ctrl__5);
            System.Web.UI.LiteralControl @__ctrl__6;
            @__ctrl__6 = this.__BuildControl__control10();
            @__parser.AddParsedSubObject(@__ctrl__6);
            DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl__7;
            @__ctrl__7 = this.__BuildControlASPxTextBoxNewPassword();
            @__parser.AddParsedSubObject(@__ctrl__7);
            System.Web.UI.LiteralControl @__ctrl__8;
            @__ctrl__8 = this.__BuildControl__control13();
            @__parser.AddParsedSubObject(@__ctrl__8);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl__9;
            @__ctrl__9 = this.__BuildControlASPxLabelNewPasswordAgain();
            @__parser.AddParsedSubObject(@__ctrl__9);
            System.Web.UI.LiteralControl @__ctrl__10;
            @__ctrl__10 = this.__BuildControl__control14();
            @__parser.AddParsedSubObject(@__ctrl__10);
            DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl__11;
            @__ctrl__11 = this.__BuildControlASPxTextBoxNewPasswordAgain();
            @__parser.AddParsedSubObject(@__ctrl__11);
            System.Web.UI.LiteralControl @__ctrl__12;
            @__ctrl__12 = this.__BuildControl__control18();
            @__parser.AddParsedSubObject(@__ctrl__12);
            DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl__13;
            @__ctrl__13 = this.__BuildControlASPxPopupControl1();
            @__parser.AddParsedSubObject(@__ctrl__13);
            System.Web.UI.LiteralControl @__ctrl__14;
            @__ctrl__14 = this.__BuildControl__control26();
            @__parser.AddParsedSubObject(@__ctrl__14);
            DevExpress.Web.ASPxEditors.ASPxButton @__ctrl__15;
            @__ctrl__15 = this.__BuildControlASPxButton1();
            @__parser.AddParsedSubObject(@__ctrl__15);
            System.Web.UI.LiteralControl @__ctrl__16;
            @__ctrl__16 = this.__BuildControl__control28();
            @__parser.AddParsedSubObject(@__ctrl__16);
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 1919;
                    @__newPageInspectorParameters[3] = 4733;
                    @__newPageInspectorParameters[4] = false;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control4(DevExpress.Web.ASPxPanel.PanelCollection @__ctrl) {
            DevExpress.Web.ASPxPanel.PanelContent @__ctrl__0;
            @__ctrl__0 = this.__BuildControlPanelContent1();
            @__ctrl.Add(@__ctrl__0);
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control29(DevExpress.Web.ASPxClasses.LoadingPanelStyle @__ctrl) {
            @__ctrl.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(204)))), ((int)(((byte)(255)))), ((int)(((byte)(51)))));
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel __BuildControlASPxCallbackPanel1() {
            DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel();
            this.ASPxCallbackPanel1 = @__ctrl;
            @__ctrl.TemplateControl = this;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxCallbackPanel1";
            // Client name that the button's Click script calls PerformCallback on. Changing it
            // requires changing that script too.
            @__ctrl.ClientInstanceName = "cbPanel";
            @__ctrl.Height = new System.Web.UI.WebControls.Unit(292D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(588D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css";
            @__ctrl.CssPostfix = "BlackGlass";
            @__ctrl.ImageFolder = "~/App_Themes/BlackGlass/{0}/";
            // With this false, the form stays visible during a callback while the loading panel
            // shows its "Updating…" text.
            @__ctrl.HideContentOnCallback = false;
            @__ctrl.LoadingPanelText = "Updating&hellip;";
            this.__BuildControl__control4(@__ctrl.PanelCollection);
            this.__BuildControl__control29(@__ctrl.LoadingPanelStyle);
            // Detaching before attaching leaves exactly one subscription, so each callback from
            // the button runs the inherited ASPxCallbackPanel1_Callback once.
            @__ctrl.Callback -= new DevExpress.Web.ASPxClasses.CallbackEventHandlerBase(this.ASPxCallbackPanel1_Callback);
            @__ctrl.Callback += new DevExpress.Web.ASPxClasses.CallbackEventHandlerBase(this.ASPxCallbackPanel1_Callback);
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 1499;
                    @__newPageInspectorParameters[3] = 5283;
                    @__newPageInspectorParameters[4] = false;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control30() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
&nbsp;
&nbsp;
&nbsp;


");
            @__ctrl.TemplateControl = this;
            object[] @__newPageInspectorParameters;
            if ((ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                @__newPageInspectorParameters = new object[5];
                    @__newPageInspectorParameters[0] = ((object)(@__ctrl));
                    @__newPageInspectorParameters[1] = null;
                    @__newPageInspectorParameters[2] = 6782;
                    @__newPageInspectorParameters[3] = 30;
                    @__newPageInspectorParameters[4] = true;
                ASP.mypassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, @__newPageInspectorParameters);
            }
            return @__ctrl;
        }

        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControlContent2(System.Web.UI.Control @__ctrl) {
            System.Web.UI.LiteralControl @__ctrl__0;
            @__ctrl__0 = this.__BuildControl__control3();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl__0);
            DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel @__ctrl__1;
            @__ctrl__1 = this.__BuildControlASPxCallbackPanel1();
            @__parser.AddParsedSubObject(@__ctrl__1);
            System.Web.UI.LiteralControl @__ctrl__2;
            @__ctrl__2 = this.__BuildControl__control30();
            @__parser.AddParsedSubObject(@__ctrl__2);
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControlTree(mypassword_aspx @__ctrl) {
            @__ctrl.MasterPageFile = "MasterPage.Master";
            this.InitializeCulture();
            this.AddContentTemplate("head", new System.Web.UI.CompiledTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.__BuildControlContent1)));
            this.AddContentTemplate("mainContent", new System.Web.UI.CompiledTemplateBuilder(new System.Web.UI.BuildTemplateMethod(this.__BuildControlContent2)));
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl(@"

"));
            @__parser.AddParsedSubObject(new System.Web.UI.LiteralControl(@"
"));
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            base.FrameworkInitialize();
            this.__BuildControlTree(this);
            this.AddWrappedFileDependencies(ASP.mypassword_aspx.__fileDependencies);
            this.Request.ValidateInput();
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override int GetTypeHashCode() {
            return -832526410;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override void ProcessRequest(System.Web.HttpContext context) {
            base.ProcessRequest(context);
        }
    }
}
