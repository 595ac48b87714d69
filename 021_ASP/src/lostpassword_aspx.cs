/*
 * Builds the server control tree for a lost-password page on top of a base page class that
 * supplies the control fields and the callback handler. FrameworkInitialize calls
 * __BuildControlTree, which assembles literal HTML, a head, and a form holding a rounded panel;
 * inside it a callback panel wraps a label, a membership-number text box, a submit button and a
 * popup. In the browser the button's click script validates the "ForgotPassword" group and, if
 * that passes, asks the callback panel for a callback that the base class's cbPanel_Callback
 * handles. Each build method constructs one control, configures it, reports it to an optional
 * tracing hook and returns it to its parent builder.
 */
namespace ASP {
    using System;
    using System.Web;
    using System.Web.Caching;
    using System.Web.Profile;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using DevExpress.Web;
    using DevExpress.Web.ASPxCallbackPanel;
    using DevExpress.Web.ASPxClasses;
    using DevExpress.Web.ASPxClasses.Internal;
    using DevExpress.Web.ASPxEditors;
    using DevExpress.Web.ASPxPanel;
    using DevExpress.Web.ASPxPopupControl;
    using DevExpress.Web.ASPxRoundPanel;
    
    
    /// <summary>
    /// Page handler class for ~/LostPassword.aspx. IRequiresSessionState gives requests read-write
    /// session access, and IHttpHandler lets the runtime call ProcessRequest directly.
    /// </summary>
    [System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()]
    public class lostpassword_aspx : CalleRio.LostPassword, System.Web.SessionState.IRequiresSessionState, System.Web.IHttpHandler {
        
        /// <summary>
        /// Set once the shared dependency list has been built, so later instances skip rebuilding
        /// it.
        /// </summary>
        private static bool @__initialized;
        
        /// <summary>
        /// Wrapped dependency list shared by all instances. The constructor produces it, and
        /// FrameworkInitialize attaches it to each instance.
        /// </summary>
        private static object @__fileDependencies;
        
        /// <summary>
        /// Sets the virtual path, fills the static dependency list on the first construction only,
        /// and raises the script timeout for the request.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public lostpassword_aspx() {
            string[] dependencies;
            this.AppRelativeVirtualPath = "~/LostPassword.aspx";
            // The static fields persist across requests, so only the first instance of this type
            // pays for GetWrappedFileDependencies; later instances reuse its result.
            if ((ASP.lostpassword_aspx.@__initialized == false)) {
                dependencies = new string[1];
                dependencies[0] = "~/LostPassword.aspx";
                ASP.lostpassword_aspx.@__fileDependencies = this.GetWrappedFileDependencies(dependencies);
                ASP.lostpassword_aspx.@__initialized = true;
            }
            // HttpServerUtility.ScriptTimeout is measured in seconds, so this value allows a very
            // long run before the request is timed out.
            this.Server.ScriptTimeout = 30000000;
        }
        
        /// <summary>
        /// Typed view of the current context's profile; the cast assumes the configured profile
        /// object is a DefaultProfile.
        /// </summary>
        protected System.Web.Profile.DefaultProfile Profile {
            get {
                return ((System.Web.Profile.DefaultProfile)(this.Context.Profile));
            }
        }
        
        /// <summary>
        /// Typed view of the running application instance, cast to the global_asax class.
        /// </summary>
        protected global_asax ApplicationInstance {
            get {
                return ((global_asax)(this.Context.ApplicationInstance));
            }
        }

        /// <summary>
        /// Emits the doctype and the opening html tag as fixed text; this is the first child added
        /// to the page.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control2() {
System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new System.Web.UI.LiteralControl("\r\n<!DOCTYPE html PUBLIC \"-//W3C//DTD XHTML 1.0 Transitional//EN\" \"http://www.w3.org/TR/xhtml1/DT" +
"D/xhtml1-transitional.dtd\">\r\n<html xmlns=\"http://www.w3.org/1999/xhtml\">\r\n");
// Hands the new control and fixed values to the tracing hook, which does nothing when no hook was
// found.
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 1028, 170, true});
            return @__ctrl;
        }

        /// <summary>
        /// Looks up the tracing helper type by its assembly-qualified name and returns the named
        /// public method, or null. Type.GetType is called with throwOnError false, so a missing
        /// assembly yields null rather than an exception. GetMethod likewise returns null when no
        /// such method exists.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_LoadHelper(string helperName) {
            var helperType = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStud" +
"io.Web.PageInspector.Tracing, Version=12.5.0.0, Culture=neutral, PublicKeyToke" +
"n=b03f5f7f11d50a3a", false, false);
            if ((helperType != null)) {
                return helperType.GetMethod(helperName);
            }
            return null;
        }

        /// <summary>
        /// Invokes the cached helper with a null target because it is a static method. If the
        /// lookup at type load failed, the field is null and the call is skipped.
        /// </summary>
        private void __PageInspector_SetTraceData(object[] parameters) {
            if ((ASP.lostpassword_aspx.__PageInspector_SetTraceDataMethod != null)) {
                ASP.lostpassword_aspx.__PageInspector_SetTraceDataMethod.Invoke(null, parameters);
            }
        }

        /// <summary>
        /// Empty title element for the head; its text is not set here.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlTitle @__BuildControl__control4() {
System.Web.UI.HtmlControls.HtmlTitle @__ctrl;
@__ctrl = new System.Web.UI.HtmlControls.HtmlTitle();
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 1225, 15, false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Stylesheet link to the theme folder's CSS, with rel and type written through
        /// IAttributeAccessor as plain attributes.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlLink @__BuildControl__control5() {
System.Web.UI.HtmlControls.HtmlLink @__ctrl;
@__ctrl = new System.Web.UI.HtmlControls.HtmlLink();
@__ctrl.Href = "App_Themes/StyleSheet1.css";
((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("rel", "stylesheet");
((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("type", "text/css");
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 1246, 75, false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Inline style block. It defines style1 as a 450-pixel width, used by the outer table, and
        /// style2 as full width, used by the yellow inner table.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control6() {
System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new System.Web.UI.LiteralControl("\r\n    <style type=\"text/css\">\r\n        .style1 {\r\n            width: 450px;\r\n        }\r" +
"\n\r\n        .style2 {\r\n            width: 100%;\r\n        }\r\n    </style>\r\n");
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 1321, 160, true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Builds the head element and adds its three children in order: title, stylesheet link,
        /// inline styles. The order matters because AddParsedSubObject appends, and rendering
        /// follows child order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlHead @__BuildControl__control3() {
System.Web.UI.HtmlControls.HtmlHead @__ctrl;
@__ctrl = new System.Web.UI.HtmlControls.HtmlHead("head");
System.Web.UI.HtmlControls.HtmlTitle @__ctrl1 = @__BuildControl__control4();
System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
@__parser.AddParsedSubObject(@__ctrl1);
System.Web.UI.HtmlControls.HtmlLink @__ctrl2 = @__BuildControl__control5();
@__parser.AddParsedSubObject(@__ctrl2);
System.Web.UI.LiteralControl @__ctrl3 = @__BuildControl__control6();
@__parser.AddParsedSubObject(@__ctrl3);
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 1198, 290, false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Text that opens the body before the form.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control7() {
System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new System.Web.UI.LiteralControl("\r\n<body>\r\n    ");
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 1488, 14, true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the centred outer table that frames the round panel, with an empty spacer row
        /// before the row that holds it.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control8() {
System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new System.Web.UI.LiteralControl("\r\n        <div>\r\n            <table align=\"center\" class=\"style1\">\r\n                <tr" +
">\r\n                    <td>&nbsp;\r\n                    </td>\r\n                </tr>\r" +
"\n                <tr>\r\n                    <td>\r\n                        ");
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 1534, 244, true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Content paddings for the round panel: 2 pixels on the left and 10 on top. Sides that are
        /// not set keep their defaults.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control9(DevExpress.Web.ASPxClasses.Paddings @__ctrl) {
@__ctrl.PaddingLeft = new System.Web.UI.WebControls.Unit(2d, System.Web.UI.WebControls.UnitType.Pixel);
@__ctrl.PaddingTop = new System.Web.UI.WebControls.Unit(10d, System.Web.UI.WebControls.UnitType.Pixel);
        }
        
        /// <summary>
        /// Whitespace placed before the callback panel inside the round panel's content.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control12() {
System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new System.Web.UI.LiteralControl("\r\n                                    ");
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 2088, 38, true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Opens the yellow inner table inside the callback panel; its first row spans two columns
        /// for the instruction label.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control14() {
System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new System.Web.UI.LiteralControl("\r\n                                                <table class=\"style2\" style=\"background-color: #FFFF66\" align=\"center\">\r\n                                                    <tr align=\"left\">\r\n                                                        <td colspan=\"2\">\r\n                                                            ");
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 2479, 328, true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Instruction label in the inner table's first row. ApplyStyleSheetSkin and theme
        /// application run before ID and Text are set, so the values assigned here take precedence
        /// over any skin values.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabel1() {
DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
@__ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
// Storing the control in the inherited field lets the base page's code reach it.
this.ASPxLabel1 = @__ctrl;
((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
((System.Web.UI.Control)(@__ctrl)).ID = "ASPxLabel1";
@__ctrl.Text = "Please enter your membership number below and then click the \'Request Details\' bu" +
"tton. We will email you your Username and Password immediately. ";
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 2807, 277, false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the label row and opens the second row, whose empty first cell puts the text box
        /// in the right column.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control15() {
System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new System.Web.UI.LiteralControl("\r\n                                                        </td>\r\n                                                    </tr>\r\n                                                    <tr align=\"left\">\r\n                                                        <td>&nbsp;\r\n                                                        </td>\r\n                                                        <td>\r\n                                                            ");
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 3084, 448, true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Removes left padding from the error text so it lines up with the edit box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control18(DevExpress.Web.ASPxClasses.Paddings @__ctrl) {
@__ctrl.PaddingLeft = new System.Web.UI.WebControls.Unit(0d, System.Web.UI.WebControls.UnitType.Pixel);
        }
        
        /// <summary>
        /// Error frame styling: a 10-pixel font, then the zero left padding applied to the error
        /// text paddings.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control17(DevExpress.Web.ASPxEditors.ErrorFrameStyle @__ctrl) {
((System.Web.UI.WebControls.Style)(@__ctrl)).Font.Size = new System.Web.UI.WebControls.FontUnit(new System.Web.UI.WebControls.Unit(10d, System.Web.UI.WebControls.UnitType.Pixel));
this.@__BuildControl__control18(@__ctrl.ErrorTextPaddings);
        }
        
        /// <summary>
        /// Required-field rule, with the message shown when the membership number is left empty.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control19(DevExpress.Web.ASPxEditors.RequiredFieldValidationPattern @__ctrl) {
((DevExpress.Web.ASPxEditors.ValidationPattern)(@__ctrl)).ErrorText = "* Your membership number is required.";
@__ctrl.IsRequired = true;
        }
        
        /// <summary>
        /// Validation settings for the membership-number box. Putting it in the "ForgotPassword"
        /// group ties it to the ValidateGroup call in the button script. With ValidateOnLeave
        /// false, the check runs only when the group is validated, not when the user leaves the
        /// box. Errors show an image and text above the editor, and focus moves back to the box on
        /// failure.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control16(DevExpress.Web.ASPxEditors.ValidationSettings @__ctrl) {
@__ctrl.CausesValidation = true;
@__ctrl.ErrorDisplayMode = DevExpress.Web.ASPxEditors.ErrorDisplayMode.ImageWithText;
@__ctrl.ErrorTextPosition = DevExpress.Web.ASPxClasses.ErrorTextPosition.Top;
// Custom validation is also enabled, so a handler attached to the editor's validation can add its
// own rule on top of the required check.
@__ctrl.EnableCustomValidation = true;
@__ctrl.RequiredField.IsRequired = true;
@__ctrl.SetFocusOnError = true;
@__ctrl.ValidateOnLeave = false;
@__ctrl.ValidationGroup = "ForgotPassword";
this.@__BuildControl__control17(@__ctrl.ErrorFrameStyle);
this.@__BuildControl__control19(@__ctrl.RequiredField);
        }
        
        /// <summary>
        /// Membership-number text box, 130 pixels wide and addressable in script as tbMembNumber.
        /// AutoPostBack is off, so typing never posts. Its onkeypress attribute returns false for
        /// key code 13, so pressing Enter in the box does not submit the form. The theme is set
        /// before the validation settings are filled in.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxTextBox @__BuildControltbMembNumber() {
DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
@__ctrl = new DevExpress.Web.ASPxEditors.ASPxTextBox();
this.tbMembNumber = @__ctrl;
((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
((System.Web.UI.Control)(@__ctrl)).ID = "tbMembNumber";
@__ctrl.Width = new System.Web.UI.WebControls.Unit(130d, System.Web.UI.WebControls.UnitType.Pixel);
@__ctrl.ToolTip = "Enter your membership number here.";
((DevExpress.Web.ASPxEditors.ASPxEditBase)(@__ctrl)).ClientInstanceName = "tbMembNumber";
((DevExpress.Web.ASPxEditors.ASPxEdit)(@__ctrl)).AutoPostBack = false;
((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("onkeypress", "return event.keyCode != 13");
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).Theme = "Aqua";
this.@__BuildControl__control16(((DevExpress.Web.ASPxEditors.ASPxEdit)(@__ctrl)).ValidationSettings);
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 3532, 1350, false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the text box row and opens the right-aligned button row, again with an empty
        /// first cell.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control20() {
System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new System.Web.UI.LiteralControl("\r\n                                                        </td>\r\n                                                    </tr>\r\n                                                    <tr align=\"right\">\r\n                                                        <td></td>\r\n                                                        <td>\r\n                                                            ");
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 4882, 385, true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Click script for the submit button. When the button's text reads 'Continue', the script
        /// replaces the current history entry with UserLogin.aspx, so Back does not return here.
        /// Otherwise it validates the 'ForgotPassword' group and starts a callback on cbPanel only
        /// if validation passes. Example: an empty box fails the required rule, the error appears,
        /// and no callback is sent.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control21(DevExpress.Web.ASPxEditors.ButtonClientSideEvents @__ctrl) {
@__ctrl.Click = "function(s, e) { \r\n                                                            var btnText=btnSubmit.GetText();\r\n                                                            if (btnText==\'Continue\') {\r\n                                                            window.location.replace(\'UserLogin.aspx\');\r\n                                                            }\r\n                                                            else {\r\n                                                            if (ASPxClientEdit.ValidateGroup(\'ForgotPassword\'))\r\n                                                            cbPanel.PerformCallback();\r\n                                                            }\r\n                                                         }";
        }
        
        /// <summary>
        /// Submit button that never posts the form itself: AutoPostBack, UseSubmitBehavior and
        /// CausesValidation are all off. All work happens in the client click script, which does
        /// its own group validation. ClientInstanceName matches the btnSubmit name the script reads
        /// the text from.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxButton @__BuildControlbtnSubmit() {
DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
@__ctrl = new DevExpress.Web.ASPxEditors.ASPxButton();
this.btnSubmit = @__ctrl;
((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
((System.Web.UI.Control)(@__ctrl)).ID = "btnSubmit";
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Font.Bold = true;
@__ctrl.Text = "Request Details";
@__ctrl.Width = new System.Web.UI.WebControls.Unit(150d, System.Web.UI.WebControls.UnitType.Pixel);
@__ctrl.AutoPostBack = false;
@__ctrl.ToolTip = "After entering your email address, click here.";
@__ctrl.ValidationGroup = "ForgotPassword";
@__ctrl.UseSubmitBehavior = false;
@__ctrl.CausesValidation = false;
@__ctrl.GroupName = "ForgotPassword";
@__ctrl.ClientInstanceName = "btnSubmit";
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).Theme = "Aqua";
this.@__BuildControl__control21(@__ctrl.ClientSideEvents);
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 5267, 1460, false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the button row and the inner table; the popup follows.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control22() {
System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new System.Web.UI.LiteralControl("\r\n                                                        </td>\r\n                                                    </tr>\r\n                                                </table>\r\n                                                ");
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 6727, 230, true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Aligns the popup's content to the top left.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control23(DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle @__ctrl) {
((DevExpress.Web.ASPxClasses.AppearanceStyleBase)(@__ctrl)).HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left;
((DevExpress.Web.ASPxClasses.AppearanceStyleBase)(@__ctrl)).VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Top;
        }
        
        /// <summary>
        /// Whitespace that is the popup content's only child.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control25() {
System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new System.Web.UI.LiteralControl("\r\n                                                        ");
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 7605, 58, true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Content container for the popup. It holds only whitespace, so the popup has no body
        /// content of its own from this tree.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__BuildControlPopupControlContentControl1() {
DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl;
@__ctrl = new DevExpress.Web.ASPxPopupControl.PopupControlContentControl();
this.PopupControlContentControl1 = @__ctrl;
((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
((System.Web.UI.Control)(@__ctrl)).ID = "PopupControlContentControl1";
System.Web.UI.LiteralControl @__ctrl1 = @__BuildControl__control25();
System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
@__parser.AddParsedSubObject(@__ctrl1);
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 7524, 173, false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the single content container to the popup's content collection.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control24(DevExpress.Web.ASPxClasses.ContentControlCollection @__ctrl) {
DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl1 = @__BuildControlPopupControlContentControl1();
((System.Web.UI.ControlCollection)(@__ctrl)).Add(@__ctrl1);
        }
        
        /// <summary>
        /// Header paddings for the popup: 3 pixels on top, 15 on the left, 6 on the right and 6 at
        /// the bottom.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control27(DevExpress.Web.ASPxClasses.Paddings @__ctrl) {
@__ctrl.PaddingBottom = new System.Web.UI.WebControls.Unit(6d, System.Web.UI.WebControls.UnitType.Pixel);
@__ctrl.PaddingLeft = new System.Web.UI.WebControls.Unit(15d, System.Web.UI.WebControls.UnitType.Pixel);
@__ctrl.PaddingRight = new System.Web.UI.WebControls.Unit(6d, System.Web.UI.WebControls.UnitType.Pixel);
@__ctrl.PaddingTop = new System.Web.UI.WebControls.Unit(3d, System.Web.UI.WebControls.UnitType.Pixel);
        }
        
        /// <summary>
        /// Applies those paddings to the popup's header style.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control26(DevExpress.Web.ASPxPopupControl.PopupWindowStyle @__ctrl) {
this.@__BuildControl__control27(((DevExpress.Web.ASPxClasses.AppearanceStyle)(@__ctrl)).Paddings);
        }
        
        /// <summary>
        /// Popup control with client name popupControl and appear and disappear delays of 200 and
        /// 1000. Its content style, content collection and header style are filled in that order,
        /// after the theme is set.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__BuildControlASPxPopupControl1() {
DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl;
@__ctrl = new DevExpress.Web.ASPxPopupControl.ASPxPopupControl();
this.ASPxPopupControl1 = @__ctrl;
((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
((System.Web.UI.Control)(@__ctrl)).ID = "ASPxPopupControl1";
@__ctrl.AppearAfter = 200;
((DevExpress.Web.ASPxPopupControl.ASPxPopupControlBase)(@__ctrl)).ClientInstanceName = "popupControl";
@__ctrl.DisappearAfter = 1000;
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).Theme = "Aqua";
this.@__BuildControl__control23(@__ctrl.ContentStyle);
this.@__BuildControl__control24(((DevExpress.Web.ASPxPopupControl.ASPxPopupControlBase)(@__ctrl)).ContentCollection);
this.@__BuildControl__control26(@__ctrl.HeaderStyle);
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 6957, 1170, false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Trailing whitespace that ends the callback panel's content.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control28() {
System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new System.Web.UI.LiteralControl("\r\n                                            ");
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 8127, 46, true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Content of the callback panel. Its children are added in display order: table opening,
        /// label, row markup, text box, row markup, button, table closing, popup, trailing
        /// whitespace. The label, text box, button and popup are each also stored in inherited
        /// fields by their own builders.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPanel.PanelContent @__BuildControlPanelContent1() {
DevExpress.Web.ASPxPanel.PanelContent @__ctrl;
@__ctrl = new DevExpress.Web.ASPxPanel.PanelContent();
this.PanelContent1 = @__ctrl;
((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
((System.Web.UI.Control)(@__ctrl)).ID = "PanelContent1";
System.Web.UI.LiteralControl @__ctrl1 = @__BuildControl__control14();
System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
@__parser.AddParsedSubObject(@__ctrl1);
DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl2 = @__BuildControlASPxLabel1();
@__parser.AddParsedSubObject(@__ctrl2);
System.Web.UI.LiteralControl @__ctrl3 = @__BuildControl__control15();
@__parser.AddParsedSubObject(@__ctrl3);
DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl4 = @__BuildControltbMembNumber();
@__parser.AddParsedSubObject(@__ctrl4);
System.Web.UI.LiteralControl @__ctrl5 = @__BuildControl__control20();
@__parser.AddParsedSubObject(@__ctrl5);
DevExpress.Web.ASPxEditors.ASPxButton @__ctrl6 = @__BuildControlbtnSubmit();
@__parser.AddParsedSubObject(@__ctrl6);
System.Web.UI.LiteralControl @__ctrl7 = @__BuildControl__control22();
@__parser.AddParsedSubObject(@__ctrl7);
DevExpress.Web.ASPxPopupControl.ASPxPopupControl @__ctrl8 = @__BuildControlASPxPopupControl1();
@__parser.AddParsedSubObject(@__ctrl8);
System.Web.UI.LiteralControl @__ctrl9 = @__BuildControl__control28();
@__parser.AddParsedSubObject(@__ctrl9);
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 2427, 5765, false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds the single content object to the callback panel's panel collection.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control13(DevExpress.Web.ASPxPanel.PanelCollection @__ctrl) {
DevExpress.Web.ASPxPanel.PanelContent @__ctrl1 = @__BuildControlPanelContent1();
((System.Web.UI.ControlCollection)(@__ctrl)).Add(@__ctrl1);
        }
        
        /// <summary>
        /// Callback panel, 400 pixels wide and addressable as cbPanel. The button script uses that
        /// name to start callbacks.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel @__BuildControlcbPanel() {
DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel @__ctrl;
@__ctrl = new DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel();
this.cbPanel = @__ctrl;
((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
((System.Web.UI.Control)(@__ctrl)).ID = "cbPanel";
@__ctrl.Width = new System.Web.UI.WebControls.Unit(400d, System.Web.UI.WebControls.UnitType.Pixel);
@__ctrl.ClientInstanceName = "cbPanel";
// With HideContentOnCallback false, the current content stays visible while a callback is in
// progress.
@__ctrl.HideContentOnCallback = false;
this.@__BuildControl__control13(((DevExpress.Web.ASPxPanel.ASPxPanelContainerBase)(@__ctrl)).PanelCollection);
// Removing the handler before adding it means base.cbPanel_Callback is attached at most once; on a
// newly created control the removal has no effect.
@__ctrl.Callback -= new DevExpress.Web.ASPxClasses.CallbackEventHandlerBase(base.cbPanel_Callback);
@__ctrl.Callback += new DevExpress.Web.ASPxClasses.CallbackEventHandlerBase(base.cbPanel_Callback);
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 2126, 6189, false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Whitespace that follows the callback panel inside the round panel's content.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control29() {
System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new System.Web.UI.LiteralControl("\r\n                                ");
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 8315, 34, true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Unnamed content of the round panel: whitespace, the callback panel, whitespace. Unlike
        /// PanelContent1, it gets no ID and no field.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPanel.PanelContent @__BuildControl__control11() {
DevExpress.Web.ASPxPanel.PanelContent @__ctrl;
@__ctrl = new DevExpress.Web.ASPxPanel.PanelContent();
((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
System.Web.UI.LiteralControl @__ctrl1 = @__BuildControl__control12();
System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
@__parser.AddParsedSubObject(@__ctrl1);
DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel @__ctrl2 = @__BuildControlcbPanel();
@__parser.AddParsedSubObject(@__ctrl2);
System.Web.UI.LiteralControl @__ctrl3 = @__BuildControl__control29();
@__parser.AddParsedSubObject(@__ctrl3);
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 2055, 6313, false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Adds that content to the round panel's panel collection.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control10(DevExpress.Web.ASPxPanel.PanelCollection @__ctrl) {
DevExpress.Web.ASPxPanel.PanelContent @__ctrl1 = @__BuildControl__control11();
((System.Web.UI.ControlCollection)(@__ctrl)).Add(@__ctrl1);
        }
        
        /// <summary>
        /// Round panel that spans the full width of its cell. Its header text and content paddings
        /// are set before its content is added.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel @__BuildControlASPxRoundPanel1() {
DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel @__ctrl;
@__ctrl = new DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel();
this.ASPxRoundPanel1 = @__ctrl;
((System.Web.UI.Control)(@__ctrl)).ApplyStyleSheetSkin(this);
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
((System.Web.UI.Control)(@__ctrl)).ID = "ASPxRoundPanel1";
@__ctrl.HeaderText = "Club name here";
@__ctrl.Width = new System.Web.UI.WebControls.Unit(100d, System.Web.UI.WebControls.UnitType.Percentage);
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).Theme = "Aqua";
this.@__BuildControl__control9(@__ctrl.ContentPaddings);
this.@__BuildControl__control10(((DevExpress.Web.ASPxPanel.ASPxPanelContainerBase)(@__ctrl)).PanelCollection);
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 1778, 6686, false});
            return @__ctrl;
        }
        
        /// <summary>
        /// Closes the outer table and its div after the round panel.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control30() {
System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new System.Web.UI.LiteralControl("\r\n                    </td>\r\n                </tr>\r\n            </table>\r\n        </d" +
"iv>\r\n    ");
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 8464, 94, true});
            return @__ctrl;
        }
        
        /// <summary>
        /// Server form whose children are the outer table opening, the round panel and the closing
        /// markup, in that order.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlForm @__BuildControlform1() {
System.Web.UI.HtmlControls.HtmlForm @__ctrl;
@__ctrl = new System.Web.UI.HtmlControls.HtmlForm();
this.form1 = @__ctrl;
@__ctrl.ID = "form1";
System.Web.UI.LiteralControl @__ctrl1 = @__BuildControl__control8();
System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
@__parser.AddParsedSubObject(@__ctrl1);
DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel @__ctrl2 = @__BuildControlASPxRoundPanel1();
@__parser.AddParsedSubObject(@__ctrl2);
System.Web.UI.LiteralControl @__ctrl3 = @__BuildControl__control30();
@__parser.AddParsedSubObject(@__ctrl3);
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 1502, 7063, false});
            return @__ctrl;
        }

        /// <summary>
        /// Closes the body and html elements, the last child added to the page.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control31() {
System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new System.Web.UI.LiteralControl("\r\n</body>\r\n</html>\r\n");
__PageInspector_SetTraceData(new object[] {@__ctrl, null, 8565, 20, true});
            return @__ctrl;
        }

        /// <summary>
        /// Populates the page in order: doctype text, head, body opening, form, closing text.
        /// InitializeCulture runs before any child is built, so culture settings are in place when
        /// the controls are created.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControlTree(ASP.lostpassword_aspx @__ctrl) {
            this.InitializeCulture();
System.Web.UI.LiteralControl @__ctrl1 = @__BuildControl__control2();
System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
@__parser.AddParsedSubObject(@__ctrl1);
System.Web.UI.HtmlControls.HtmlHead @__ctrl2 = @__BuildControl__control3();
@__parser.AddParsedSubObject(@__ctrl2);
System.Web.UI.LiteralControl @__ctrl3 = @__BuildControl__control7();
@__parser.AddParsedSubObject(@__ctrl3);
System.Web.UI.HtmlControls.HtmlForm @__ctrl4 = @__BuildControlform1();
@__parser.AddParsedSubObject(@__ctrl4);
System.Web.UI.LiteralControl @__ctrl5 = @__BuildControl__control31();
@__parser.AddParsedSubObject(@__ctrl5);
        }
        
        /// <summary>
        /// Builds the control tree right after base initialization, then registers the shared file
        /// dependencies on this instance.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        protected override void FrameworkInitialize() {
            base.FrameworkInitialize();
            this.@__BuildControlTree(this);
            this.AddWrappedFileDependencies(ASP.lostpassword_aspx.@__fileDependencies);
            // ValidateInput marks the request's input collections to be checked for potentially
            // dangerous content when they are later read.
            this.Request.ValidateInput();
        }
        
        /// <summary>
        /// Returns a constant for this page type, so every instance reports the same value.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override int GetTypeHashCode() {
            return 1785198724;
        }
        
        /// <summary>
        /// Hands the request straight to the base page pipeline.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        public override void ProcessRequest(System.Web.HttpContext context) {
            base.ProcessRequest(context);
        }
        
        /// <summary>
        /// Resolved once when the type loads. It is null when the helper type or method is absent,
        /// which makes every tracing call do nothing.
        /// </summary>
        private static System.Reflection.MethodInfo __PageInspector_SetTraceDataMethod = ASP.lostpassword_aspx.__PageInspector_LoadHelper("SetTraceData");
    }
}
#pragma warning restore 1591
