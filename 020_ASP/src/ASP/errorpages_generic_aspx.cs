/*
 * Serves ~/ErrorPages/Generic.aspx, a page that reports that the request could not proceed, asks
 * the visitor to wait and refresh, and then to contact the Club. FrameworkInitialize builds the
 * tree through __BuildControlTree, which appends the doctype literal, a head holding a stylesheet
 * link and a titled HtmlTitle, the body opening, a form with the message, and the closing tags.
 * Each __BuildControl method returns its finished control to its caller and reports it to a
 * tracing helper that reflection may or may not find. The constructor caches the page's file
 * dependency in static fields that every instance reads back.
 */
namespace ASP {
    using System;
    using System.Security;
    using System.Security.Permissions;
    using System.Security.Principal;
    using System.Web;
    using System.Web.Caching;
    using System.Web.DynamicData;
    using System.Web.Profile;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using CalleRio;
    using System.Web.Routing;

    /// <summary>
    /// IRequiresSessionState gives the handler read-write session state; form1 is inherited and
    /// filled during the build.
    /// </summary>
    [global::System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public class errorpages_generic_aspx : global::CalleRio.ErrorPages.Generic, global::System.Web.SessionState.IRequiresSessionState, global::System.Web.IHttpHandler {
        
        /// <summary>
        /// Shared across instances: it gates the one-time dependency lookup in the constructor.
        /// </summary>
        static bool __initialized = false;
        
        /// <summary>
        /// An opaque value from GetWrappedFileDependencies, stored once and passed to
        /// AddWrappedFileDependencies by each instance.
        /// </summary>
        static object __fileDependencies;
        
        /// <summary>
        /// Each request's instance records its virtual path; only while __initialized is false are
        /// dependencies computed.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCode()]
        public errorpages_generic_aspx() {
            string[] dependencies;
            this.AppRelativeVirtualPath = "~/ErrorPages/Generic.aspx";
            if ((global::ASP.errorpages_generic_aspx.__initialized == false)) {
                dependencies = new string[1];
                // The page depends only on its own markup file.
                dependencies[0] = "~/ErrorPages/Generic.aspx";
                global::ASP.errorpages_generic_aspx.__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                global::ASP.errorpages_generic_aspx.__initialized = true;
            }
            // Set for every instance created.
            this.Server.ScriptTimeout = 30000000;
        }

        protected global::System.Web.Profile.DefaultProfile Profile {
            get {
                // A direct cast: a different profile type throws InvalidCastException, and null
                // stays null.
                return ((global::System.Web.Profile.DefaultProfile)(this.Context.Profile));
            }
        }

        protected global::ASP.global_asax ApplicationInstance {
            get {
                // Casts the application object to global_asax from Global.asax.cs, under the same
                // rules.
                return ((global::ASP.global_asax)(this.Context.ApplicationInstance));
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control2() {
            global::System.Web.UI.LiteralControl __ctrl;
            // Starts the document; the matching close tag comes only from control9.
            __ctrl = new global::System.Web.UI.LiteralControl("\r\n\r\n<!DOCTYPE html>\r\n\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n");
            // Hands the control and fixed values to the tracing helper, or does nothing if none
            // was loaded.
            this.__PageInspector_SetTraceData(new object[] {
                        __ctrl, null, 128, 68, true});
            return __ctrl;
        }


        private static global::System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
            // With throwOnError false, a missing tracing assembly yields null, so pages still
            // build without it.
            System.Type tracetype = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=12.5.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", false, false);
            if (tracetype != null) {
                // Null if the type has no public method of that name.
                return tracetype.GetMethod(helperName);
            }
            return null;
        }

        private void __PageInspector_SetTraceData(params object[] parameters) {
            // Guards every trace call; a null method means tracing is off.
            if (__PageInspector_SetTraceDataMethod != null) {
                // Invoked as a static method; failures inside it surface as
                // TargetInvocationException.
                __PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }

        /// <summary>
        /// Looked up once per type by its static initializer and shared by all instances.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlLink __BuildControl__control4() {
            global::System.Web.UI.HtmlControls.HtmlLink __ctrl;
            __ctrl = new global::System.Web.UI.HtmlControls.HtmlLink();
            // The ~ prefix is resolved to the application root when rendered.
            __ctrl.Href = "~/App_Themes/StyleSheet1.css";
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("rel", "stylesheet");
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("type", "text/css");
            // rel and type have no HtmlLink properties, so they are set as raw attributes.
            this.__PageInspector_SetTraceData(new object[] {
                        __ctrl, null, 223, 77, false});
            return __ctrl;
        }


        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control6() {
            global::System.Web.UI.LiteralControl __ctrl;
            // Text placed inside the title by control5.
            __ctrl = new global::System.Web.UI.LiteralControl("TortaTra Online Error Page");
            this.__PageInspector_SetTraceData(new object[] {
                        __ctrl, null, 313, 26, true});
            return __ctrl;
        }


        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlTitle __BuildControl__control5() {
            global::System.Web.UI.HtmlControls.HtmlTitle __ctrl;
            __ctrl = new global::System.Web.UI.HtmlControls.HtmlTitle();
            global::System.Web.UI.LiteralControl __ctrl6;
            // The text literal is built first and attached as the title's only child.
            __ctrl6 = this.__BuildControl__control6();
            global::System.Web.UI.IParserAccessor __parser = ((global::System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(__ctrl6);
            this.__PageInspector_SetTraceData(new object[] {
                        __ctrl, null, 306, 41, false});
            return __ctrl;
        }


        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlHead __BuildControl__control3() {
            global::System.Web.UI.HtmlControls.HtmlHead __ctrl;
            // The constructor argument names the tag to render.
            __ctrl = new global::System.Web.UI.HtmlControls.HtmlHead("head");
            global::System.Web.UI.HtmlControls.HtmlLink __ctrl4;
            // Order inside head: the stylesheet link renders before the title.
            __ctrl4 = this.__BuildControl__control4();
            global::System.Web.UI.IParserAccessor __parser = ((global::System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(__ctrl4);
            global::System.Web.UI.HtmlControls.HtmlTitle __ctrl5;
            __ctrl5 = this.__BuildControl__control5();
            __parser.AddParsedSubObject(__ctrl5);
            this.__PageInspector_SetTraceData(new object[] {
                        __ctrl, null, 196, 160, false});
            return __ctrl;
        }


        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control7() {
            global::System.Web.UI.LiteralControl __ctrl;
            // Opens body; the form must come after this piece.
            __ctrl = new global::System.Web.UI.LiteralControl("\r\n<body>\r\n    ");
            this.__PageInspector_SetTraceData(new object[] {
                        __ctrl, null, 356, 14, true});
            return __ctrl;
        }


        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control8() {
            global::System.Web.UI.LiteralControl __ctrl;
            // Fixed message text, unchanged from request to request.
            __ctrl = new global::System.Web.UI.LiteralControl("\r\n        <div style=\"font-family: Arial, Helvetica, sans-serif; background-color: #FF5050; text-align: left; left: 100px;\">\r\n            <br />\r\n            Unfortunately, TortaTra Online has encountered an error and cannot proceed with your request.<br />\r\n            <br />\r\n            We suggest you wait a few moments and try to refresh the page you were trying to connect to.<br />\r\n            <br />\r\n            If the problem remains, please contact the Club regarding your request and please advise them of this error.<br />\r\n            <br />\r\n            Thank you for your patience.\r\n            <br />\r\n        </div>\r\n    ");
            this.__PageInspector_SetTraceData(new object[] {
                        __ctrl, null, 402, 641, true});
            return __ctrl;
        }


        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.HtmlControls.HtmlForm __BuildControlform1() {
            global::System.Web.UI.HtmlControls.HtmlForm __ctrl;
            __ctrl = new global::System.Web.UI.HtmlControls.HtmlForm();
            // Keeps the form in the inherited form1 field for other code in the page.
            this.form1 = __ctrl;
            // Gives the form the ID "form1".
            __ctrl.ID = "form1";
            global::System.Web.UI.LiteralControl __ctrl8;
            __ctrl8 = this.__BuildControl__control8();
            global::System.Web.UI.IParserAccessor __parser = ((global::System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(__ctrl8);
            this.__PageInspector_SetTraceData(new object[] {
                        __ctrl, null, 370, 680, false});
            return __ctrl;
        }


        /// <summary>
        /// Closing tags; any control appended after this would render outside html.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control9() {
            global::System.Web.UI.LiteralControl __ctrl;
            __ctrl = new global::System.Web.UI.LiteralControl("\r\n</body>\r\n</html>\r\n");
            this.__PageInspector_SetTraceData(new object[] {
                        __ctrl, null, 1050, 20, true});
            return __ctrl;
        }

        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlTree(global::ASP.errorpages_generic_aspx @__ctrl) {
            // Runs before any control is built, so a culture set by an override applies
            // throughout.
            this.InitializeCulture();
            global::System.Web.UI.LiteralControl __ctrl2;
            __ctrl2 = this.__BuildControl__control2();
            global::System.Web.UI.IParserAccessor __parser = ((global::System.Web.UI.IParserAccessor)(@__ctrl));
            // Appending order is render order: doctype, head, body opening, form, then closing
            // tags.
            __parser.AddParsedSubObject(__ctrl2);
            global::System.Web.UI.HtmlControls.HtmlHead __ctrl3;
            __ctrl3 = this.__BuildControl__control3();
            __parser.AddParsedSubObject(__ctrl3);
            global::System.Web.UI.LiteralControl __ctrl7;
            __ctrl7 = this.__BuildControl__control7();
            __parser.AddParsedSubObject(__ctrl7);
            global::System.Web.UI.HtmlControls.HtmlForm __ctrl1;
            __ctrl1 = this.__BuildControlform1();
            __parser.AddParsedSubObject(__ctrl1);
            global::System.Web.UI.LiteralControl __ctrl9;
            __ctrl9 = this.__BuildControl__control9();
            __parser.AddParsedSubObject(__ctrl9);
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            // The base set-up must run before the tree is added.
            base.FrameworkInitialize();
            this.@__BuildControlTree(this);
            // Attaches the dependency value the constructor cached.
            this.AddWrappedFileDependencies(global::ASP.errorpages_generic_aspx.__fileDependencies);
            // Turns on checking for Form, QueryString and Cookies values read later in the
            // request, which throws HttpRequestValidationException on input judged dangerous.
            this.Request.ValidateInput();
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override int GetTypeHashCode() {
            // Returns one constant every time.
            return 331399669;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override void ProcessRequest(global::System.Web.HttpContext context) {
            // Handles the request entirely through the base implementation.
            base.ProcessRequest(context);
        }
    }
}
