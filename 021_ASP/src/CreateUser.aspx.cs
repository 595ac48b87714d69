    #pragma warning disable 1591

namespace ASP
{
    
    
    /// <summary>
    ///createuser_aspx class.
    ///</summary>
    /// <remarks>
    /// Auto-generated class.
    /// </remarks>
    [global::System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public class createuser_aspx : global::CalleRio.CreateUser, System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler {
        
        /// <summary>
        /// Becomes true once the first instance has filled the two static caches below, so later
        /// instances skip reading the resource and wrapping the dependency. Being static, it is
        /// shared by every request the application domain serves.
        /// </summary>
        private static bool @__initialized;
        
        /// <summary>
        /// Holds whatever ReadStringResource returned on first construction. FrameworkInitialize
        /// passes it to SetStringResourcePointer on every instance, so all instances read from this
        /// one shared object instead of loading their own.
        /// </summary>
        private static object @__stringResource;
        
        /// <summary>
        /// Wrapped form of the one-entry dependency list built in the constructor.
        /// FrameworkInitialize hands it to AddWrappedFileDependencies on every instance, so each
        /// page registers the same markup-file dependency without rebuilding the list.
        /// </summary>
        private static object @__fileDependencies;

        /// <summary>
        /// Sets the page's app-relative path first, then fills the static caches on the first
        /// construction only, and finally raises the script timeout. The static work depends on the
        /// path already being set, because ReadStringResource and the dependency wrapping act on
        /// this page instance.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public createuser_aspx() {
            string[] dependencies;
            // The page resolves relative and '~' URLs against this value, so it is assigned before
            // anything that reads resources or builds URLs.
            this.AppRelativeVirtualPath = "~/CreateUser.aspx";
            // Only the first instance in the application domain gets past this check; the work
            // inside is shared through the static fields.
            if ((createuser_aspx.@__initialized == false)) {
                // Read once and kept in a static field; later instances pass this same object to
                // SetStringResourcePointer instead of calling ReadStringResource again.
                createuser_aspx.@__stringResource = this.ReadStringResource();
                dependencies = new string[1];
                dependencies[0] = "~/CreateUser.aspx";
                // The single-entry array names only this page's own markup file, so the cached
                // dependency covers that file and nothing else.
                createuser_aspx.@__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                createuser_aspx.@__initialized = true;
            }
            // ScriptTimeout is measured in seconds, so this allows 30,000,000 seconds per request.
            // It is assigned in every constructor call, outside the first-time block.
            this.Server.ScriptTimeout = 30000000;
        }
        
        /// <summary>
        /// Typed view of the current profile. The cast throws InvalidCastException if
        /// Context.Profile holds a different profile type, while a null reference passes through
        /// the cast as null.
        /// </summary>
        protected global::System.Web.Profile.DefaultProfile Profile {
            get {
                return ((global::System.Web.Profile.DefaultProfile)(this.Context.Profile));
            }
        }
        
        /// <summary>
        /// Typed view of the application object. The cast succeeds only when the running
        /// application instance is the global_asax class; any other type makes it throw
        /// InvalidCastException.
        /// </summary>
        protected global::ASP.global_asax ApplicationInstance {
            get {
                return ((global::ASP.global_asax)(this.Context.ApplicationInstance));
            }
        }
        
        /// <summary>
        /// First child of the page: the DOCTYPE declaration and the opening html element, emitted
        /// as fixed text. The head built by control3 follows it directly.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control2() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n<!DOCTYPE html PUBLIC \"-//W3C//DTD XHTML 1.0 Transitional//EN\" \"http://www.w3.org/" +
                    "TR/xhtml1/DTD/xhtml1-transitional.dtd\">\r\n<html xmlns=\"http://www.w3.org/1999/xhtml" +
                    "\">\r\n");
            // Trace record for the inspector helper. Slot 0 is the control, slot 1 stays null, and
            // slots 2 to 4 carry fixed values that are passed through unchanged. The same
            // five-slot shape is used by every builder that reports; the array is built even when
            // no helper was found, and the call then does nothing.
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 1209;
            parameters[3] = 170;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Looks up the Page Inspector trace helper type by assembly-qualified name. With
        /// throwOnError and ignoreCase both false, an absent or unloadable assembly yields null
        /// instead of an exception. GetMethod then finds a public method by name, returning null
        /// when none exists. It is called once, from the static field initializer at the end of the
        /// class.
        /// </summary>
        private static global::System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
            global::System.Type helperType = global::System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsof" +
                    "t.VisualStudio.Web.PageInspector.Tracing, Version=12.5.0.0, Culture=neutral, Pub" +
                    "licKeyToken=b03f5f7f11d50a3a", false, false);
            // The null check keeps GetMethod from being called on a missing type, so the method
            // returns null in both the missing-type and missing-method cases.
            if ((helperType != null)) {
                return helperType.GetMethod(helperName);
            }
            return null;
        }
        
        /// <summary>
        /// Invokes the cached helper as a static method (null target) with the five-slot array.
        /// When the static lookup returned null, the record is dropped and page building goes on as
        /// before, so the page builds the same whether or not the tooling is installed.
        /// </summary>
        private void __PageInspector_SetTraceData(object[] parameters) {
            if ((__PageInspector_SetTraceDataMethod != null)) {
                __PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }
        
        /// <summary>
        /// Builds an empty HtmlTitle, which becomes the head's first child; no title text is set
        /// here.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlTitle @__BuildControl__control4() {
            global::System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlTitle();
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 1406;
            parameters[3] = 15;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Stylesheet link for the head. The rel and type attributes go through IAttributeAccessor,
        /// because HtmlLink has no typed properties for them and they are rendered as plain
        /// attributes.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlLink @__BuildControl__control5() {
            global::System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlLink();
            
            #line 14 "..\..\CreateUser.aspx"
            // Href keeps the app-relative '~' form. HtmlLink resolves it against the application
            // root when it renders, so the link still works if the application moves to another
            // virtual directory.
            @__ctrl.Href = "~/App_Themes/StyleSheet1.css";
            
            #line default
            #line hidden
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("rel", "stylesheet");
            ((global::System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("type", "text/css");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 1427;
            parameters[3] = 77;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Inline style block and client script appended to the head. Among the active functions,
        /// SubmitNewUserDetails starts a cbPanel callback with argument 0. cbPanel_EndCallback runs
        /// after each cbPanel callback: it reads testLabel's text, writes a non-empty value back
        /// into the label, and otherwise calls location.replace to NewUserAppCompleted.aspx, which
        /// also keeps the form page out of the browser history. The style3 class defined here is
        /// empty; it is used by both tables.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control6() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n    <style type=\"text/css\">\r\n        .style3\r\n        {\r\n        }\r\n    </style>\r\n\r\n    <script language=\"javascript\" type=\"text/javascript\">\r\n        //        function PasswordCheck(s, e) {\r\n        //            var name = e.value;\r\n        //            \r\n        //            if (name == null) return;\r\n        //            if (name.length < 2) e.isValid = false;\r\n        //        }\r\n        //        \r\n        //        \r\n        //        function GetText(password) {\r\n\r\n        //            return password;\r\n        //        }\r\n        //        \r\n        //        function ComparePasswords() {\r\n        //            return  ASPxTextBoxPassword1.GetText() != ASPxTextBoxPassword2.GetText();\r\n        //        }\r\n        function Submit(s, e) {\r\n            ASPxRoundPanel1.PerformCallBack(0);\r\n        }\r\n\r\n        function showHelp() {\r\n            NewUserRegistrationPopup.ShowWindow(helpWindow);\r\n\r\n        }\r\n\r\n      \r\n        function SubmitNewUserDetails(s, e) {\r\n            cbPanel.PerformCallback(0);\r\n         \r\n        }\r\n\r\n        function cbPanel_EndCallback(s, e) {\r\n\r\n            var response=testLabel.GetText();\r\n           \r\n            if (response.length > 0) {\r\n                testLabel.SetText(response);\r\n            }\r\n            else {\r\n                window.location.replace(\"NewUserAppCompleted.aspx\");\r\n            }\r\n        }\r\n\r\n\r\n\r\n        //         var postponedCallbackValue = null;\r\n        //         function OnListBoxIndexChanged(s, e)\r\n        //          {\r\n        //             var item = ListBox.GetSelectedItem();\r\n        //             if (CallbackPanel.InCallback())\r\n        //                 postponedCallbackValue = item.value;\r\n        //             else\r\n        //                 CallbackPanel.PerformCallback(item.value);\r\n        //         }\r\n        //         function OnEndCallback(s, e)\r\n        //          {\r\n        //              if (postponedCallbackValue != null)\r\n        //              {\r\n        //                 CallbackPanel.PerformCallback(postponedCallbackValue);\r\n        //                 postponedCallbackValue = null;\r\n        //             }\r\n        //         }\r\n        \r\n    </script>\r\n\r\n");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 1504;
            parameters[3] = 2196;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Assembles the head. The id 'head' is given to HtmlHead, and the title, the stylesheet
        /// link and the script literal are added in that order, which is also the order in which
        /// they render.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlHead @__BuildControl__control3() {
            global::System.Web.UI.HtmlControls.HtmlHead @__ctrl;
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlHead("head");
            // The title is built first so that it becomes the head's first child.
            global::System.Web.UI.HtmlControls.HtmlTitle @__ctrl1 = this.@__BuildControl__control4();
            
            #line hidden
            // Children are attached through IParserAccessor.AddParsedSubObject, the same entry
            // point the markup parser uses, so each control joins the head exactly as a parsed
            // child would.
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);

            #line 14 "..\..\CreateUser.aspx"
            // The link is built next, after the title.
            global::System.Web.UI.HtmlControls.HtmlLink @__ctrl2 = this.@__BuildControl__control5();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl2);
            // The script and style literal is added last, so its functions are defined before any
            // body markup renders.
            global::System.Web.UI.LiteralControl @__ctrl3 = this.@__BuildControl__control6();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl3);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 1379;
            parameters[3] = 2328;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Text between the head and the form: it only opens the body element. The matching closing
        /// tags come from control95 at the end of the tree.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control7() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n<body>\r\n    ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 3707;
            parameters[3] = 14;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// First child of form1: opens the mainDiv wrapper and the outer mainTable row and cell
        /// that will hold the round panel. control94 closes these same tags, so the two literals
        /// must change together.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control8() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n    <div class=\"mainDiv\">\r\n        <br />\r\n        <table id=\"mainTable\" align=\"center\" class=\"style3\">\r\n            <tr>\r\n                <td>\r\n                    ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 3753;
            parameters[3] = 167;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Turns off the left border of the round panel header. control11 and control12 do the same
        /// for the right and bottom borders, and the top border is not set here.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control10(global::DevExpress.Web.ASPxClasses.Border @__ctrl) {
            @__ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None;
        }
        
        /// <summary>
        /// Right-border counterpart of control10, applied to HeaderStyle.BorderRight by control9.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control11(global::DevExpress.Web.ASPxClasses.Border @__ctrl) {
            @__ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None;
        }
        
        /// <summary>
        /// Bottom-border counterpart of control10, applied to HeaderStyle.BorderBottom by control9.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control12(global::DevExpress.Web.ASPxClasses.Border @__ctrl) {
            @__ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None;
        }
        
        /// <summary>
        /// Header style of the round panel. The three-argument FromArgb takes red, green and blue,
        /// so 222, 222, 222 gives an equal-parts light grey. The three helper calls then remove the
        /// left, right and bottom borders.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control9(global::DevExpress.Web.ASPxRoundPanel.HeaderStyle @__ctrl) {
            @__ctrl.BackColor = System.Drawing.Color.FromArgb(((int)(222)), ((int)(222)), ((int)(222)));
            this.@__BuildControl__control10(@__ctrl.BorderLeft);
            this.@__BuildControl__control11(@__ctrl.BorderRight);
            this.@__BuildControl__control12(@__ctrl.BorderBottom);
        }
        
        /// <summary>
        /// Top-left corner image of the round panel, 5 by 5 pixels. The other five corner builders
        /// below use the same size and the same image folder, and each differs only in its file
        /// name.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control13(global::DevExpress.Web.ASPxRoundPanel.PanelCornerPart @__ctrl) {
            @__ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(5);
            @__ctrl.Url = "~/Images/ASPxRoundPanel/840158836/TopLeftCorner.png";
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(5);
        }
        
        /// <summary>
        /// No-header variant of the top-left corner. The panel takes both this and the normal
        /// corner, and the top-right corner has the same pair.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control14(global::DevExpress.Web.ASPxRoundPanel.PanelCornerPart @__ctrl) {
            @__ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(5);
            @__ctrl.Url = "~/Images/ASPxRoundPanel/840158836/NoHeaderTopLeftCorner.png";
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(5);
        }
        
        /// <summary>
        /// Top-right corner image at the same 5-by-5 size; it pairs with the no-header variant in
        /// control16.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control15(global::DevExpress.Web.ASPxRoundPanel.PanelCornerPart @__ctrl) {
            @__ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(5);
            @__ctrl.Url = "~/Images/ASPxRoundPanel/840158836/TopRightCorner.png";
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(5);
        }
        
        /// <summary>
        /// No-header variant of the top-right corner, matching control14 on the left.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control16(global::DevExpress.Web.ASPxRoundPanel.PanelCornerPart @__ctrl) {
            @__ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(5);
            @__ctrl.Url = "~/Images/ASPxRoundPanel/840158836/NoHeaderTopRightCorner.png";
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(5);
        }
        
        /// <summary>
        /// Bottom-right corner image. The bottom corners have no no-header variant, since only the
        /// top edge changes when a header is shown.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control17(global::DevExpress.Web.ASPxRoundPanel.PanelCornerPart @__ctrl) {
            @__ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(5);
            @__ctrl.Url = "~/Images/ASPxRoundPanel/840158836/BottomRightCorner.png";
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(5);
        }
        
        /// <summary>
        /// Bottom-left corner image; this completes the six corner parts that NewUserRoundPanel
        /// sets in sequence.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control18(global::DevExpress.Web.ASPxRoundPanel.PanelCornerPart @__ctrl) {
            @__ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(5);
            @__ctrl.Url = "~/Images/ASPxRoundPanel/840158836/BottomLeftCorner.png";
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(5);
        }
        
        /// <summary>
        /// Left end of the header bar, pinned to the bottom-left and drawn once (NoRepeat), so it
        /// caps the edge without tiling.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control20(global::DevExpress.Web.ASPxClasses.BackgroundImage @__ctrl) {
            @__ctrl.HorizontalPosition = "left";
            @__ctrl.ImageUrl = "~/Images/ASPxRoundPanel/840158836/HeaderLeftEdge.png";
            @__ctrl.Repeat = global::DevExpress.Web.ASPxClasses.BackgroundImageRepeat.NoRepeat;
            @__ctrl.VerticalPosition = "bottom";
        }
        
        /// <summary>
        /// Only the background image of the HeaderLeftEdge part is set; control20 supplies its
        /// values.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control19(global::DevExpress.Web.ASPxRoundPanel.PanelPart @__ctrl) {
            this.@__BuildControl__control20(@__ctrl.BackgroundImage);
        }
        
        /// <summary>
        /// Middle of the header bar. RepeatX tiles the image horizontally only, so it fills any
        /// panel width while staying one image high, anchored at the bottom like the two edges.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control22(global::DevExpress.Web.ASPxClasses.BackgroundImage @__ctrl) {
            @__ctrl.HorizontalPosition = "left";
            @__ctrl.ImageUrl = "~/Images/ASPxRoundPanel/840158836/HeaderContent.png";
            @__ctrl.Repeat = global::DevExpress.Web.ASPxClasses.BackgroundImageRepeat.RepeatX;
            @__ctrl.VerticalPosition = "bottom";
        }
        
        /// <summary>
        /// Only the background image of the HeaderContent part is set; control22 supplies its
        /// values.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control21(global::DevExpress.Web.ASPxRoundPanel.PanelPart @__ctrl) {
            this.@__BuildControl__control22(@__ctrl.BackgroundImage);
        }
        
        /// <summary>
        /// Right end of the header bar, a mirror of control20: pinned to the bottom-right and drawn
        /// once.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control24(global::DevExpress.Web.ASPxClasses.BackgroundImage @__ctrl) {
            @__ctrl.HorizontalPosition = "right";
            @__ctrl.ImageUrl = "~/Images/ASPxRoundPanel/840158836/HeaderRightEdge.png";
            @__ctrl.Repeat = global::DevExpress.Web.ASPxClasses.BackgroundImageRepeat.NoRepeat;
            @__ctrl.VerticalPosition = "bottom";
        }
        
        /// <summary>
        /// Only the background image of the HeaderRightEdge part is set; control24 supplies its
        /// values.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control23(global::DevExpress.Web.ASPxRoundPanel.PanelPart @__ctrl) {
            this.@__BuildControl__control24(@__ctrl.BackgroundImage);
        }
        
        /// <summary>
        /// Whitespace literal placed before cbPanel inside panelNewUserDetails; it only affects the
        /// rendered markup's layout.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control26() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                            \r\n                                ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 6413;
            parameters[3] = 64;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Names the client function that runs when a cbPanel callback ends. The string must match
        /// the cbPanel_EndCallback function in the head script from control6, which chooses between
        /// showing testLabel's text and redirecting.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control27(global::DevExpress.Web.ASPxClasses.CallbackClientSideEvents @__ctrl) {
            @__ctrl.EndCallback = "cbPanel_EndCallback";
        }
        
        /// <summary>
        /// First child of PanelContent1: opens the NewUserDetails table and the first row's label
        /// cell. The following literals alternate between closing a cell and opening the next one,
        /// so label and editor pairs line up in two columns.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control29() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                            <table id=\"NewUserDetails\" class=\"style3\">\r\n                                                <tr>\r\n                                                    <td>\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 7044;
            parameters[3] = 258;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Bold caption for the last-name row. As with every skinned control here,
        /// ApplyStyleSheetSkin runs before the explicit properties are set, so the values assigned
        /// afterwards take precedence over any stylesheet-theme skin.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabelLastName() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            
            #line 72 "..\..\CreateUser.aspx"
            // Stores the instance in the inherited field before configuring it, so the page's own
            // code works with the same object that ends up in the tree.
            this.ASPxLabelLastName = @__ctrl;
            
            #line default
            #line hidden
            // Skin values are applied at this point, before ID and the other properties, so the
            // explicit settings below override them.
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxLabelLastName";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Last Name:";
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 7302;
            parameters[3] = 162;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the label cell and opens the editor cell of the same row. Identical text is used
        /// by control36, control42, control49, control55, control62 and control68.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control30() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n\r\n                                                    </td>\r\n                                                    <td>\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 7464;
            parameters[3] = 177;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Zero left padding for the error text. Each of the seven text boxes has its own copy of
        /// this setting through its own Paddings builder.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control33(global::DevExpress.Web.ASPxClasses.Paddings @__ctrl) {
            @__ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(0);
        }
        
        /// <summary>
        /// Error frame style for the last-name box: FontUnit.Parse turns "10px" into a 10-pixel
        /// font size, and control33 sets the padding.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control32(global::DevExpress.Web.ASPxEditors.ErrorFrameStyle @__ctrl) {
            @__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Parse("10px");
            this.@__BuildControl__control33(@__ctrl.ErrorTextPaddings);
        }
        
        /// <summary>
        /// Required-field rule for the last-name box, carrying the message shown when the box is
        /// empty.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control34(global::DevExpress.Web.ASPxEditors.RequiredFieldValidationPattern @__ctrl) {
            @__ctrl.IsRequired = true;
            @__ctrl.ErrorText = "Your last name please.";
        }
        
        /// <summary>
        /// Validation for the last-name box. It joins the NewUser group, which is the group that
        /// ASPxClientEdit.ValidateGroup('NewUser') in the Create Account click handler checks. With
        /// ValidateOnLeave off, errors appear only when the group is validated and not when focus
        /// leaves the box. IsRequired is set both here and in control34, and the settings-level
        /// ErrorText differs from the rule's own text.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control31(global::DevExpress.Web.ASPxEditors.ValidationSettings @__ctrl) {
            @__ctrl.CausesValidation = true;
            @__ctrl.EnableCustomValidation = true;
            @__ctrl.ErrorText = "Last name is required.";
            @__ctrl.ErrorTextPosition = global::DevExpress.Web.ASPxClasses.ErrorTextPosition.Left;
            @__ctrl.SetFocusOnError = true;
            @__ctrl.ValidateOnLeave = false;
            @__ctrl.ErrorDisplayMode = global::DevExpress.Web.ASPxEditors.ErrorDisplayMode.ImageWithText;
            // The group name must match the string in the button's click handler; an editor in any
            // other group would not be checked before the callback.
            @__ctrl.ValidationGroup = "NewUser";
            @__ctrl.RequiredField.IsRequired = true;
            this.@__BuildControl__control32(@__ctrl.ErrorFrameStyle);
            this.@__BuildControl__control34(@__ctrl.RequiredField);
        }
        
        /// <summary>
        /// Last-name box, the first stop in tab order (TabIndex 1) and as wide as its cell. The
        /// client script refers to it through the global name 'tbLastName'.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxTextBox @__BuildControlASPxTextBoxLastName() {
            global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
            
            #line 76 "..\..\CreateUser.aspx"
            this.ASPxTextBoxLastName = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxTextBoxLastName";
            @__ctrl.ToolTip = "Your last name please.";
            @__ctrl.TabIndex = ((short)(1));
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Percentage(100);
            // ClientInstanceName sets the name under which client script finds this editor,
            // independent of the server ID.
            @__ctrl.ClientInstanceName = "tbLastName";
            this.@__BuildControl__control31(@__ctrl.ValidationSettings);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 7641;
            parameters[3] = 1264;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the last-name row and opens the first cell of the first-name row. The same text
        /// is reused between every later pair of rows.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control35() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                </tr>\r\n                                                <tr>\r\n                                                    <td>\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 8905;
            parameters[3] = 284;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Bold caption for the first-name row, built the same way as the last-name label.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabelFirstName() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            
            #line 81 "..\..\CreateUser.aspx"
            this.ASPxLabelFirstName = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxLabelFirstName";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "First Name:";
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 9189;
            parameters[3] = 164;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the first-name label cell and opens its editor cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control36() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                    <td>\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 9353;
            parameters[3] = 175;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Zero left padding for the first-name box's error text.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control39(global::DevExpress.Web.ASPxClasses.Paddings @__ctrl) {
            @__ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(0);
        }
        
        /// <summary>
        /// Error frame style for the first-name box: a 10-pixel font, with control39 supplying the
        /// padding.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control38(global::DevExpress.Web.ASPxEditors.ErrorFrameStyle @__ctrl) {
            @__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Parse("10px");
            this.@__BuildControl__control39(@__ctrl.ErrorTextPaddings);
        }
        
        /// <summary>
        /// Required-field rule for the first-name box. control37 has already assigned the same
        /// text, so this assignment repeats it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control40(global::DevExpress.Web.ASPxEditors.RequiredFieldValidationPattern @__ctrl) {
            @__ctrl.IsRequired = true;
            @__ctrl.ErrorText = "Your first name is required.";
        }
        
        /// <summary>
        /// Validation for the first-name box. It matches the last-name setup, except that the
        /// required message is written through RequiredField here and again in control40, and no
        /// settings-level ErrorText is given.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control37(global::DevExpress.Web.ASPxEditors.ValidationSettings @__ctrl) {
            @__ctrl.EnableCustomValidation = true;
            @__ctrl.SetFocusOnError = true;
            @__ctrl.ErrorDisplayMode = global::DevExpress.Web.ASPxEditors.ErrorDisplayMode.ImageWithText;
            @__ctrl.ErrorTextPosition = global::DevExpress.Web.ASPxClasses.ErrorTextPosition.Left;
            @__ctrl.CausesValidation = true;
            @__ctrl.ValidateOnLeave = false;
            @__ctrl.RequiredField.IsRequired = true;
            @__ctrl.ValidationGroup = "NewUser";
            @__ctrl.RequiredField.ErrorText = "Your first name is required.";
            this.@__BuildControl__control38(@__ctrl.ErrorFrameStyle);
            this.@__BuildControl__control40(@__ctrl.RequiredField);
        }
        
        /// <summary>
        /// First-name box, second in tab order (TabIndex 2), published to client script as
        /// 'tbFirstName'.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxTextBox @__BuildControlASPxTextBoxFirstName() {
            global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
            
            #line 85 "..\..\CreateUser.aspx"
            this.ASPxTextBoxFirstName = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxTextBoxFirstName";
            @__ctrl.ToolTip = "Your first name.";
            // Tab indexes run from 1 upward through the form, so this value places the box
            // directly after the last-name box.
            @__ctrl.TabIndex = ((short)(2));
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Percentage(100);
            @__ctrl.ClientInstanceName = "tbFirstName";
            this.@__BuildControl__control37(@__ctrl.ValidationSettings);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 9528;
            parameters[3] = 1300;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the first-name row and opens the label cell of the user-name row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control41() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                </tr>\r\n                                                <tr>\r\n                                                    <td>\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 10828;
            parameters[3] = 284;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Bold caption for the user-name row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabelUserName() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            
            #line 90 "..\..\CreateUser.aspx"
            this.ASPxLabelUserName = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxLabelUserName";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "User Name:";
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 11112;
            parameters[3] = 162;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the user-name label cell and opens its editor cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control42() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                    <td>\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 11274;
            parameters[3] = 175;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Required rule for the user name. It is needed as well as the pattern in control45,
        /// because that pattern also accepts zero characters.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control44(global::DevExpress.Web.ASPxEditors.RequiredFieldValidationPattern @__ctrl) {
            @__ctrl.ErrorText = "A username is required.";
            @__ctrl.IsRequired = true;
        }
        
        /// <summary>
        /// Pattern rule for the user name: a run of ASCII letters and digits. A value such as
        /// 'bob42' consists only of characters from this class, while an underscore, a space or an
        /// accented letter is outside it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control45(global::DevExpress.Web.ASPxEditors.RegularExpressionValidationPattern @__ctrl) {
            @__ctrl.ValidationExpression = "[a-zA-Z0-9]*";
            @__ctrl.ErrorText = "Username can consist of numbers and letters only.";
        }
        
        /// <summary>
        /// Zero left padding for the user-name box's error text.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control47(global::DevExpress.Web.ASPxClasses.Paddings @__ctrl) {
            @__ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(0);
        }
        
        /// <summary>
        /// Error frame style for the user-name box: a 10-pixel font, with control47 supplying the
        /// padding.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control46(global::DevExpress.Web.ASPxEditors.ErrorFrameStyle @__ctrl) {
            @__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Parse("10px");
            this.@__BuildControl__control47(@__ctrl.ErrorTextPaddings);
        }
        
        /// <summary>
        /// Validation for the user-name box, with two rules: required (control44) and pattern
        /// (control45). IsRequired is not set at settings level here; it comes from control44.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control43(global::DevExpress.Web.ASPxEditors.ValidationSettings @__ctrl) {
            @__ctrl.EnableCustomValidation = true;
            @__ctrl.SetFocusOnError = true;
            @__ctrl.ErrorDisplayMode = global::DevExpress.Web.ASPxEditors.ErrorDisplayMode.ImageWithText;
            @__ctrl.ErrorTextPosition = global::DevExpress.Web.ASPxClasses.ErrorTextPosition.Left;
            @__ctrl.CausesValidation = true;
            @__ctrl.ValidateOnLeave = false;
            @__ctrl.ValidationGroup = "NewUser";
            this.@__BuildControl__control44(@__ctrl.RequiredField);
            this.@__BuildControl__control45(@__ctrl.RegularExpression);
            this.@__BuildControl__control46(@__ctrl.ErrorFrameStyle);
        }
        
        /// <summary>
        /// User-name box, third in tab order and published as 'tbUserName'. Its ToolTip asks for a
        /// unique name, but no uniqueness check is set up on the client.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxTextBox @__BuildControlASPxTextBoxUserName() {
            global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
            
            #line 94 "..\..\CreateUser.aspx"
            this.ASPxTextBoxUserName = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxTextBoxUserName";
            @__ctrl.ToolTip = "A unique username or login name please.";
            @__ctrl.TabIndex = ((short)(3));
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Percentage(100);
            @__ctrl.ClientInstanceName = "tbUserName";
            this.@__BuildControl__control43(@__ctrl.ValidationSettings);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 11449;
            parameters[3] = 1335;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the user-name row and opens the label cell of the contact-number row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control48() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                </tr>\r\n                                                <tr>\r\n                                                    <td>\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 12784;
            parameters[3] = 284;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Bold caption for the contact-number row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabelContactNumber() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            
            #line 99 "..\..\CreateUser.aspx"
            this.ASPxLabelContactNumber = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxLabelContactNumber";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Contact Number:";
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 13068;
            parameters[3] = 172;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the contact-number label cell and opens its editor cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control49() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                    <td>\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 13240;
            parameters[3] = 175;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Required rule for the contact number, the only rule on this box. Any non-empty text
        /// passes, since no pattern is attached.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control51(global::DevExpress.Web.ASPxEditors.RequiredFieldValidationPattern @__ctrl) {
            @__ctrl.ErrorText = "A daytime contact number is required.";
            @__ctrl.IsRequired = true;
        }
        
        /// <summary>
        /// Zero left padding for the contact-number box's error text.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control53(global::DevExpress.Web.ASPxClasses.Paddings @__ctrl) {
            @__ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(0);
        }
        
        /// <summary>
        /// Error frame style for the contact-number box: a 10-pixel font, with control53 supplying
        /// the padding.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control52(global::DevExpress.Web.ASPxEditors.ErrorFrameStyle @__ctrl) {
            @__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Parse("10px");
            this.@__BuildControl__control53(@__ctrl.ErrorTextPaddings);
        }
        
        /// <summary>
        /// Validation for the contact-number box, in the same NewUser group. Only the required rule
        /// and the error frame style are attached.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control50(global::DevExpress.Web.ASPxEditors.ValidationSettings @__ctrl) {
            @__ctrl.EnableCustomValidation = true;
            @__ctrl.SetFocusOnError = true;
            @__ctrl.ErrorDisplayMode = global::DevExpress.Web.ASPxEditors.ErrorDisplayMode.ImageWithText;
            @__ctrl.ErrorTextPosition = global::DevExpress.Web.ASPxClasses.ErrorTextPosition.Left;
            @__ctrl.CausesValidation = true;
            @__ctrl.ValidateOnLeave = false;
            @__ctrl.ValidationGroup = "NewUser";
            this.@__BuildControl__control51(@__ctrl.RequiredField);
            this.@__BuildControl__control52(@__ctrl.ErrorFrameStyle);
        }
        
        /// <summary>
        /// Contact-number box at TabIndex 4, published as 'tbContactNumber'.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxTextBox @__BuildControlASPxTextBoxContactNumber() {
            global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
            
            #line 103 "..\..\CreateUser.aspx"
            this.ASPxTextBoxContactNumber = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxTextBoxContactNumber";
            @__ctrl.ToolTip = "A phone number we can contact you on during the day.";
            @__ctrl.TabIndex = ((short)(4));
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Percentage(100);
            // Turns on the client-side API for this editor; it is the only text box that sets this
            // property explicitly.
            @__ctrl.EnableClientSideAPI = true;
            @__ctrl.ClientInstanceName = "tbContactNumber";
            this.@__BuildControl__control50(@__ctrl.ValidationSettings);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 13415;
            parameters[3] = 1214;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the contact-number row and opens the label cell of the email row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control54() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                </tr>\r\n                                                <tr>\r\n                                                    <td>\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 14629;
            parameters[3] = 284;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Bold caption for the email row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabelEmailAddress() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            
            #line 108 "..\..\CreateUser.aspx"
            this.ASPxLabelEmailAddress = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxLabelEmailAddress";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Email Address:";
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 14913;
            parameters[3] = 170;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the email label cell and opens its editor cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control55() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                    <td>\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 15083;
            parameters[3] = 175;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Zero left padding for the email box's error text.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control58(global::DevExpress.Web.ASPxClasses.Paddings @__ctrl) {
            @__ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(0);
        }
        
        /// <summary>
        /// Error frame style for the email box: a 10-pixel font, with control58 supplying the
        /// padding.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control57(global::DevExpress.Web.ASPxEditors.ErrorFrameStyle @__ctrl) {
            @__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Parse("10px");
            this.@__BuildControl__control58(@__ctrl.ErrorTextPaddings);
        }
        
        /// <summary>
        /// Required rule for the email address. It catches an empty box before the pattern in
        /// control60 is applied.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control59(global::DevExpress.Web.ASPxEditors.RequiredFieldValidationPattern @__ctrl) {
            @__ctrl.ErrorText = "Your email address is required.";
            @__ctrl.IsRequired = true;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control60(global::DevExpress.Web.ASPxEditors.RegularExpressionValidationPattern @__ctrl) {
            @__ctrl.ValidationExpression = "\\w+([-+.\']\\w+)*@\\w+([-.]\\w+)*\\.\\w+([-.]\\w+)*";
            @__ctrl.ErrorText = "That is not a valid email address.";
        }
        
        /// <summary>
        /// Validation for the email box. The error frame style, the required rule and the pattern
        /// rule are applied in that order, all in the NewUser group.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control56(global::DevExpress.Web.ASPxEditors.ValidationSettings @__ctrl) {
            @__ctrl.CausesValidation = true;
            @__ctrl.ErrorDisplayMode = global::DevExpress.Web.ASPxEditors.ErrorDisplayMode.ImageWithText;
            @__ctrl.ErrorTextPosition = global::DevExpress.Web.ASPxClasses.ErrorTextPosition.Left;
            @__ctrl.EnableCustomValidation = true;
            @__ctrl.RequiredField.IsRequired = true;
            @__ctrl.SetFocusOnError = true;
            @__ctrl.ValidateOnLeave = false;
            @__ctrl.ValidationGroup = "NewUser";
            this.@__BuildControl__control57(@__ctrl.ErrorFrameStyle);
            this.@__BuildControl__control59(@__ctrl.RequiredField);
            this.@__BuildControl__control60(@__ctrl.RegularExpression);
        }
        
        /// <summary>
        /// Email box, published as 'tbEmailAddress'.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxTextBox @__BuildControlASPxTextBoxEmailAddress() {
            global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
            
            #line 111 "..\..\CreateUser.aspx"
            this.ASPxTextBoxEmailAddress = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxTextBoxEmailAddress";
            @__ctrl.ToolTip = "Your email address.";
            // TabIndex 4 is also the contact-number box's value. When tab indexes are equal,
            // browsers follow document order, so the contact number is reached first.
            @__ctrl.TabIndex = ((short)(4));
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Percentage(100);
            @__ctrl.ClientInstanceName = "tbEmailAddress";
            this.@__BuildControl__control56(@__ctrl.ValidationSettings);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 15258;
            parameters[3] = 1514;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the email row and opens the label cell of the password row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control61() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                </tr>\r\n                                                <tr>\r\n                                                    <td>\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 16772;
            parameters[3] = 284;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Bold caption for the first password row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabelPassword1() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            
            #line 116 "..\..\CreateUser.aspx"
            this.ASPxLabelPassword1 = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxLabelPassword1";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Password:";
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 17056;
            parameters[3] = 162;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the password label cell and opens its editor cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control62() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                    <td>\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 17218;
            parameters[3] = 175;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Required rule for the first password box, its only rule.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control64(global::DevExpress.Web.ASPxEditors.RequiredFieldValidationPattern @__ctrl) {
            @__ctrl.ErrorText = "Password is required.";
            @__ctrl.IsRequired = true;
        }
        
        /// <summary>
        /// Zero left padding for the password box's error text.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control66(global::DevExpress.Web.ASPxClasses.Paddings @__ctrl) {
            @__ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(0);
        }
        
        /// <summary>
        /// Error frame style for the password box: a 10-pixel font, with control66 supplying the
        /// padding.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control65(global::DevExpress.Web.ASPxEditors.ErrorFrameStyle @__ctrl) {
            @__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Parse("10px");
            this.@__BuildControl__control66(@__ctrl.ErrorTextPaddings);
        }
        
        /// <summary>
        /// Validation for the first password box: the NewUser group, the required rule and the
        /// error style, with no length or pattern rule.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control63(global::DevExpress.Web.ASPxEditors.ValidationSettings @__ctrl) {
            @__ctrl.EnableCustomValidation = true;
            @__ctrl.SetFocusOnError = true;
            @__ctrl.ErrorDisplayMode = global::DevExpress.Web.ASPxEditors.ErrorDisplayMode.ImageWithText;
            @__ctrl.ErrorTextPosition = global::DevExpress.Web.ASPxClasses.ErrorTextPosition.Left;
            @__ctrl.CausesValidation = true;
            @__ctrl.ValidateOnLeave = false;
            @__ctrl.ValidationGroup = "NewUser";
            this.@__BuildControl__control64(@__ctrl.RequiredField);
            this.@__BuildControl__control65(@__ctrl.ErrorFrameStyle);
        }
        
        /// <summary>
        /// First password box at TabIndex 5. The client instance name 'tbPassword1' is what the
        /// repeat box's validation script reads.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxTextBox @__BuildControlASPxTextBoxPassword1() {
            global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
            
            #line 120 "..\..\CreateUser.aspx"
            this.ASPxTextBoxPassword1 = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxTextBoxPassword1";
            // Password mode renders a masked input, so the typed text is not shown on screen.
            @__ctrl.Password = true;
            @__ctrl.ToolTip = "Create a password please.";
            @__ctrl.TabIndex = ((short)(5));
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Percentage(100);
            @__ctrl.ClientInstanceName = "tbPassword1";
            this.@__BuildControl__control63(@__ctrl.ValidationSettings);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 17393;
            parameters[3] = 1217;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the password row and opens the label cell of the repeat row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control67() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                </tr>\r\n                                                <tr>\r\n                                                    <td>\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 18610;
            parameters[3] = 284;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Caption for the repeat-password row, linked to its text box through AssociatedControlID.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabelPassword2() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            
            #line 125 "..\..\CreateUser.aspx"
            this.ASPxLabelPassword2 = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxLabelPassword2";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Password again please:";
            // The ID named here is the repeat box's server ID, which is built two steps later in
            // the same container. The label uses it to point at that box, so the two IDs have to
            // stay in step.
            @__ctrl.AssociatedControlID = "ASPxTextBoxPassword2";
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 18894;
            parameters[3] = 279;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the repeat label cell and opens its editor cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control68() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                    <td>\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 19173;
            parameters[3] = 175;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Required rule for the repeat box. It fires when the box is empty, before the match check
        /// in control73 matters.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control70(global::DevExpress.Web.ASPxEditors.RequiredFieldValidationPattern @__ctrl) {
            @__ctrl.ErrorText = "Please repeat your password.";
            @__ctrl.IsRequired = true;
        }
        
        /// <summary>
        /// Zero left padding for the repeat box's error text.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control72(global::DevExpress.Web.ASPxClasses.Paddings @__ctrl) {
            @__ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(0);
        }
        
        /// <summary>
        /// Error frame style for the repeat box: a 10-pixel font, with control72 supplying the
        /// padding.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control71(global::DevExpress.Web.ASPxEditors.ErrorFrameStyle @__ctrl) {
            @__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Parse("10px");
            this.@__BuildControl__control72(@__ctrl.ErrorTextPaddings);
        }
        
        /// <summary>
        /// Validation settings for the repeat box. Unlike most other boxes, it sets neither
        /// SetFocusOnError nor RequiredField.IsRequired here; the required rule comes only from
        /// control70.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control69(global::DevExpress.Web.ASPxEditors.ValidationSettings @__ctrl) {
            @__ctrl.CausesValidation = true;
            @__ctrl.EnableCustomValidation = true;
            @__ctrl.ErrorDisplayMode = global::DevExpress.Web.ASPxEditors.ErrorDisplayMode.ImageWithText;
            @__ctrl.ErrorTextPosition = global::DevExpress.Web.ASPxClasses.ErrorTextPosition.Left;
            @__ctrl.ValidateOnLeave = false;
            @__ctrl.ValidationGroup = "NewUser";
            this.@__BuildControl__control70(@__ctrl.RequiredField);
            this.@__BuildControl__control71(@__ctrl.ErrorFrameStyle);
        }
        
        /// <summary>
        /// Client Validation handler for the repeat box. It marks the box invalid unless both
        /// password boxes, found by their client names, hold identical text. For example, 'abc1'
        /// and 'abc1' pass, while 'abc1' and 'abc2' fail. The comparison is exact, so a difference
        /// only in case also fails.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control73(global::DevExpress.Web.ASPxEditors.TextBoxClientSideEvents @__ctrl) {
            @__ctrl.Validation = "function(s, e) {\r\n                                                  e.isValid = (tbPassword1.GetText()==tbPassword2.GetText());\r\n                                                  }";
        }
        
        /// <summary>
        /// Repeat-password box at TabIndex 6, published as 'tbPassword2'. It is the only editor
        /// with a client Validation handler.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxTextBox @__BuildControlASPxTextBoxPassword2() {
            global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
            
            #line 129 "..\..\CreateUser.aspx"
            this.ASPxTextBoxPassword2 = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxTextBoxPassword2";
            @__ctrl.Password = true;
            @__ctrl.ToolTip = "Repeat your new password.";
            @__ctrl.TabIndex = ((short)(6));
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Percentage(100);
            @__ctrl.ClientInstanceName = "tbPassword2";
            // This ErrorText is set before control69 configures the other settings. control69 does
            // not touch ErrorText, so the message stays as written here.
            @__ctrl.ValidationSettings.ErrorText = "Passwords don\'t match";
            this.@__BuildControl__control69(@__ctrl.ValidationSettings);
            this.@__BuildControl__control73(@__ctrl.ClientSideEvents);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 19348;
            parameters[3] = 1465;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the repeat row, adds two spacer rows of non-breaking spaces, and opens the cell
        /// where testLabel sits.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control74() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                </tr>\r\n                                                <tr>\r\n                                                    <td>\r\n                                                        &nbsp;\r\n                                                    </td>\r\n                                                    <td>\r\n                                                        &nbsp;\r\n                                                    </td>\r\n                                                </tr>\r\n                                                <tr>\r\n                                                    <td>\r\n                                                        &nbsp;\r\n                                                    </td>\r\n                                                    <td>\r\n                                                        &nbsp;\r\n                                                    </td>\r\n                                                </tr>\r\n                                                <tr>\r\n                                                    <td>\r\n                                                        &nbsp;\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 20813;
            parameters[3] = 1290;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Carries the server's answer back to the client. No text is set here, and
        /// cbPanel_EndCallback in the head script reads its text after each callback, redirecting
        /// when the text is empty. ClientInstanceName equals the ID, so script reaches it as
        /// testLabel.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControltestLabel() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            
            #line 175 "..\..\CreateUser.aspx"
            this.testLabel = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "testLabel";
            @__ctrl.ClientInstanceName = "testLabel";
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 22103;
            parameters[3] = 150;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the testLabel cell and opens the cell that holds the Create Account button.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control75() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                    <td>\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 22253;
            parameters[3] = 175;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Click handler for Create Account. It validates every editor in the NewUser group and
        /// starts the cbPanel callback with argument 0 only when all of them pass. For example, an
        /// empty email box makes ValidateGroup return false, so no callback is sent.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control76(global::DevExpress.Web.ASPxEditors.ButtonClientSideEvents @__ctrl) {
            @__ctrl.Click = "function(s, e) { \r\n                                                            if(ASPxClientEdit.ValidateGroup('NewUser')) \r\n                                                            cbPanel.PerformCallback(0);\r\n                                                            }";
        }
        
        /// <summary>
        /// Create Account button, published to client script as 'btnCreateUser', which differs from
        /// its server ID. The only server round trip it causes is the callback started in
        /// control76.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxButton @__BuildControlbtnCreateAccount() {
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxButton();
            
            #line 179 "..\..\CreateUser.aspx"
            this.btnCreateAccount = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "btnCreateAccount";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Create Account";
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(161);
            // With AutoPostBack and UseSubmitBehavior both off, a click never submits the form, so
            // the client handler is the only path to the server.
            @__ctrl.AutoPostBack = false;
            @__ctrl.UseSubmitBehavior = false;
            @__ctrl.ClientInstanceName = "btnCreateUser";
            // Server-side validation is off because the click handler has already validated the
            // NewUser group on the client.
            @__ctrl.CausesValidation = false;
            @__ctrl.GroupName = "NewUser";
            this.@__BuildControl__control76(@__ctrl.ClientSideEvents);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 22428;
            parameters[3] = 983;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the button row and opens the first cell of the last row, where the Help button
        /// goes.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control77() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                </tr>\r\n                                                <tr>\r\n                                                    <td>\r\n                                                        &nbsp;\r\n                                                        ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 23411;
            parameters[3] = 348;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Icon shown on the Help button.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control78(global::DevExpress.Web.ASPxClasses.CheckedButtonImageProperties @__ctrl) {
            @__ctrl.Url = "~/Images/HelpNew.png";
        }
        
        /// <summary>
        /// Help click handler. It asks the NewUserRegistrationPopup client object for the window
        /// named 'helpWindow' and shows it. The string has to equal PopupWindow.Name in control88.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control79(global::DevExpress.Web.ASPxEditors.ButtonClientSideEvents @__ctrl) {
            @__ctrl.Click = "function(s, e) {\r\n                                                var help = NewUserRegistrationPopup.GetWindowByName('helpWindow');\r\n                                                NewUserRegistrationPopup.ShowWindow(help);\r\n                                                }";
        }
        
        /// <summary>
        /// Help button. It neither posts back nor validates, so it can open the help window even
        /// while the form holds invalid input.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxButton @__BuildControlbtnHelp() {
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxButton();
            
            #line 188 "..\..\CreateUser.aspx"
            this.btnHelp = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "btnHelp";
            @__ctrl.ClientInstanceName = "btnHelp";
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Help";
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(65);
            @__ctrl.AutoPostBack = false;
            @__ctrl.CausesValidation = false;
            @__ctrl.UseSubmitBehavior = false;
            @__ctrl.Theme = "Default";
            this.@__BuildControl__control78(@__ctrl.Image);
            this.@__BuildControl__control79(@__ctrl.ClientSideEvents);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 23759;
            parameters[3] = 865;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the Help row and the NewUserDetails table. The popup control built next follows
        /// the table inside PanelContent1.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control80() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                                                    </td>\r\n                                                    <td>\r\n                                                        &nbsp;\r\n                                                    </td>\r\n                                                </tr>\r\n                                            </table>\r\n\r\n    ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 24624;
            parameters[3] = 357;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Content area style of the popup: text aligned to the top-left, not bold.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control81(global::DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle @__ctrl) {
            @__ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left;
            @__ctrl.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Top;
            @__ctrl.Font.Bold = false;
        }
        
        /// <summary>
        /// Size-grip image of the resizable popup, 12 by 12 pixels.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control82(global::DevExpress.Web.ASPxClasses.ImageProperties @__ctrl) {
            @__ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(12);
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(12);
        }
        
        /// <summary>
        /// Whitespace literal that is the only content of PopupControlContentControl1.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control84() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n            ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 25658;
            parameters[3] = 14;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Default content container of the popup, which holds only whitespace. The help page is
        /// attached to the named window helpWindow through ContentUrl.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__BuildControlPopupControlContentControl1() {
            global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl();
            
            #line 192 "..\..\CreateUser.aspx"
            this.PopupControlContentControl1 = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PopupControlContentControl1";
            global::System.Web.UI.LiteralControl @__ctrl1 = this.@__BuildControl__control84();
            
            #line hidden
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 25577;
            parameters[3] = 129;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the popup's default content control to its ContentCollection.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control83(global::DevExpress.Web.ASPxClasses.ContentControlCollection @__ctrl) {
            global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl1 = this.@__BuildControlPopupControlContentControl1();
            
            #line hidden
            @__ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Header padding of the popup: 3 pixels top, 15 left, 6 right and 6 bottom.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control86(global::DevExpress.Web.ASPxClasses.Paddings @__ctrl) {
            @__ctrl.PaddingBottom = System.Web.UI.WebControls.Unit.Pixel(6);
            @__ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(15);
            @__ctrl.PaddingRight = System.Web.UI.WebControls.Unit.Pixel(6);
            @__ctrl.PaddingTop = System.Web.UI.WebControls.Unit.Pixel(3);
        }
        
        /// <summary>
        /// Popup header style: bold, medium size, centred, with padding from control86.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control85(global::DevExpress.Web.ASPxPopupControl.PopupWindowStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
            @__ctrl.Font.Size = System.Web.UI.WebControls.FontUnit.Medium;
            @__ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center;
            this.@__BuildControl__control86(@__ctrl.Paddings);
        }
        
        /// <summary>
        /// Empty content control for helpWindow. It is created without an ID and gets only the
        /// skin.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__BuildControl__control90() {
            global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl();
            @__ctrl.ApplyStyleSheetSkin(this);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 26278;
            parameters[3] = 82;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the empty content control to helpWindow's ContentCollection.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control89(global::DevExpress.Web.ASPxClasses.ContentControlCollection @__ctrl) {
            global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl1 = this.@__BuildControl__control90();
            
            #line hidden
            @__ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// The window that the Help button opens by name. Its body is loaded from
        /// ~/newUserHelp.html through ContentUrl. Unlike most builders, this one does not pass its
        /// control to the trace helper.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxPopupControl.PopupWindow @__BuildControl__control88() {
            global::DevExpress.Web.ASPxPopupControl.PopupWindow @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxPopupControl.PopupWindow();
            @__ctrl.Name = "helpWindow";
            @__ctrl.HeaderText = "New User Help";
            @__ctrl.ContentUrl = "~/newUserHelp.html";
            this.@__BuildControl__control89(@__ctrl.ContentCollection);
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds helpWindow to the popup's Windows collection; the client lookup by name searches
        /// this collection.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control87(global::DevExpress.Web.ASPxPopupControl.PopupWindowCollection @__ctrl) {
            global::DevExpress.Web.ASPxPopupControl.PopupWindow @__ctrl1 = this.@__BuildControl__control88();
            
            #line hidden
            @__ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Popup control placed inside PanelContent1, and so inside cbPanel. Its client name
        /// 'NewUserRegistrationPopup' is what the Help click handler uses. It is 412 pixels wide
        /// and can be dragged and resized.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__BuildControlASPxPopupControl1() {
            global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl();
            
            #line 187 "..\..\CreateUser.aspx"
            this.ASPxPopupControl1 = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "ASPxPopupControl1";
            @__ctrl.HeaderText = "New User Registration";
            @__ctrl.ClientInstanceName = "NewUserRegistrationPopup";
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(412);
            @__ctrl.DisappearAfter = 5000;
            @__ctrl.Left = 40;
            // Horizontal placement OutsideRight and vertical placement TopSides, each with a
            // 20-pixel offset, together with the Left and Top values set around them, decide where
            // the popup appears.
            @__ctrl.PopupHorizontalAlign = global::DevExpress.Web.ASPxClasses.PopupHorizontalAlign.OutsideRight;
            @__ctrl.PopupHorizontalOffset = 20;
            @__ctrl.PopupVerticalAlign = global::DevExpress.Web.ASPxClasses.PopupVerticalAlign.TopSides;
            @__ctrl.PopupVerticalOffset = 20;
            @__ctrl.Top = 20;
            @__ctrl.AllowDragging = true;
            @__ctrl.AllowResize = true;
            @__ctrl.Theme = "Default";
            // The helpers fill the content style, the grip image, the default content, the header
            // style and then the window list.
            this.@__BuildControl__control81(@__ctrl.ContentStyle);
            this.@__BuildControl__control82(@__ctrl.SizeGripImage);
            this.@__BuildControl__control83(@__ctrl.ContentCollection);
            this.@__BuildControl__control85(@__ctrl.HeaderStyle);
            this.@__BuildControl__control87(@__ctrl.Windows);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 24981;
            parameters[3] = 1484;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace literal that is PanelContent1's last child, after the popup.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control91() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n    \r\n    \r\n                                            ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 26465;
            parameters[3] = 58;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Content of cbPanel. It builds the whole sign-up table in reading order, alternating
        /// literal HTML with label and editor pairs: last name, first name, user name, contact
        /// number, email, password and password repeat, then testLabel, the Create Account and Help
        /// buttons, and finally the popup. Each child is added right after it is built, so the call
        /// order here is the render order, and moving a builder call moves its HTML.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxPanel.PanelContent @__BuildControlPanelContent1() {
            global::DevExpress.Web.ASPxPanel.PanelContent @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxPanel.PanelContent();
            
            #line 70 "..\..\CreateUser.aspx"
            this.PanelContent1 = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ID = "PanelContent1";
            global::System.Web.UI.LiteralControl @__ctrl1 = this.@__BuildControl__control29();
            
            #line hidden
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);

            #line 72 "..\..\CreateUser.aspx"
            // From here on, each label builder is followed by its row's editor, with a literal in
            // between that switches cells.
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl2 = this.@__BuildControlASPxLabelLastName();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl2);
            global::System.Web.UI.LiteralControl @__ctrl3 = this.@__BuildControl__control30();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl3);

            #line 76 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl4 = this.@__BuildControlASPxTextBoxLastName();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl4);
            global::System.Web.UI.LiteralControl @__ctrl5 = this.@__BuildControl__control35();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl5);

            #line 81 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl6 = this.@__BuildControlASPxLabelFirstName();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl6);
            global::System.Web.UI.LiteralControl @__ctrl7 = this.@__BuildControl__control36();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl7);

            #line 85 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl8 = this.@__BuildControlASPxTextBoxFirstName();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl8);
            global::System.Web.UI.LiteralControl @__ctrl9 = this.@__BuildControl__control41();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl9);

            #line 90 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl10 = this.@__BuildControlASPxLabelUserName();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl10);
            global::System.Web.UI.LiteralControl @__ctrl11 = this.@__BuildControl__control42();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl11);

            #line 94 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl12 = this.@__BuildControlASPxTextBoxUserName();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl12);
            global::System.Web.UI.LiteralControl @__ctrl13 = this.@__BuildControl__control48();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl13);

            #line 99 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl14 = this.@__BuildControlASPxLabelContactNumber();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl14);
            global::System.Web.UI.LiteralControl @__ctrl15 = this.@__BuildControl__control49();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl15);

            #line 103 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl16 = this.@__BuildControlASPxTextBoxContactNumber();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl16);
            global::System.Web.UI.LiteralControl @__ctrl17 = this.@__BuildControl__control54();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl17);

            #line 108 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl18 = this.@__BuildControlASPxLabelEmailAddress();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl18);
            global::System.Web.UI.LiteralControl @__ctrl19 = this.@__BuildControl__control55();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl19);

            #line 111 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl20 = this.@__BuildControlASPxTextBoxEmailAddress();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl20);
            global::System.Web.UI.LiteralControl @__ctrl21 = this.@__BuildControl__control61();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl21);

            #line 116 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl22 = this.@__BuildControlASPxLabelPassword1();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl22);
            global::System.Web.UI.LiteralControl @__ctrl23 = this.@__BuildControl__control62();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl23);

            #line 120 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl24 = this.@__BuildControlASPxTextBoxPassword1();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl24);
            global::System.Web.UI.LiteralControl @__ctrl25 = this.@__BuildControl__control67();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl25);

            #line 125 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl26 = this.@__BuildControlASPxLabelPassword2();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl26);
            global::System.Web.UI.LiteralControl @__ctrl27 = this.@__BuildControl__control68();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl27);

            #line 129 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl28 = this.@__BuildControlASPxTextBoxPassword2();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl28);
            global::System.Web.UI.LiteralControl @__ctrl29 = this.@__BuildControl__control74();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl29);

            #line 175 "..\..\CreateUser.aspx"
            // testLabel comes after the two spacer rows, so the callback's answer appears under
            // the password fields.
            global::DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl30 = this.@__BuildControltestLabel();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl30);
            global::System.Web.UI.LiteralControl @__ctrl31 = this.@__BuildControl__control75();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl31);

            #line 179 "..\..\CreateUser.aspx"
            // The Create Account button sits in the same row as testLabel, in the second column.
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl32 = this.@__BuildControlbtnCreateAccount();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl32);
            global::System.Web.UI.LiteralControl @__ctrl33 = this.@__BuildControl__control77();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl33);

            #line 188 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl34 = this.@__BuildControlbtnHelp();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl34);
            global::System.Web.UI.LiteralControl @__ctrl35 = this.@__BuildControl__control80();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl35);

            #line 187 "..\..\CreateUser.aspx"
            // The popup is added after the table is closed, so it does not sit inside any table
            // cell.
            global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl36 = this.@__BuildControlASPxPopupControl1();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl36);
            global::System.Web.UI.LiteralControl @__ctrl37 = this.@__BuildControl__control91();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl37);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 6992;
            parameters[3] = 19550;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Puts PanelContent1, and with it the whole form table, into cbPanel's panel collection.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control28(global::DevExpress.Web.ASPxPanel.PanelCollection @__ctrl) {
            global::DevExpress.Web.ASPxPanel.PanelContent @__ctrl1 = this.@__BuildControlPanelContent1();
            
            #line hidden
            @__ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Callback panel around the form. Its client name 'cbPanel' is what both client handlers
        /// call PerformCallback on, and its 315-by-296-pixel size sets the area the form occupies.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel @__BuildControlcbPanel() {
            global::DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel();
            
            #line 64 "..\..\CreateUser.aspx"
            this.cbPanel = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "cbPanel";
            @__ctrl.ClientInstanceName = "cbPanel";
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(315);
            // With HideContentOnCallback off, the form stays visible while a callback runs, and
            // the loading panel text is shown during that time.
            @__ctrl.HideContentOnCallback = false;
            @__ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(296);
            @__ctrl.LoadingPanelText = "Creating User…";
            this.@__BuildControl__control27(@__ctrl.ClientSideEvents);
            this.@__BuildControl__control28(@__ctrl.PanelCollection);
            // On this newly created panel the removal finds nothing to remove, so after these two
            // lines cbPanel_Callback is subscribed exactly once. It is the server handler for the
            // PerformCallback(0) calls from the client.
            @__ctrl.Callback -= new global::DevExpress.Web.ASPxClasses.CallbackEventHandlerBase(this.cbPanel_Callback);
            @__ctrl.Callback += new global::DevExpress.Web.ASPxClasses.CallbackEventHandlerBase(this.cbPanel_Callback);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 6477;
            parameters[3] = 20180;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace literal after cbPanel inside panelNewUserDetails.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control92() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                            ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 26657;
            parameters[3] = 30;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Content of the round panel, styled with the loginPanel CSS class. It wraps cbPanel
        /// between two whitespace literals.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxPanel.PanelContent @__BuildControlpanelNewUserDetails() {
            global::DevExpress.Web.ASPxPanel.PanelContent @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxPanel.PanelContent();
            
            #line 62 "..\..\CreateUser.aspx"
            this.panelNewUserDetails = @__ctrl;
            
            #line default
            #line hidden
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.CssClass = "loginPanel";
            @__ctrl.ID = "panelNewUserDetails";
            global::System.Web.UI.LiteralControl @__ctrl1 = this.@__BuildControl__control26();
            
            #line hidden
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);

            #line 64 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel @__ctrl2 = this.@__BuildControlcbPanel();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl2);
            global::System.Web.UI.LiteralControl @__ctrl3 = this.@__BuildControl__control92();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl3);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 6333;
            parameters[3] = 20373;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Puts panelNewUserDetails into the round panel's panel collection.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control25(global::DevExpress.Web.ASPxPanel.PanelCollection @__ctrl) {
            global::DevExpress.Web.ASPxPanel.PanelContent @__ctrl1 = this.@__BuildControlpanelNewUserDetails();
            
            #line hidden
            @__ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Outer border of the round panel: 1-pixel solid, in an equal-parts RGB grey of 139.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control93(global::DevExpress.Web.ASPxClasses.BorderWrapper @__ctrl) {
            @__ctrl.BorderColor = System.Drawing.Color.FromArgb(((int)(139)), ((int)(139)), ((int)(139)));
            @__ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid;
            @__ctrl.BorderWidth = System.Web.UI.WebControls.Unit.Pixel(1);
        }
        
        /// <summary>
        /// Round panel that frames the form, 350 by 206 pixels on a white background with the
        /// header text 'Club Name Here'. It holds panelNewUserDetails, which in turn holds cbPanel.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel @__BuildControlNewUserRoundPanel() {
            global::DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel @__ctrl;
            @__ctrl = new global::DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel();
            
            #line 61 "..\..\CreateUser.aspx"
            this.NewUserRoundPanel = @__ctrl;
            
            #line default
            #line hidden
            // SkinID is set before ApplyStyleSheetSkin, because that call chooses the skin by this
            // ID; assigned after the call, it would play no part in the skin lookup.
            @__ctrl.SkinID = "1";
            @__ctrl.ApplyStyleSheetSkin(this);
            @__ctrl.ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "NewUserRoundPanel";
            @__ctrl.HeaderText = "Club Name Here";
            @__ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(206);
            @__ctrl.Width = System.Web.UI.WebControls.Unit.Pixel(350);
            @__ctrl.Theme = "Default";
            @__ctrl.BackColor = System.Drawing.Color.White;
            // The styling helpers run in a fixed sequence: the header style, the six corner
            // images, the three header edge parts, then the content collection that holds the
            // form, and finally the outer border.
            this.@__BuildControl__control9(@__ctrl.HeaderStyle);
            this.@__BuildControl__control13(@__ctrl.TopLeftCorner);
            this.@__BuildControl__control14(@__ctrl.NoHeaderTopLeftCorner);
            this.@__BuildControl__control15(@__ctrl.TopRightCorner);
            this.@__BuildControl__control16(@__ctrl.NoHeaderTopRightCorner);
            this.@__BuildControl__control17(@__ctrl.BottomRightCorner);
            this.@__BuildControl__control18(@__ctrl.BottomLeftCorner);
            this.@__BuildControl__control19(@__ctrl.HeaderLeftEdge);
            this.@__BuildControl__control21(@__ctrl.HeaderContent);
            this.@__BuildControl__control23(@__ctrl.HeaderRightEdge);
            this.@__BuildControl__control25(@__ctrl.PanelCollection);
            this.@__BuildControl__control93(@__ctrl.Border);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 3920;
            parameters[3] = 22974;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the mainTable cell, row and table opened by control8, then the mainDiv, with line
        /// breaks in between.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control94() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n                </td>\r\n            </tr>\r\n        </table>\r\n        <br />\r\n        <br />\r\n        <br />\r\n    </div>\r\n\r\n    ");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 26894;
            parameters[3] = 128;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Server form holding everything interactive: the opening div and table text, the round
        /// panel and the closing text. Its ID 'form1' is set before any child is added.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlForm @__BuildControlform1() {
            global::System.Web.UI.HtmlControls.HtmlForm @__ctrl;
            @__ctrl = new global::System.Web.UI.HtmlControls.HtmlForm();
            
            #line 56 "..\..\CreateUser.aspx"
            this.form1 = @__ctrl;
            
            #line default
            #line hidden
            
            #line 56 "..\..\CreateUser.aspx"
            @__ctrl.ID = "form1";
            
            #line default
            #line hidden
            
            #line 57 "..\..\CreateUser.aspx"
            global::System.Web.UI.LiteralControl @__ctrl1 = this.@__BuildControl__control8();
            
            #line default
            #line hidden
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            
            #line 61 "..\..\CreateUser.aspx"
            global::DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel @__ctrl2 = this.@__BuildControlNewUserRoundPanel();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl2);
            global::System.Web.UI.LiteralControl @__ctrl3 = this.@__BuildControl__control94();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl3);
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 3721;
            parameters[3] = 23308;
            parameters[4] = false;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Last child of the page: closes the body and html elements that control2 and control7
        /// opened.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl @__BuildControl__control95() {
            global::System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new global::System.Web.UI.LiteralControl("\r\n</body>\r\n</html>\r\n");
            object[] parameters = new object[5];
            parameters[0] = @__ctrl;
            parameters[2] = 27029;
            parameters[3] = 20;
            parameters[4] = true;
            __PageInspector_SetTraceData(parameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Root of the build. It adds the page's five top-level children in render order: the
        /// doctype text, the head, the body-opening text, the form and the closing text.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlTree(createuser_aspx @__ctrl) {
            // Culture is set up before any control is created, so settings that depend on culture
            // are in place for every builder below.
            this.InitializeCulture();
            global::System.Web.UI.LiteralControl @__ctrl1 = this.@__BuildControl__control2();
            
            #line hidden
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            global::System.Web.UI.HtmlControls.HtmlHead @__ctrl2 = this.@__BuildControl__control3();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl2);
            global::System.Web.UI.LiteralControl @__ctrl3 = this.@__BuildControl__control7();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl3);

            #line 56 "..\..\CreateUser.aspx"
            global::System.Web.UI.HtmlControls.HtmlForm @__ctrl4 = this.@__BuildControlform1();
            
            #line default
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl4);
            global::System.Web.UI.LiteralControl @__ctrl5 = this.@__BuildControl__control95();
            
            #line hidden
            @__parser.AddParsedSubObject(@__ctrl5);
        }
        
        /// <summary>
        /// Per-instance setup, run in a required order: base initialisation, then the shared string
        /// resource pointer, then the whole control tree, then the cached file dependencies, and
        /// finally request validation.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            base.FrameworkInitialize();
            // The pointer is set before the tree is built, so the shared resource is already
            // attached when controls are created.
            this.SetStringResourcePointer(createuser_aspx.@__stringResource, 0);
            this.@__BuildControlTree(this);
            this.AddWrappedFileDependencies(createuser_aspx.@__fileDependencies);
            // Turns on request validation for the form, query string and cookie collections. The
            // checks run when those collections are read, so posted values containing markup are
            // rejected on first access rather than at this call.
            this.Request.ValidateInput();
        }
        
        /// <summary>
        /// Returns a fixed value that identifies this page type to the page framework; every
        /// instance returns the same number.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override int GetTypeHashCode() {
            return 949358155;
        }
        
        /// <summary>
        /// Passes the request to Page.ProcessRequest, which runs the page lifecycle, including
        /// FrameworkInitialize.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override void ProcessRequest(global::System.Web.HttpContext context) {
            base.ProcessRequest(context);
        }
        
        /// <summary>
        /// Filled once per application domain by the static initializer. It holds null when the
        /// tracing type or its SetTraceData method cannot be found, and then every
        /// __PageInspector_SetTraceData call does nothing.
        /// </summary>
        private static global::System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");
    }
}
#pragma warning restore 1591
