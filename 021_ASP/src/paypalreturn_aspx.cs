/*
 * Builds and renders a centered page titled by an empty head title, with a rounded panel that
 * holds a bold label and a button whose browser-side click closes the window. The constructor
 * fills static fields once per type (string resource and file dependency), and FrameworkInitialize
 * then calls __BuildControlTree, which nests builder methods: head, body text, and a form holding
 * the round panel, whose content in turn holds the label and button. Each builder creates a
 * control, sets its properties, attaches children through IParserAccessor in markup order, and
 * passes it to __PageInspector_SetTraceData. That trace hook is resolved once by reflection and
 * does nothing when the helper type cannot be loaded.
 */
namespace ASP {
    using System;
    using System.Web;
    using System.Web.Caching;
    using System.Web.Profile;
    using System.Web.SessionState;
    using System.Web.Security;
    using System.Web.UI;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using System.Web.UI.HtmlControls;


    /// <summary>
    /// Page class for ~/PayPalReturn.aspx; IRequiresSessionState gives it read/write session
    /// access. The members assigned below (form1, ASPxRoundPanel1, ASPxLabel1,
    /// ASPxButtonCloseWindow) and the ASPxButtonCloseWindow_Click handler are not declared in this
    /// class, so they are inherited from CalleRio.PayPalReturn.
    /// </summary>
    [System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public class paypalreturn_aspx : CalleRio.PayPalReturn, System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler {
        
        /// <summary>
        /// Guards the one-time static setup in the constructor; it is set to true only after both
        /// static resources below have been stored.
        /// </summary>
        private static bool @__initialized;
        
        /// <summary>
        /// Page string resource read once and shared by every instance; FrameworkInitialize hands
        /// it to SetStringResourcePointer with offset 0.
        /// </summary>
        private static object @__stringResource;

        /// <summary>
        /// Wrapped dependency on the .aspx file, built once and attached to each instance in
        /// FrameworkInitialize.
        /// </summary>
        private static object @__fileDependencies;
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public paypalreturn_aspx() {
            string[] dependencies;
            // The virtual path is set first because the dependency list below names the same path.
            this.AppRelativeVirtualPath = "~/PayPalReturn.aspx";
            // Only the first instance pays for reading the resource and wrapping dependencies;
            // later instances reuse the statics.
            if ((paypalreturn_aspx.@__initialized == false)) {
                paypalreturn_aspx.@__stringResource = this.ReadStringResource();
                dependencies = new string[1];
                dependencies[0] = "~/PayPalReturn.aspx";
                paypalreturn_aspx.@__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                paypalreturn_aspx.@__initialized = true;
            }
            // ScriptTimeout is in seconds, so 30000000 gives about 347 days (30000000 / 86400 ≈
            // 347.2) before a request on this page is timed out.
            this.Server.ScriptTimeout = 30000000;
        }

        /// <summary>
        /// Casts Context.Profile, so this throws InvalidCastException if the configured profile is
        /// not a DefaultProfile.
        /// </summary>
        protected System.Web.Profile.DefaultProfile Profile {
            get {
                return ((System.Web.Profile.DefaultProfile)(this.Context.Profile));
            }
        }
        
        /// <summary>
        /// Casts the running application object to global_asax; it throws if the application is of
        /// another type.
        /// </summary>
        protected global_asax ApplicationInstance {
            get {
                return ((global_asax)(this.Context.ApplicationInstance));
            }
        }
        
        /// <summary>
        /// Each builder ends with the same trace call: slot 0 holds the control, slot 1 stays null,
        /// slots 2 and 3 carry fixed numbers passed through unchanged, and slot 4 is true for every
        /// LiteralControl builder and false for all the others.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control2() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"

<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">

<html xmlns=""http://www.w3.org/1999/xhtml"" >
");
        // The array must hold exactly five elements because it is passed as the full argument list
        // to the reflected SetTraceData method.
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 646;
        parameters[3] = 175;
        parameters[4] = true;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }
        /// <summary>
        /// Type.GetType is called with throwOnError and ignoreCase both false, so a missing tracing
        /// assembly yields null instead of an exception. The caller then stores a null MethodInfo,
        /// which turns every trace call into a no-op.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
            System.Type helperType = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=12.5.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", false, false);
            if (helperType != null) {
                return helperType.GetMethod(helperName);
            }
            return null;
        }
        /// <summary>
        /// Invokes the static helper with a null target; when the helper was not found the control
        /// is simply returned without tracing.
        /// </summary>
        private void __PageInspector_SetTraceData(object[] parameters) {
            if (__PageInspector_SetTraceDataMethod != null) {
                __PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }
        /// <summary>
        /// The title is created with no text, so the head renders an empty title unless it is set
        /// elsewhere during the request.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlTitle @__BuildControl__control4() {
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlTitle();
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 848;
        parameters[3] = 15;
        parameters[4] = false;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control5() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
    <style type=""text/css"">
        .style1
        {
            width: 300px;
         
        }
        
    </style>
");
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 863;
        parameters[3] = 132;
        parameters[4] = true;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }
        
        /// <summary>
        /// The title is added before the style block, and this order is the order in which the head
        /// renders its children.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlHead @__BuildControl__control3() {
            System.Web.UI.HtmlControls.HtmlHead @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlHead("head");
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control4();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            System.Web.UI.LiteralControl @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control5();
            @__parser.AddParsedSubObject(@__ctrl2);
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 821;
        parameters[3] = 181;
        parameters[4] = false;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control6() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
<body>
    ");
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 1002;
        parameters[3] = 14;
        parameters[4] = true;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control7() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
         <div align=""center"">
             <br />
             <br />
         ");
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 1048;
        parameters[3] = 84;
        parameters[4] = true;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }

        /// <summary>
        /// Applied to the round panel's HeaderStyle so its header text is bold and centered both
        /// horizontally and vertically.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control8(DevExpress.Web.ASPxRoundPanel.HeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
            @__ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center;
            @__ctrl.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Middle;
        }

        /// <summary>
        /// Opens the style1 table and its first cell; the label is added right after this text, and
        /// the table is closed two literals later.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control11() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
    <table class=""style1"">
        <tr>
            <td align=""center"">
                ");
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 1409;
        parameters[3] = 93;
        parameters[4] = true;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }
        
        /// <summary>
        /// ApplyStyleSheetSkin and ApplyStyleSheetThemeInternal run before ID, Text and Font are
        /// set, so these explicit values override any skin values for the same properties. The text
        /// is fixed to "ASPxLabel" here; any other text must be assigned later in the page
        /// lifecycle.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabel1() {
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabel1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxLabel1";
            @__ctrl.Text = "ASPxLabel";
            @__ctrl.Font.Bold = true;
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 1502;
        parameters[3] = 114;
        parameters[4] = false;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the label cell, adds an empty spacer row, and opens the centered cell that will
        /// hold the close button.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control12() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
            </td>
        </tr>
        <tr>
            <td>
            </td>
        </tr>
        <tr>
            <td align=""center"">
                ");
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 1616;
        parameters[3] = 165;
        parameters[4] = true;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }

        /// <summary>
        /// Sets the browser-side click handler to a script that calls window.close().
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control13(DevExpress.Web.ASPxEditors.ButtonClientSideEvents @__ctrl) {
            @__ctrl.Click = "function(s, e) {\r\n\twindow.close();\r\n}";
        }

        /// <summary>
        /// With AutoPostBack and UseSubmitBehavior both false, a click runs the browser-side close
        /// script instead of submitting the form as a plain submit button would. ClientInstanceName
        /// "btnCloseWindow" is the name client script can use to reach the button.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxButton @__BuildControlASPxButtonCloseWindow() {
            DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxButton();
            this.ASPxButtonCloseWindow = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxButtonCloseWindow";
            @__ctrl.ClientInstanceName = "btnCloseWindow";
            @__ctrl.Text = "Click to close this window.";
            @__ctrl.AutoPostBack = false;
            @__ctrl.UseSubmitBehavior = false;
            this.@__BuildControl__control13(@__ctrl.ClientSideEvents);
            // Removing the handler before adding it keeps exactly one subscription, even if this
            // builder runs more than once on the same instance.
            @__ctrl.Click -= new System.EventHandler(this.ASPxButtonCloseWindow_Click);
            @__ctrl.Click += new System.EventHandler(this.ASPxButtonCloseWindow_Click);
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 1781;
        parameters[3] = 381;
        parameters[4] = false;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the button cell, its row, and the table opened by the builder for control11.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control14() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
            </td>
        </tr>
    </table>
                 ");
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 2162;
        parameters[3] = 67;
        parameters[4] = true;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }

        /// <summary>
        /// Builds the panel body from five children in markup order: table start, label, spacer
        /// rows, button, table end. Unlike the other DevExpress controls, it only gets
        /// ApplyStyleSheetSkin and not the theme step.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPanel.PanelContent @__BuildControl__control10() {
            DevExpress.Web.ASPxPanel.PanelContent @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxPanel.PanelContent();
            @__ctrl.ApplyStyleSheetSkin(this);
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control11();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl2;
            @__ctrl2 = this.@__BuildControlASPxLabel1();
            @__parser.AddParsedSubObject(@__ctrl2);
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control12();
            @__parser.AddParsedSubObject(@__ctrl3);
            DevExpress.Web.ASPxEditors.ASPxButton @__ctrl4;
            @__ctrl4 = this.@__BuildControlASPxButtonCloseWindow();
            @__parser.AddParsedSubObject(@__ctrl4);
            System.Web.UI.LiteralControl @__ctrl5;
            @__ctrl5 = this.@__BuildControl__control14();
            @__parser.AddParsedSubObject(@__ctrl5);
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 1376;
        parameters[3] = 872;
        parameters[4] = false;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the single PanelContent to the round panel's PanelCollection, which is how the
        /// label and button end up inside the panel.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control9(DevExpress.Web.ASPxPanel.PanelCollection @__ctrl) {
            DevExpress.Web.ASPxPanel.PanelContent @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control10();
            ((System.Web.UI.ControlCollection)(@__ctrl)).Add(@__ctrl1);
        }
        
        /// <summary>
        /// The round panel gets a 200-pixel width and centered alignment, and its header style and
        /// content are then filled in by the builders for control8 and control9.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel @__BuildControlASPxRoundPanel1() {
            DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel();
            this.ASPxRoundPanel1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxRoundPanel1";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(200D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center;
            this.@__BuildControl__control8(@__ctrl.HeaderStyle);
            this.@__BuildControl__control9(@__ctrl.PanelCollection);
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 1132;
        parameters[3] = 1173;
        parameters[4] = false;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }
        
        /// <summary>
        /// Of the two closing div tags, the second closes the centered div opened in the builder
        /// for control7 before the round panel.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control15() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
    <div id=""main"" align=""center"">

        <br />
    
    </div>
    </div>
    ");
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 2305;
        parameters[3] = 90;
        parameters[4] = true;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }
        
        /// <summary>
        /// Assigns form1 before adding children, so the inherited field holds the form even while
        /// its children are being built. Children go in this order: opening div text, round panel,
        /// closing text.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlForm @__BuildControlform1() {
            System.Web.UI.HtmlControls.HtmlForm @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlForm();
            this.form1 = @__ctrl;
            @__ctrl.ID = "form1";
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control7();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel @__ctrl2;
            @__ctrl2 = this.@__BuildControlASPxRoundPanel1();
            @__parser.AddParsedSubObject(@__ctrl2);
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control15();
            @__parser.AddParsedSubObject(@__ctrl3);
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 1016;
        parameters[3] = 1386;
        parameters[4] = false;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control16() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl(@"
</body>
</html>
");
        object[] parameters = new object[5];
        parameters[0] = @__ctrl;
        parameters[2] = 2402;
        parameters[3] = 20;
        parameters[4] = true;
        __PageInspector_SetTraceData(parameters);

            return @__ctrl;
        }

        /// <summary>
        /// InitializeCulture runs first so culture settings are in place before any control is
        /// created. The top-level sequence of doctype/html text, head, body opening, form, and
        /// closing tags must stay in this order because it is the render order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlTree(paypalreturn_aspx @__ctrl) {
            this.InitializeCulture();
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control2();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            System.Web.UI.HtmlControls.HtmlHead @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control3();
            @__parser.AddParsedSubObject(@__ctrl2);
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control6();
            @__parser.AddParsedSubObject(@__ctrl3);
            System.Web.UI.HtmlControls.HtmlForm @__ctrl4;
            @__ctrl4 = this.@__BuildControlform1();
            @__parser.AddParsedSubObject(@__ctrl4);
            System.Web.UI.LiteralControl @__ctrl5;
            @__ctrl5 = this.@__BuildControl__control16();
            @__parser.AddParsedSubObject(@__ctrl5);
        }

        /// <summary>
        /// The string resource pointer is set before the tree is built, dependencies are attached
        /// after it, and ValidateInput last turns on request validation for the form, query string
        /// and cookie values read from then on.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            base.FrameworkInitialize();
            this.SetStringResourcePointer(paypalreturn_aspx.@__stringResource, 0);
            this.@__BuildControlTree(this);
            this.AddWrappedFileDependencies(paypalreturn_aspx.@__fileDependencies);
            this.Request.ValidateInput();
        }
        
        /// <summary>
        /// Returns a fixed value that stands for this page type; it does not depend on instance
        /// state.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override int GetTypeHashCode() {
            return -772783765;
        }
        
        /// <summary>
        /// Hands the request straight to the base Page pipeline, which calls FrameworkInitialize
        /// and then the page lifecycle.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override void ProcessRequest(System.Web.HttpContext context) {
            base.ProcessRequest(context);
        }
        /// <summary>
        /// A static field initializer, so the reflection lookup runs once per type and its result,
        /// possibly null, is shared by all instances.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");
    }
}
