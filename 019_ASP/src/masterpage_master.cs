/*
 * Builds and renders the shared page shell that content pages fill: an HTML head with a title,
 * icon links, a content placeholder and inline style and script, and a form holding a script
 * manager, a club header label, a navigation bar, a login status link, a theme picker, an address
 * label, the main content placeholder and a timeout user control. FrameworkInitialize calls
 * __BuildControlTree. That method and the methods it calls each create and configure one control
 * or fragment, and their results are added as children in document order. Rendering goes through
 * __Render__control1, which writes fixed markup around the head and form children, picking them by
 * index. Most builders and the render method also pass data to optional trace hooks, which are
 * resolved once per type by reflection and skipped when they are absent.
 */
namespace ASP {
    using DevExpress.Web;
    using DevExpress.Web.ASPxClasses;
    using DevExpress.Web.ASPxCallback;
    using DevExpress.Web.ASPxCallbackPanel;
    using DevExpress.Web.ASPxClasses.Internal;
    using DevExpress.Web.ASPxEditors;
    using DevExpress.Web.ASPxMenu;
    using DevExpress.Web.ASPxNavBar;
    using DevExpress.Web.ASPxPopupControl;
    using DevExpress.Web.ASPxTabControl;
    using System;
    using System.Text.RegularExpressions;
    using System.Web;
    using System.Web.Security;
    using System.Web.UI;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls.Expressions;
    
    
    /// <summary>
    /// The control tree is created in FrameworkInitialize, so the builder methods below run once
    /// for each instance. Each builder stores its control in the matching instance field, such as
    /// head, form1 or cbSkins, before configuring it, so code elsewhere in the class can reach
    /// those controls by field.
    /// </summary>
    [System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public class masterpage_master : CalleRio.MasterPage {
        
        /// <summary>
        /// Holds the template a content page supplies for the head placeholder. __BuildControlhead
        /// overwrites it from ContentTemplates whenever that dictionary is not null, so a value set
        /// earlier through Template_head survives only while ContentTemplates is null.
        /// </summary>
        private System.Web.UI.ITemplate __Template_head;
        
        /// <summary>
        /// Holds the template for the main content placeholder. __BuildControlmainContent reloads
        /// it from ContentTemplates in the same way as the head template, so the same overwrite
        /// rule applies.
        /// </summary>
        private System.Web.UI.ITemplate __Template_mainContent;
        
        private static bool __initialized;
        
        /// <summary>
        /// Records the app-relative path of this master, against which "~/" URLs such as the icon
        /// href and the CSS file paths below are resolved. It also registers the placeholder names
        /// that content pages may target. The static flag is only ever switched from false to true.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public masterpage_master() {
            this.AppRelativeVirtualPath = "~/MasterPage.Master";
            if ((global::ASP.masterpage_master.__initialized == false)) {
                global::ASP.masterpage_master.__initialized = true;
            }
            // A content page can only supply Content for a name registered in this collection. A
            // placeholder added to the tree without a name here cannot be filled from a content
            // page.
            this.ContentPlaceHolders.Add("head");
            this.ContentPlaceHolders.Add("maincontent");
        }
        
        /// <summary>
        /// Typed view of the current request's profile. The cast throws InvalidCastException if the
        /// profile object is not a DefaultProfile, and it yields null if Context.Profile is null.
        /// </summary>
        protected global::System.Web.Profile.DefaultProfile Profile {
            get {
                return ((global::System.Web.Profile.DefaultProfile)(this.Context.Profile));
            }
        }
        
        /// <summary>
        /// Typed view of the running application object. The same cast rules apply: a null passes
        /// through, and an object of another type throws.
        /// </summary>
        protected global::ASP.global_asax ApplicationInstance {
            get {
                return ((global::ASP.global_asax)(this.Context.ApplicationInstance));
            }
        }
        
        /// <summary>
        /// Template slot for the head placeholder. TemplateInstance.Single declares that the
        /// template is instantiated once, so controls inside it can be referenced directly instead
        /// of through FindControl.
        /// </summary>
        [System.Web.UI.TemplateContainerAttribute(typeof(CalleRio.MasterPage))]
        [System.Web.UI.TemplateInstanceAttribute(System.Web.UI.TemplateInstance.Single)]
        public virtual System.Web.UI.ITemplate Template_head {
            get {
                return this.__Template_head;
            }
            set {
                this.__Template_head = value;
            }
        }
        
        /// <summary>
        /// Template slot for the main content placeholder, with the same single-instance rule as
        /// Template_head.
        /// </summary>
        [System.Web.UI.TemplateContainerAttribute(typeof(CalleRio.MasterPage))]
        [System.Web.UI.TemplateInstanceAttribute(System.Web.UI.TemplateInstance.Single)]
        public virtual System.Web.UI.ITemplate Template_mainContent {
            get {
                return this.__Template_mainContent;
            }
            set {
                this.__Template_mainContent = value;
            }
        }
        
        /// <summary>
        /// Creates the head's title element with no text of its own. It then reports the element to
        /// the trace hook before returning it to __BuildControl__control2.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlTitle __BuildControl__control3() {
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlTitle();
            // Across this file, the trace array holds the control, a null, two fixed integers and
            // a flag. The flag is false for server controls and true for literal markup fragments,
            // and the integers are passed through unchanged.
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(1506)),
                    ((int)(15)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }

        /// <summary>
        /// Looks up the tracing helper type by its assembly-qualified name. With throwOnError set
        /// to false, GetType returns null instead of throwing when the type or its assembly cannot
        /// be found. The method then returns null, and the wrapper that uses it does nothing. When
        /// the type exists, GetMethod returns the public method with that name, or null if there is
        /// none.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
            System.Type helpers = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=12.5.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", /*throwOnError*/false, /*ignoreCase*/false);
            if (helpers != null) {
                return helpers.GetMethod(helperName);
            }
            return null;
        }

        /// <summary>
        /// Calls the resolved static helper, which is why the target passed to Invoke is null. If
        /// the lookup failed at type initialization, the call is skipped, so building the page
        /// never depends on the tracing assembly. An exception thrown inside the helper arrives
        /// wrapped in TargetInvocationException.
        /// </summary>
        private void __PageInspector_SetTraceData(object[] parameters) {
            if (__PageInspector_SetTraceDataMethod != null) {
                __PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }

        /// <summary>
        /// Marks the start of a literal or code region in the render output. __Render__control1
        /// pairs every call to this with a later call to __PageInspector_EndRenderTracing.
        /// </summary>
        private void __PageInspector_BeginRenderTracing(object[] parameters) {
            if (__PageInspector_BeginRenderTracingMethod != null) {
                __PageInspector_BeginRenderTracingMethod.Invoke(null, parameters);
            }
        }

        /// <summary>
        /// Closes the region opened by the last call to __PageInspector_BeginRenderTracing. Like
        /// the other wrappers, it does nothing when the helper was not found.
        /// </summary>
        private void __PageInspector_EndRenderTracing(object[] parameters) {
            if (__PageInspector_EndRenderTracingMethod != null) {
                __PageInspector_EndRenderTracingMethod.Invoke(null, parameters);
            }
        }

        /// <summary>
        /// Builds the "shortcut icon" link. The rel and type values go through IAttributeAccessor
        /// because HtmlLink exposes only Href as a typed property. The "~/" in Href is resolved to
        /// a client URL when the link renders.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlLink __BuildControl__control4() {
            System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("rel", "shortcut icon");
            @__ctrl.Href = "~/images/favicon.ico";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("type", "image/x-icon");
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(1527)),
                    ((int)(75)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds a second link to the same icon file, with rel set to "icon" instead of "shortcut
        /// icon", so the head carries two icon links that differ only in rel.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlLink __BuildControl__control5() {
            System.Web.UI.HtmlControls.HtmlLink @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("rel", "icon");
            @__ctrl.Href = "~/images/favicon.ico";
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("type", "image/x-icon");
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(1608)),
                    ((int)(66)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace-only literal that becomes the head placeholder's default content when no
        /// content page fills it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control6() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            @__ctrl.Text = "\r\n    ";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(1729)),
                    ((int)(6)),
                    true};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the head placeholder, stores it in the head field and fills it in exactly one of
        /// two ways: from the content page's template, or from the default whitespace literal.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ContentPlaceHolder __BuildControlhead() {
            System.Web.UI.WebControls.ContentPlaceHolder @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ContentPlaceHolder();
            this.head = @__ctrl;
            @__ctrl.ID = "head";
            // ContentTemplates is null when no content templates were supplied to this master. A
            // missing "head" key yields null from the dictionary indexer, which falls through to
            // the default branch below.
            if ((this.ContentTemplates != null)) {
                this.__Template_head = ((System.Web.UI.ITemplate)(this.ContentTemplates["head"]));
            }
            // InstantiateInContentPlaceHolder creates the content page's controls inside this
            // placeholder. Otherwise the whitespace literal is added as its only child.
            if ((this.__Template_head != null)) {
                this.InstantiateInContentPlaceHolder(@__ctrl, this.__Template_head);
            }
            else {
                System.Web.UI.LiteralControl @__ctrl1;
                @__ctrl1 = this.__BuildControl__control6();
                System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
                @__parser.AddParsedSubObject(@__ctrl1);
            }
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(1680)),
                    ((int)(80)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Literal carrying the inline layout CSS and client script. It is added to the head after
        /// the placeholder, so its rules come later in source order than any styles a content page
        /// puts in its head content, and they win ties of equal specificity.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control7() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            // SetCurrentTheme is called from the theme combo box's client handler. It writes one
            // cookie whose value packs three pipe-separated pairs and sets the expiry 365 days
            // ahead: 365*24*60*60*1000 = 31,536,000,000 ms added to now. For theme "Aqua" the
            // value is "Theme=Aqua|Culture=en-US|SomethingElse=somethingelse". The culture is
            // always en-US in this function.
            @__ctrl.Text = @"
    <style type=""text/css"">
        .wrapper {
            width: 902px;
            text-align: left;
            margin: 0 auto 0 auto;
        }

        .header {
            clear: both;
            float: left;
            text-align: left;
            margin: 2px 10px;
            display: inline;
            width: 100%;
        }

        .navBar {
            float: left;
            text-align: left;
            margin: 2px 10px;
            display: inline;
            width: 180px;
        }

        .mainContent {
            float: left;
            text-align: left;
            margin: 2px 10px;
            display: inline;
        }

        .footer {
            clear: both;
            width: 100%;
            font-family: 'Comic Sans MS';
            font-size: small;
            font-weight: bold;
            text-align: center;
        }

        .auto-style3 {
            width: 100%;
        }

        .auto-style4 {
        }

        .auto-style5 {
        }
    </style>

    <script type=""text/javascript"">

        function SetCurrentTheme(theme) {
            var culture = ""en-US"";

            var d = new Date();
            d.setTime(d.getTime() + (365 * 24 * 60 * 60 * 1000));
            var expires = ""expires="" + d.toUTCString();

            var cookieString = ""Theme"" + ""="" + theme;
            cookieString += ""|Culture"" + ""="" + culture;
            cookieString += ""|SomethingElse"" + ""="" + ""somethingelse"";
            document.cookie = ""TortaTra="" + cookieString + ""; "" + expires;

            //alert(""values is "" + cookieString);
            //alert(""theme passed is "" + theme);
            //ThemeSelectorPopup.Hide();
            //PageMethods.ResetTheme(theme);
            //window.location.reload();
        }

        function GetCookie() {

            cookieString = ""Theme"" + ""="" + theme;
            cookieString += ""|Culture"" + ""="" + culture;
            cookieString += ""|SomethingElse"" + ""="" + ""somethingelse"";
            document.cookie = ""TortaTra="" + cookieString;


            alert(""GetCookie values is "" + cookieString);
            alert(""GetCookie theme passed is "" + theme);

        }

        function UpdateCurrentTheme(theme) {


        }
        function SaveCurrentThemeToCookies(theme) {
            alert(""Theme passed is "" + theme);


            var d = new Date();
            d.setTime(d.getTime() + (365 * 24 * 60 * 60 * 1000));
            var expires = ""expires="" + d.toUTCString();

            cookieString = ""Theme"" + ""="" + theme;
            cookieString += ""|Culture"" + ""="" + culture;
            cookieString += ""|SomethingElse"" + ""="" + ""somethingelse"";
            document.cookie = ""TortaTra="" + cookieString;

            alert(""Cookiestring is "" + cookieString);
            var cookiename = ""TortaTra"";
            alert(""CookieName is "" + cookieName);
            document.cookie = cookiename + ""="" + cookieString + ""; "" + d;
        }


    </script>


";
            // Reports the script and style literal with the literal flag set to true, like the
            // other markup fragments.
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(1760)),
                    ((int)(3079)),
                    true};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Assembles the head in this order: title, the two icon links, the head placeholder, then
        /// the style and script literal. The order of the AddParsedSubObject calls is the order in
        /// which the head's elements render.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlHead __BuildControl__control2() {
            System.Web.UI.HtmlControls.HtmlHead @__ctrl;
            // Being a server-side HtmlHead makes this control the page's Header. ASP.NET themes
            // and Page.Title use Header to place their links and title text.
            @__ctrl = new System.Web.UI.HtmlControls.HtmlHead("head");
            System.Web.UI.HtmlControls.HtmlTitle @__ctrl1;
            @__ctrl1 = this.__BuildControl__control3();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            System.Web.UI.HtmlControls.HtmlLink @__ctrl2;
            @__ctrl2 = this.__BuildControl__control4();
            @__parser.AddParsedSubObject(@__ctrl2);
            System.Web.UI.HtmlControls.HtmlLink @__ctrl3;
            @__ctrl3 = this.__BuildControl__control5();
            @__parser.AddParsedSubObject(@__ctrl3);
            System.Web.UI.WebControls.ContentPlaceHolder @__ctrl4;
            @__ctrl4 = this.__BuildControlhead();
            @__parser.AddParsedSubObject(@__ctrl4);
            System.Web.UI.LiteralControl @__ctrl5;
            @__ctrl5 = this.__BuildControl__control7();
            @__parser.AddParsedSubObject(@__ctrl5);
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(1479)),
                    ((int)(3367)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Leading whitespace inside the form, placed before the script manager.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control8() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            @__ctrl.Text = "\r\n        ";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(5026)),
                    ((int)(10)),
                    true};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the page's script manager. It is a child of the form and comes before every
        /// control that follows, so those controls find it when they register scripts. A page may
        /// hold only one ScriptManager, so pages using this master would add a ScriptManagerProxy
        /// rather than a second manager.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.ScriptManager __BuildControlScriptManager1() {
            System.Web.UI.ScriptManager @__ctrl;
            @__ctrl = new System.Web.UI.ScriptManager();
            this.ScriptManager1 = @__ctrl;
            @__ctrl.ID = "ScriptManager1";
            // EnablePageMethods exposes the current page's public static methods marked WebMethod
            // to client script through the PageMethods proxy. EnablePartialRendering lets
            // UpdatePanel controls refresh only their own region on an asynchronous postback.
            @__ctrl.EnablePageMethods = true;
            @__ctrl.EnablePartialRendering = true;
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(5036)),
                    ((int)(137)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the layout markup: the wrapper div, the outer table, a first row with a two-column
        /// cell, the header div and an inner table, ending inside the left cell where the club name
        /// label goes. Later literals (__BuildControl__control10, __BuildControl__control26 and
        /// __BuildControl__control28) close these tags, so the form's children must keep their
        /// current order for the HTML to stay balanced.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control9() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            @__ctrl.Text = "\r\n\r\n        <div id=\"wrapper\" class=\"wrapper\">\r\n            <table class=\"auto-style3\">\r\n                <" +
                "tr>\r\n                    <td class=\"auto-style4\" colspan=\"2\">\r\n                        " +
                "<div id=\"header\" class=\"header\">\r\n                            <table width=\"100%\">" +
                "\r\n                                <tr>\r\n                                    <td align" +
                "=\"left\">\r\n                                        ";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(5173)),
                    ((int)(410)),
                    true};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Club name label in bold, large Tahoma. ApplyStyleSheetSkin runs before the explicit
        /// settings, so values set here override those from a stylesheet theme skin. The text shown
        /// is its initial value.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel __BuildControlASPxLabelClubName() {
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabelClubName = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this.Page);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            ((System.Web.UI.Control)(@__ctrl)).ID = "ASPxLabelClubName";
            ((System.Web.UI.WebControls.WebControl)(@__ctrl)).Font.Bold = true;
            ((System.Web.UI.WebControls.WebControl)(@__ctrl)).Font.Names = new string[] {
                    "Tahoma"};
            ((System.Web.UI.WebControls.WebControl)(@__ctrl)).Font.Size = System.Web.UI.WebControls.FontUnit.Large;
            @__ctrl.Text = "ASPxLabelClubName";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(5583)),
                    ((int)(281)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the header cell, adds an empty right-aligned cell, then closes the inner table,
        /// the header div and the first row. It then opens the second row with a 200px left cell
        /// holding the leftNav div, where the navigation bar follows.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control10() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            @__ctrl.Text = "\r\n                                    </td>\r\n                                    <td" +
                " align=\"right\">&nbsp;</td>\r\n                                </tr>\r\n           " +
                "                 </table>\r\n                        </div>\r\n                    </t" +
                "d>\r\n                </tr>\r\n                <tr>\r\n                    <td class=" +
                "\"auto-style5\" valign=\"top\" width=\"200px\" align=\"left\">\r\n                        <d" +
                "iv id=\"leftNav\" class=\"navBar\" align=\"left\">\r\n                            ";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(5864)),
                    ((int)(479)),
                    true};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Item captioned "Group 0", the only item placed in the first group.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxNavBar.NavBarItem __BuildControl__control14() {
            DevExpress.Web.ASPxNavBar.NavBarItem @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxNavBar.NavBarItem();
            @__ctrl.Text = "Group 0";
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds that single item to the item collection passed in, which belongs to the group built
        /// in __BuildControl__control12.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control13(DevExpress.Web.ASPxNavBar.NavBarItemCollection @__ctrl) {
            DevExpress.Web.ASPxNavBar.NavBarItem @__ctrl1;
            @__ctrl1 = this.__BuildControl__control14();
            @__ctrl.Add(@__ctrl1);
        }
        
        /// <summary>
        /// Makes the header text of the given group header style bold.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control15(DevExpress.Web.ASPxNavBar.GroupHeaderStyle @__ctrl) {
            @__ctrl.Font.Bold = true;
        }
        
        /// <summary>
        /// First group, captioned "Groups". Its items and header style are objects the group owns,
        /// so the helper methods receive those objects rather than the group itself.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxNavBar.NavBarGroup __BuildControl__control12() {
            DevExpress.Web.ASPxNavBar.NavBarGroup @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxNavBar.NavBarGroup();
            @__ctrl.Text = "Groups";
            this.__BuildControl__control13(@__ctrl.Items);
            this.__BuildControl__control15(@__ctrl.HeaderStyle);
            return @__ctrl;
        }
        
        /// <summary>
        /// A group that starts collapsed and hidden. It sets no text and adds no items.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxNavBar.NavBarGroup __BuildControl__control16() {
            DevExpress.Web.ASPxNavBar.NavBarGroup @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxNavBar.NavBarGroup();
            @__ctrl.Expanded = false;
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        /// <summary>
        /// Configured exactly like __BuildControl__control16. It is a separate instance, so the bar
        /// ends up with three groups.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxNavBar.NavBarGroup __BuildControl__control17() {
            DevExpress.Web.ASPxNavBar.NavBarGroup @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxNavBar.NavBarGroup();
            @__ctrl.Expanded = false;
            @__ctrl.Visible = false;
            return @__ctrl;
        }
        
        /// <summary>
        /// Fills the bar's group collection in index order: "Groups" at index 0, then the two
        /// hidden groups at indexes 1 and 2.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control11(DevExpress.Web.ASPxNavBar.NavBarGroupCollection @__ctrl) {
            DevExpress.Web.ASPxNavBar.NavBarGroup @__ctrl1;
            @__ctrl1 = this.__BuildControl__control12();
            @__ctrl.Add(@__ctrl1);
            DevExpress.Web.ASPxNavBar.NavBarGroup @__ctrl2;
            @__ctrl2 = this.__BuildControl__control16();
            @__ctrl.Add(@__ctrl2);
            DevExpress.Web.ASPxNavBar.NavBarGroup @__ctrl3;
            @__ctrl3 = this.__BuildControl__control17();
            @__ctrl.Add(@__ctrl3);
        }
        
        /// <summary>
        /// Sets the bar's client ItemClick script, which runs in the browser without a postback.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control18(DevExpress.Web.ASPxNavBar.NavBarClientSideEvents @__ctrl) {
            // The handler acts only when the clicked item's group has the client name
            // 'Facilities'. If the current URL, with '..' appended, contains 'Default' (a
            // case-sensitive search), it calls PerformCallback on the client object cbPanel with
            // 'facilityChanged|<item name>|<item text>'. For example, item name "3" with text
            // "Pool" gives "facilityChanged|3|Pool". Otherwise it navigates to
            // Default.aspx?facility=<item name>, for example Default.aspx?facility=3.
            @__ctrl.ItemClick = "function(s, e) {\r\n                var groupSelected = e.item.group.name;\r\n                var referingPage = window.document.URL +'..';\r\n                \r\n                if(groupSelected == 'Facilities')\r\n                {\r\n                    if(referingPage.match('Default'))\r\n                    {\r\n                        var itemName = e.item.name.toString();\r\n                        var itemText = e.item.GetText();\r\n                        cbPanel.PerformCallback('facilityChanged' +'|' +itemName +'|' +itemText);\r\n                    }\r\n                     else\r\n                    {                       \r\n                        var facilityRequested = e.item.name.toString();\r\n                        window.location='Default.aspx?facility=' +facilityRequested;\r\n                        //var itemText = e.item.GetText();\r\n                        //cbPanel.PerformCallback('facilityChanged' +'|' +itemName +'|' +itemText);\r\n                    }         \r\n                }\r\n \t\r\n}";
        }
        
        /// <summary>
        /// Creates the main navigation bar, 150px wide and reachable in client script as
        /// mainNavBar.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxNavBar.ASPxNavBar __BuildControlASPxNavBarMain() {
            DevExpress.Web.ASPxNavBar.ASPxNavBar @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxNavBar.ASPxNavBar();
            this.ASPxNavBarMain = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this.Page);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            ((System.Web.UI.Control)(@__ctrl)).ID = "ASPxNavBarMain";
            // AllowSelectItem keeps the clicked item shown as selected, and AutoCollapse allows
            // only one group to stay expanded at a time. EnableClientSideAPI creates the full
            // client object, so script such as the ItemClick handler can call methods on items and
            // groups.
            @__ctrl.AllowSelectItem = true;
            @__ctrl.ClientInstanceName = "mainNavBar";
            @__ctrl.EnableClientSideAPI = true;
            @__ctrl.AutoCollapse = true;
            ((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = new System.Web.UI.WebControls.Unit(150D, System.Web.UI.WebControls.UnitType.Pixel);
            // The groups and the client events are set on separate objects that the bar owns, so
            // the order of these two calls does not matter.
            this.__BuildControl__control11(@__ctrl.Groups);
            this.__BuildControl__control18(@__ctrl.ClientSideEvents);
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(6343)),
                    ((int)(2164)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Line break between the navigation bar and the "Logged in as:" caption.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control19() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            @__ctrl.Text = @"
                            <br />
                            ";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(8507)),
                    ((int)(66)),
                    true};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Caption reachable in client script as testLabel. EnableDefaultAppearance is false, which
        /// turns off the library's built-in look, so the "labels" class from the CSS file at
        /// CssFilePath provides its styling.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel __BuildControlASPxLabel1() {
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabel1 = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this.Page);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            ((System.Web.UI.Control)(@__ctrl)).ID = "ASPxLabel1";
            @__ctrl.ClientInstanceName = "testLabel";
            ((System.Web.UI.WebControls.WebControl)(@__ctrl)).CssClass = "labels";
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).CssFilePath = "~/App_Themes/StyleSheet1.css";
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).EnableDefaultAppearance = false;
            @__ctrl.Text = "Logged in as:";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(8573)),
                    ((int)(303)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Two line breaks between the caption and the login status link.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control20() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            @__ctrl.Text = @"
                            <br />
                            <br />
                            ";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(8876)),
                    ((int)(102)),
                    true};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Shows a login or logout link depending on whether the current user is authenticated. The
        /// logout link uses the close icon image.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.LoginStatus __BuildControlLoginStatus1() {
            System.Web.UI.WebControls.LoginStatus @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.LoginStatus();
            this.LoginStatus1 = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this.Page);
            @__ctrl.ID = "LoginStatus1";
            // With RedirectToLoginPage, logging out signs the user out of forms authentication and
            // then sends the browser to the configured login page.
            @__ctrl.LogoutAction = System.Web.UI.WebControls.LogoutAction.RedirectToLoginPage;
            @__ctrl.LogoutImageUrl = "~/Images/icon_close.png";
            @__ctrl.LogoutPageUrl = "~/UserLogin.aspx";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(8978)),
                    ((int)(227)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Spacing breaks after the login status link.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control21() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            @__ctrl.Text = @"
                            <br />
                            <br />
                            ";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(9205)),
                    ((int)(102)),
                    true};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Four more line breaks before the theme picker caption.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control22() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            @__ctrl.Text = @"
                            <br />
                            <br />
                            <br />
                            <br />
                            ";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(9515)),
                    ((int)(174)),
                    true};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Caption shown above the theme combo box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblSelectTheme() {
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblSelectTheme = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this.Page);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            ((System.Web.UI.Control)(@__ctrl)).ID = "lblSelectTheme";
            @__ctrl.Text = "Select a theme:";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(9689)),
                    ((int)(119)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace between the caption and the combo box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control23() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            @__ctrl.Text = "\r\n                            ";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(9808)),
                    ((int)(30)),
                    true};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Client handler for a theme selection. It reads the selected item's value and passes it
        /// to SetCurrentTheme from the head script, which stores the value in the cookie.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control24(DevExpress.Web.ASPxEditors.ComboBoxClientSideEvents @__ctrl) {
            @__ctrl.SelectedIndexChanged = "function(s, e) {\r\n                        var sv = s.GetSelectedItem().value;\r\n" +
                "                       SetCurrentTheme(sv);\r\n                        \r\n                     \r\n\r\n}";
        }
        
        /// <summary>
        /// Creates the theme combo box, reachable in client script as cbSkins under the same name
        /// as its server ID.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxComboBox __BuildControlcbSkins() {
            DevExpress.Web.ASPxEditors.ASPxComboBox @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxComboBox();
            this.cbSkins = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this.Page);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            ((System.Web.UI.Control)(@__ctrl)).ID = "cbSkins";
            // With AutoPostBack on, a selection has two effects: the client handler writes the
            // cookie in the browser, and the page posts back so cbSkins_SelectedIndexChanged runs
            // on the server.
            @__ctrl.AutoPostBack = true;
            @__ctrl.ClientInstanceName = "cbSkins";
            ((System.Web.UI.Control)(@__ctrl)).EnableViewState = false;
            this.__BuildControl__control24(@__ctrl.ClientSideEvents);
            // Removing the handler before adding it keeps exactly one subscription, even if this
            // code ran twice on the same control. Removing a handler that is not attached does
            // nothing.
            @__ctrl.SelectedIndexChanged -= new System.EventHandler(this.cbSkins_SelectedIndexChanged);
            @__ctrl.SelectedIndexChanged += new System.EventHandler(this.cbSkins_SelectedIndexChanged);
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(9838)),
                    ((int)(1128)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Two line breaks between the theme picker and the address label.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control25() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            @__ctrl.Text = @"
                            <br />
                            <br />
                            ";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(10966)),
                    ((int)(102)),
                    true};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Address label styled the same way as ASPxLabel1, through the "labels" class with the
        /// default appearance off. "Club Address" is its initial text.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel __BuildControlASPxLabelClubAddress() {
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabelClubAddress = @__ctrl;
            ((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this.Page);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            ((System.Web.UI.Control)(@__ctrl)).ID = "ASPxLabelClubAddress";
            ((System.Web.UI.WebControls.WebControl)(@__ctrl)).CssClass = "labels";
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).CssFilePath = "~/App_Themes/StyleSheet1.css";
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).EnableDefaultAppearance = false;
            @__ctrl.Text = "Club Address";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(11068)),
                    ((int)(248)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds four breaks and a "Powered by" link that opens in a new window. It then closes the
        /// leftNav div and the left cell and opens the right cell with the content div that holds
        /// the main placeholder.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control26() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            @__ctrl.Text = "\r\n                            <br />\r\n                            <br />\r\n       " +
                "                     <br />\r\n                            <br />\r\n               " +
                "             Powered by <a href=\"http://www.vendor.example\" target=\"_blank\">TortaTra</" +
                "a>\r\n                        </div>\r\n                    </td>\r\n                " +
                "    <td align=\"left\" valign=\"top\">\r\n                        <div class=\"mainCont" +
                "ent\" id=\"content\" align=\"left\">\r\n                            ";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(11316)),
                    ((int)(468)),
                    true};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace used as the main placeholder's default content when no content page fills it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control27() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            @__ctrl.Text = "\r\n                            ";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(11840)),
                    ((int)(30)),
                    true};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the main content placeholder and stores it in the mainContent field. It follows
        /// the same either-or rule as the head placeholder.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.ContentPlaceHolder __BuildControlmainContent() {
            System.Web.UI.WebControls.ContentPlaceHolder @__ctrl;
            @__ctrl = new System.Web.UI.WebControls.ContentPlaceHolder();
            this.mainContent = @__ctrl;
            @__ctrl.ID = "mainContent";
            // Reads the template under the key "mainContent". When the key is absent or the
            // dictionary is null, the placeholder gets the whitespace literal instead.
            if ((this.ContentTemplates != null)) {
                this.__Template_mainContent = ((System.Web.UI.ITemplate)(this.ContentTemplates["mainContent"]));
            }
            if ((this.__Template_mainContent != null)) {
                this.InstantiateInContentPlaceHolder(@__ctrl, this.__Template_mainContent);
            }
            else {
                System.Web.UI.LiteralControl @__ctrl1;
                @__ctrl1 = this.__BuildControl__control27();
                System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
                @__parser.AddParsedSubObject(@__ctrl1);
            }
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(11784)),
                    ((int)(111)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds a break after the placeholder, closes the content div, the cell and the second row,
        /// and adds an empty two-column third row. It then closes the table and the wrapper div
        /// opened in __BuildControl__control9.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control28() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            @__ctrl.Text = @"
                            <br />
                        </div>
                    </td>
                </tr>
                <tr>
                    <td class=""auto-style5"" colspan=""2""></td>
                </tr>

            </table>

        </div>
        ";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(11895)),
                    ((int)(278)),
                    true};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the timeout user control, placed after all of the layout markup and stored in
        /// TimeoutControl1.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private timeoutcontrol_ascx __BuildControlTimeoutControl1() {
            timeoutcontrol_ascx @__ctrl;
            @__ctrl = new timeoutcontrol_ascx();
            this.TimeoutControl1 = @__ctrl;
            // InitializeAsUserControl connects the user control to this page and initializes it as
            // a control declared in markup. It must run before the control is used, so it comes
            // before the ID is set.
            @__ctrl.InitializeAsUserControl(this.Page);
            ((System.Web.UI.Control)(@__ctrl)).ID = "TimeoutControl1";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(12173)),
                    ((int)(58)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Trailing line breaks, the last child of the form.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control29() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl();
            @__ctrl.Text = @"
        <br />
        <br />
    ";
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(12231)),
                    ((int)(38)),
                    true};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Creates the form and adds its children in document order: the script manager, header
        /// label, navigation bar, caption, login status, theme picker, address label, main
        /// placeholder and timeout control, with literal markup between them. Moving a child also
        /// moves where it renders relative to the open table and div tags.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlForm __BuildControlform1() {
            System.Web.UI.HtmlControls.HtmlForm @__ctrl;
            @__ctrl = new System.Web.UI.HtmlControls.HtmlForm();
            this.form1 = @__ctrl;
            @__ctrl.ID = "form1";
            System.Web.UI.LiteralControl @__ctrl1;
            @__ctrl1 = this.__BuildControl__control8();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            System.Web.UI.ScriptManager @__ctrl2;
            @__ctrl2 = this.__BuildControlScriptManager1();
            @__parser.AddParsedSubObject(@__ctrl2);
            System.Web.UI.LiteralControl @__ctrl3;
            @__ctrl3 = this.__BuildControl__control9();
            @__parser.AddParsedSubObject(@__ctrl3);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl4;
            @__ctrl4 = this.__BuildControlASPxLabelClubName();
            @__parser.AddParsedSubObject(@__ctrl4);
            System.Web.UI.LiteralControl @__ctrl5;
            @__ctrl5 = this.__BuildControl__control10();
            @__parser.AddParsedSubObject(@__ctrl5);
            DevExpress.Web.ASPxNavBar.ASPxNavBar @__ctrl6;
            @__ctrl6 = this.__BuildControlASPxNavBarMain();
            @__parser.AddParsedSubObject(@__ctrl6);
            System.Web.UI.LiteralControl @__ctrl7;
            @__ctrl7 = this.__BuildControl__control19();
            @__parser.AddParsedSubObject(@__ctrl7);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl8;
            @__ctrl8 = this.__BuildControlASPxLabel1();
            @__parser.AddParsedSubObject(@__ctrl8);
            System.Web.UI.LiteralControl @__ctrl9;
            @__ctrl9 = this.__BuildControl__control20();
            @__parser.AddParsedSubObject(@__ctrl9);
            System.Web.UI.WebControls.LoginStatus @__ctrl10;
            @__ctrl10 = this.__BuildControlLoginStatus1();
            @__parser.AddParsedSubObject(@__ctrl10);
            System.Web.UI.LiteralControl @__ctrl11;
            @__ctrl11 = this.__BuildControl__control21();
            @__parser.AddParsedSubObject(@__ctrl11);
            System.Web.UI.LiteralControl @__ctrl12;
            @__ctrl12 = this.__BuildControl__control22();
            @__parser.AddParsedSubObject(@__ctrl12);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl13;
            @__ctrl13 = this.__BuildControllblSelectTheme();
            @__parser.AddParsedSubObject(@__ctrl13);
            System.Web.UI.LiteralControl @__ctrl14;
            @__ctrl14 = this.__BuildControl__control23();
            @__parser.AddParsedSubObject(@__ctrl14);
            DevExpress.Web.ASPxEditors.ASPxComboBox @__ctrl15;
            @__ctrl15 = this.__BuildControlcbSkins();
            @__parser.AddParsedSubObject(@__ctrl15);
            System.Web.UI.LiteralControl @__ctrl16;
            @__ctrl16 = this.__BuildControl__control25();
            @__parser.AddParsedSubObject(@__ctrl16);
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl17;
            @__ctrl17 = this.__BuildControlASPxLabelClubAddress();
            @__parser.AddParsedSubObject(@__ctrl17);
            System.Web.UI.LiteralControl @__ctrl18;
            @__ctrl18 = this.__BuildControl__control26();
            @__parser.AddParsedSubObject(@__ctrl18);
            System.Web.UI.WebControls.ContentPlaceHolder @__ctrl19;
            @__ctrl19 = this.__BuildControlmainContent();
            @__parser.AddParsedSubObject(@__ctrl19);
            System.Web.UI.LiteralControl @__ctrl20;
            @__ctrl20 = this.__BuildControl__control28();
            @__parser.AddParsedSubObject(@__ctrl20);
            timeoutcontrol_ascx @__ctrl21;
            @__ctrl21 = this.__BuildControlTimeoutControl1();
            @__parser.AddParsedSubObject(@__ctrl21);
            System.Web.UI.LiteralControl @__ctrl22;
            @__ctrl22 = this.__BuildControl__control29();
            @__parser.AddParsedSubObject(@__ctrl22);
            // Reports the whole form to the trace hook after all of its children have been added.
            object[] pageInspectorParameters = new object[] {
                    @__ctrl,
                    null,
                    ((int)(4994)),
                    ((int)(7282)),
                    false};
            this.__PageInspector_SetTraceData(pageInspectorParameters);
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the head at index 0 and the form at index 1. __Render__control1 reads them as
        /// Controls[0] and Controls[1], so adding any child ahead of them would shift the indexes
        /// and render the wrong controls.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControlTree(global::ASP.masterpage_master @__ctrl) {
            System.Web.UI.HtmlControls.HtmlHead @__ctrl1;
            @__ctrl1 = this.__BuildControl__control2();
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(@__ctrl1);
            System.Web.UI.HtmlControls.HtmlForm @__ctrl2;
            @__ctrl2 = this.__BuildControlform1();
            @__parser.AddParsedSubObject(@__ctrl2);
            // The delegate replaces the default child rendering with __Render__control1. As a
            // result, the doctype, html and body markup come only from that method.
            @__ctrl.SetRenderMethodDelegate(new System.Web.UI.RenderMethod(this.__Render__control1));
        }
        
        /// <summary>
        /// Writes the document in this order: the doctype and opening html tag, the head control,
        /// the opening body tag, a design-time script tag when one applies, the form, and the
        /// closing tags. Each literal write sits inside a begin and end trace pair.
        /// </summary>
        private void __Render__control1(System.Web.UI.HtmlTextWriter __w, System.Web.UI.Control parameterContainer) {
            object[] pageInspectorParameters = new object[] {
                    __w,
                    "/MasterPage.Master",
                    ((int)(1307)),
                    ((int)(172)),
                    true};
            // The trace region opened here covers only the literal write that follows. It is
            // closed before the head control renders itself.
            this.__PageInspector_BeginRenderTracing(pageInspectorParameters);
            __w.Write("\r\n<!DOCTYPE html PUBLIC \"-//W3C//DTD XHTML 1.0 Transitional//EN\" \"http://www.w3.org/" +
                    "TR/xhtml1/DTD/xhtml1-transitional.dtd\">\r\n<html xmlns=\"http://www.w3.org/1999/xhtml" +
                    "\">\r\n\r\n");
            object[] pageInspectorParameters1 = new object[] {
                    __w};
            this.__PageInspector_EndRenderTracing(pageInspectorParameters1);
            // Renders the HtmlHead added first in __BuildControlTree.
            parameterContainer.Controls[0].RenderControl(__w);
            object[] pageInspectorParameters2 = new object[] {
                    __w,
                    "/MasterPage.Master",
                    ((int)(4846)),
                    ((int)(16)),
                    true};
            this.__PageInspector_BeginRenderTracing(pageInspectorParameters2);
            __w.Write("\r\n\r\n<body>\r\n    ");
            object[] pageInspectorParameters3 = new object[] {
                    __w};
            this.__PageInspector_EndRenderTracing(pageInspectorParameters3);
            object[] pageInspectorParameters4 = new object[] {
                    __w,
                    "/MasterPage.Master",
                    ((int)(4862)),
                    ((int)(31)),
                    false};
            this.__PageInspector_BeginRenderTracing(pageInspectorParameters4);
            // DesignMode is true only when a designer hosts the control. The IntelliSense script
            // tag is written only there, never at run time.
            if (this.DesignMode) {
                object[] pageInspectorParameters5 = new object[] {
                        __w};
                this.__PageInspector_EndRenderTracing(pageInspectorParameters5);
                object[] pageInspectorParameters6 = new object[] {
                        __w,
                        "/MasterPage.Master",
                        ((int)(4893)),
                        ((int)(88)),
                        true};
                this.__PageInspector_BeginRenderTracing(pageInspectorParameters6);
                __w.Write("\r\n\r\n    <script src=\"ASPxScriptIntelliSense.js\" type=\"text/javascript\"></script" +
                        ">\r\n\r\n    ");
                object[] pageInspectorParameters7 = new object[] {
                        __w};
                this.__PageInspector_EndRenderTracing(pageInspectorParameters7);
                object[] pageInspectorParameters8 = new object[] {
                        __w,
                        "/MasterPage.Master",
                        ((int)(4981)),
                        ((int)(7)),
                        false};
                this.__PageInspector_BeginRenderTracing(pageInspectorParameters8);
            }
            object[] pageInspectorParameters9 = new object[] {
                    __w};
            this.__PageInspector_EndRenderTracing(pageInspectorParameters9);
            // Renders the form added second in __BuildControlTree, including every layout fragment
            // and control inside it.
            parameterContainer.Controls[1].RenderControl(__w);
            object[] pageInspectorParameters10 = new object[] {
                    __w,
                    "/MasterPage.Master",
                    ((int)(12276)),
                    ((int)(20)),
                    true};
            this.__PageInspector_BeginRenderTracing(pageInspectorParameters10);
            // Closes the body and html tags opened in the literal writes above.
            __w.Write("\r\n</body>\r\n</html>\r\n");
            object[] pageInspectorParameters11 = new object[] {
                    __w};
            this.__PageInspector_EndRenderTracing(pageInspectorParameters11);
        }
        
        /// <summary>
        /// Runs the base initialization first and then builds the tree, so the head, the form and
        /// all their children exist before the control's own lifecycle events begin.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            base.FrameworkInitialize();
            this.__BuildControlTree(this);
        }
        
        /// <summary>
        /// Static initializers run once per type, before first use. Each one looks up one helper by
        /// name and stores null if it is unavailable, after which the matching wrapper does
        /// nothing.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = __PageInspector_LoadHelper("SetTraceData");

        /// <summary>
        /// Resolved once per type in the same way, for use by __PageInspector_BeginRenderTracing.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_BeginRenderTracingMethod = __PageInspector_LoadHelper("BeginRenderTracing");

        /// <summary>
        /// Resolved once per type in the same way, for use by __PageInspector_EndRenderTracing.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_EndRenderTracingMethod = __PageInspector_LoadHelper("EndRenderTracing");
    }
}
