/*
 * Builds this page's control tree: a head holding a title, a stylesheet link and a script and
 * style block, then a body whose form holds a bold label and a Close Window button wired to
 * btnCloseWindow_Click. The constructor fills three static fields while the __initialized flag is
 * false, and FrameworkInitialize later uses them when it builds the tree. Each builder creates one
 * control, sets its properties, reports it to SetTraceData and returns it; parents then add
 * children through IParserAccessor in a fixed order, which is the order the markup renders. The
 * trace helper is looked up once, by reflection, into a static field, and when it is not found
 * every trace call does nothing.
 */
using System;

#pragma warning disable 1591

namespace ASP {
    
    #line 1 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
    
    #line 35 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
    
    /// <summary>
    /// Page class that inherits from CalleRio.UsePayPal; because it implements
    /// IRequiresSessionState, ASP.NET gives each request read-write session state before the page
    /// runs.
    /// </summary>
    [System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public class usepaypal_aspx : CalleRio.UsePayPal, System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler {
        
        /// <summary>
        /// Shared by all instances; false until a constructor has filled __stringResource and
        /// __fileDependencies, and it is never reset.
        /// </summary>
        private static bool @__initialized;
        
        /// <summary>
        /// Holds what ReadStringResource returned; FrameworkInitialize passes it to
        /// SetStringResourcePointer at offset 0.
        /// </summary>
        private static object @__stringResource;
        
        /// <summary>
        /// Wrapped dependency list for this page's own .aspx path; FrameworkInitialize attaches it
        /// to each instance.
        /// </summary>
        private static object @__fileDependencies;
        
        #line default
        /// <summary>
        /// Sets the app-relative path on every instance but fills the static fields only while the
        /// flag is false. It also sets the request's script timeout.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public usepaypal_aspx() {
            this.AppRelativeVirtualPath = "~/UsePayPal.aspx";
            // The flag is set last, so until it is set each new instance reads the resource and
            // builds the dependency list again.
            if ((global::ASP.usepaypal_aspx.@__initialized == false)) {
                global::ASP.usepaypal_aspx.@__stringResource = this.ReadStringResource();
                string[] dependencies;
                dependencies = new string[1];
                dependencies[0] = "~/UsePayPal.aspx";
                global::ASP.usepaypal_aspx.@__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                global::ASP.usepaypal_aspx.@__initialized = true;
            }
            // ASP.NET measures ScriptTimeout in seconds, so 30000000 allows about 347 days. The
            // value is set on the server object from each constructor, not once per type.
            this.Server.ScriptTimeout = 30000000;
        }
        
        /// <summary>
        /// Casts the context's profile to DefaultProfile; a profile of any other type makes this
        /// getter throw InvalidCastException.
        /// </summary>
        protected System.Web.Profile.DefaultProfile Profile {
            get {
                return ((System.Web.Profile.DefaultProfile)(this.Context.Profile));
            }
        }
        
        /// <summary>
        /// Same cast pattern for the application instance: it throws if the running application
        /// object is not a global_asax.
        /// </summary>
        protected global_asax ApplicationInstance {
            get {
                return ((global_asax)(this.Context.ApplicationInstance));
            }
        }
        
        /// <summary>
        /// Opening markup: leading line breaks, the XHTML 1.0 Transitional doctype and the opening
        /// html tag.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control2() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n<!DOCTYPE html PUBLIC \"-//W3C//DTD XHTML 1.0 Transitional//EN\" \"http://www.w3.or" +
                    "g/TR/xhtml1/DTD/xhtml1-transitional.dtd\">\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xht" +
                    "ml\">\r\n");
            // Invoke passes the array positionally, so it must keep five elements to match
            // SetTraceData's parameter count. Slot 0 is the control, slots 2 and 3 are per-control
            // integers, and slot 4 is true for the literal blocks in this file and false for the
            // server controls.
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 1347;
            parameters[3] = 174;
            parameters[4] = true;
            // Runs before the control is returned, so the trace helper sees it before any parent
            // adds it.
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        /// <summary>
        /// Resolves a public method by name on a type loaded by its assembly-qualified name.
        /// Passing throwOnError false makes a missing assembly or type yield null instead of an
        /// exception, and the second false keeps the name case-sensitive.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
            System.Type helperType = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=12.5.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", false, false);
            // A null type gives a null method. A null result also comes back if the type has no
            // public method of that name.
            if (helperType != null) {
                return helperType.GetMethod(helperName);
            }
            return null;
        }
        /// <summary>
        /// When the helper could not be found this does nothing, so the page builds and renders the
        /// same with or without it. Invoke's null target means the helper method is called as a
        /// static method.
        /// </summary>
        private void __PageInspector_SetTraceData(Object[] parameters) {
            if (__PageInspector_SetTraceDataMethod != null) {
                __PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }
        
        #line default
        /// <summary>
        /// Filled once by the static initializer when the type is first used; every trace call in
        /// every instance shares it.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");
        #line hidden

        /// <summary>
        /// Empty title element; it has no text set here.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlTitle @__BuildControl__control4() {
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlTitle();
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 1548;
            parameters[3] = 15;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Stylesheet link with rel and type attributes. IAttributeAccessor.SetAttribute adds them
        /// to the tag as-is, because HtmlLink has no typed properties for them.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlLink @__BuildControl__control5() {
            System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            
            #line default
            #line hidden
            
            #line 22 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
            // The "~/" prefix is app-relative and is resolved against the application root when
            // the link renders, so the stylesheet path stays correct from any page depth.
            @__ctrl.Href = "~/App_Themes/StyleSheet1.css";
            
            #line default
            #line hidden
            
            #line 23 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("rel", "stylesheet");
            
            #line default
            #line hidden
            
            #line 23 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("type", "text/css");
            
            #line default
            #line hidden
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 1569;
            parameters[3] = 77;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        #line default
        #line default
        /// <summary>
        /// Inline script and style block placed inside the head. It defines HandleClose, which the
        /// body's onunload attribute in a later literal calls, so this block must stay in the head
        /// for that name to exist when the body loads.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control6() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n    <script type=\"text/javascript\">\r\n        function NavigateToPayPal() {\r\n            var" +
                    " elem = document.getElementById(\'HiddenField1\');\r\n            var ppURL = elem.getAt" +
                    "tribute(\'Value\').ToString();\r\n\r\n            window.location.replace(\"UserLogin.aspx\")" +
                    ";\r\n        }\r\n\r\n\r\n        function HandleClose() {\r\n            PageMethods.AbandonSe" +
                    "ssion();\r\n        }\r\n\r\n        function CloseWindow() {\r\n            window.open(\'\', " +
                    "\'_self\', \'\');\r\n            window.close();\r\n        }\r\n\r\n    </script>\r\n\r\n    <sty" +
                    "le type=\"text/css\">\r\n        #Button1\r\n        {\r\n            width: 565px;\r\n       " +
                    " }\r\n    </style>\r\n\r\n");
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 1646;
            parameters[3] = 618;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        /// <summary>
        /// Builds the head from its three children. The server-side HtmlHead lets the title and
        /// link be reached as controls instead of staying plain text.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlHead @__BuildControl__control3() {
            System.Web.UI.HtmlControls.HtmlHead @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlHead("head");
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control4();
            System.Web.UI.HtmlControls.HtmlLink @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control5();
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control6();
            // Children are added in rendering order: title, then link, then the script block.
            // Reordering these calls reorders the head's markup.
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            @__parser.AddParsedSubObject(@__ctrl2);
            @__parser.AddParsedSubObject(@__ctrl3);
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 1521;
            parameters[3] = 750;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        #line default
        #line hidden
        
        #line default
        #line hidden
        
        #line default
        #line hidden
        
        #line default
        #line hidden
        
        #line default
        #line hidden
        
        #line default
        #line hidden
        
        #line default
        #line hidden
        
        /// <summary>
        /// Opens the body and attaches onunload to HandleClose, which the head's script block
        /// defines.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control7() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n<body onunload=\"HandleClose()\">\r\n    ");
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 2271;
            parameters[3] = 41;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace only, between the body tag and the form.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control8() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n    ");
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 2429;
            parameters[3] = 6;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the div that wraps the label and the button; the div is closed by the literal
        /// built in __BuildControl__control11.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control9() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n    <div>\r\n\r\n        ");
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 2467;
            parameters[3] = 23;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the status label and exposes it through the inherited ASPxLabel1 member, so the
        /// page's other code reaches the same instance that is rendered.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabel1() {
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            // The member is assigned before any property is set, so it refers to this control from
            // the very start of its setup.
            this.ASPxLabel1 = @__ctrl;
            // Stylesheet skin and theme are applied before the explicit properties below. Explicit
            // values then take precedence over theme defaults; moving these calls later would let
            // the theme overwrite them.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            
            #line default
            #line hidden
            
            #line 30 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
            @__ctrl.ID = "ASPxLabel1";
            
            #line default
            #line hidden
            
            #line 30 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
            @__ctrl.Text = "Please wait while we re-direct you to PayPal.";
            
            #line default
            #line hidden
            
            #line 31 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
            @__ctrl.Font.Bold = true;
            
            #line default
            #line hidden
            
            #line 31 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
            @__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Large;
            
            #line default
            #line hidden
            
            #line 30 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
            // RGB 51, 153, 51 is the hex colour #339933, a medium green.
            @__ctrl.ForeColor = System.Drawing.Color.FromArgb(51, 153, 51);
            
            #line default
            #line hidden
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 2490;
            parameters[3] = 206;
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
        #line default
        #line hidden
        #line default
        #line hidden
        /// <summary>
        /// Three line breaks that space the label apart from the button.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control10() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n\r\n        <br />\r\n        <br />\r\n        <br />\r\n        ");
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 2696;
            parameters[3] = 60;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the Close Window button, 159 pixels wide, and publishes it through the inherited
        /// btnCloseWindow member before setting its properties, in the same order as the label.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxButton @__BuildControlbtnCloseWindow() {
            DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxButton();
            this.btnCloseWindow = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            
            #line default
            #line hidden

            #line 39 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
            @__ctrl.ID = "btnCloseWindow";
            
            #line default
            #line hidden
            
            #line 38 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
            @__ctrl.Font.Bold = true;
            
            #line default
            #line hidden

            #line 39 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
            @__ctrl.Text = "Close Window";
            
            #line default
            #line hidden

            #line 40 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(159D, System.Web.UI.WebControls.UnitType.Pixel);
            
            #line default
            #line hidden

            #line 39 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
            // Removing the handler before adding it means btnCloseWindow_Click stays attached only
            // once, even if this builder runs again for the same page instance.
            @__ctrl.Click -= new System.EventHandler(this.btnCloseWindow_Click);
            @__ctrl.Click += new System.EventHandler(this.btnCloseWindow_Click);
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 2756;
            parameters[3] = 174;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        /// <summary>
        /// Closes the div opened in __BuildControl__control9, then adds indentation before the
        /// form's closing tag.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control11() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n        <br />\r\n\r\n    </div>\r\n    ");
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 2930;
            parameters[3] = 36;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the server form with ID form1 and fills it with the div markup, the label, the
        /// spacing, the button and the closing markup. The button's Click event needs this server
        /// form to receive postbacks.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlForm @__BuildControlform1() {
            System.Web.UI.HtmlControls.HtmlForm @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlForm();
            this.form1 = @__ctrl;
            
            #line default
            #line hidden
            
            #line 27 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
            @__ctrl.ID = "form1";
            
            #line default
            #line hidden
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control9();
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl2;
            @__ctrl2 = this.@__BuildControlASPxLabel1();
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control10();
            DevExpress.Web.ASPxEditors.ASPxButton @__ctrl4;
            @__ctrl4 = this.@__BuildControlbtnCloseWindow();
            System.Web.UI.LiteralControl @__ctrl5;
            @__ctrl5 = this.@__BuildControl__control11();
            // The five children must be added in this order: the literals open and close the div
            // around the label and button, so any other order would produce unbalanced markup.
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            @__parser.AddParsedSubObject(@__ctrl2);
            @__parser.AddParsedSubObject(@__ctrl3);
            @__parser.AddParsedSubObject(@__ctrl4);
            @__parser.AddParsedSubObject(@__ctrl5);
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 2435;
            parameters[3] = 538;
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
        #line default
        #line hidden
        #line default
        #line hidden
        #line default
        #line hidden
        #line default
        #line hidden
        #line default
        #line hidden
        #line default
        #line hidden
        #line default
        #line hidden
        #line default
        #line hidden
        #line default
        #line hidden
        #line default
        #line hidden
        /// <summary>
        /// Trailing markup: an empty paragraph, then the body and html closing tags.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control12() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n    <p>\r\n        &nbsp;</p>\r\n</body>\r\n</html>\r\n");
            Object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 2973;
            parameters[3] = 49;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        #line default
        #line hidden
        
        #line 37 "E:\4.5\JavaScript\OnlineCourts.Admin\UsePayPal.aspx"
        /// <summary>
        /// Builds the page's top-level sequence: the opening markup, the head, the body tag,
        /// whitespace, the form, then the closing markup. It adds each piece to the page passed in,
        /// which FrameworkInitialize passes as this.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlTree(usepaypal_aspx @__ctrl) {
            // Culture is set up before any child is built, so values that depend on culture and
            // are created during building use the request's culture.
            this.InitializeCulture();
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control2();
            System.Web.UI.HtmlControls.HtmlHead @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control3();
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control7();
            System.Web.UI.LiteralControl @__ctrl4;
            @__ctrl4 = this.@__BuildControl__control8();
            System.Web.UI.HtmlControls.HtmlForm @__ctrl5;
            @__ctrl5 = this.@__BuildControlform1();
            System.Web.UI.LiteralControl @__ctrl6;
            @__ctrl6 = this.@__BuildControl__control12();
            // Order here is rendering order; the literals before and after the head and form carry
            // the unbalanced opening and closing tags.
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            @__parser.AddParsedSubObject(@__ctrl2);
            @__parser.AddParsedSubObject(@__ctrl3);
            @__parser.AddParsedSubObject(@__ctrl4);
            @__parser.AddParsedSubObject(@__ctrl5);
            @__parser.AddParsedSubObject(@__ctrl6);
        }
        
        #line default
        #line hidden
        #line default
        #line hidden
        #line default
        #line hidden
        #line default
        #line hidden
        #line default
        #line hidden
        #line default
        #line hidden
        #line default
        #line hidden
        
        /// <summary>
        /// Page start-up: the base initialisation runs first, then the string resource pointer is
        /// set, the control tree is built, the file dependencies are attached and request
        /// validation is switched on.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            base.FrameworkInitialize();
            // Uses the static string resource that the constructor filled; it is set before
            // __BuildControlTree runs.
            this.SetStringResourcePointer(global::ASP.usepaypal_aspx.@__stringResource, 0);
            this.@__BuildControlTree(this);
            this.AddWrappedFileDependencies(global::ASP.usepaypal_aspx.@__fileDependencies);
            // Switches on ASP.NET request validation, so later reads of form, query string or
            // cookie values are checked for potentially dangerous content and throw when such
            // content is found.
            this.Request.ValidateInput();
        }
        
        /// <summary>
        /// Returns a fixed constant instead of computing one, so every instance of this page type
        /// reports the same value.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override int GetTypeHashCode() {
            return -604205134;
        }
        
        /// <summary>
        /// Passes straight through to the base class, which runs the page lifecycle, including
        /// FrameworkInitialize above.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override void ProcessRequest(System.Web.HttpContext context) {
            base.ProcessRequest(context);
        }
    }
}

#pragma warning restore 1591
