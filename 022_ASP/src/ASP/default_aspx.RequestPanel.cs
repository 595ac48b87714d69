/*
 * Builds the server controls and literal HTML fragments of the booking-request panel on the
 * default page, plus a PayPal button and the fragments around it. Each private builder creates one
 * control or fragment, configures it and returns it. __BuildControl__control48 calls builders in a
 * fixed sequence and appends each result to one PanelContent, which __BuildControl__control47
 * places in the PanelCollection of the panel made by __BuildControlASPxPanelBookingRequest.
 * Builders for named controls also store the instance in the matching page field, so page code and
 * the buttons' client scripts reach the same controls. Warning CS1591 (missing XML doc comment) is
 * suppressed for the whole file and restored at its end.
 */
#pragma warning disable 1591

namespace ASP {
    
    
    /// <summary>
    ///default_aspx 的类
    ///</summary>
    public partial class default_aspx : global::CalleRio.Default, System.Web.SessionState.IRequiresSessionState, System.Web.IHttpAsyncHandler, System.Web.IHttpHandler {
/// <summary>
/// Creates the 170-pixel textbox for the second player's last name and returns it to
/// __BuildControl__control48, which adds it between the fragment that opens its table cell and the
/// fragment that closes it.
/// </summary>
private
 global::DevExpress.Web.ASPxEditors.ASPxTextBox
 __BuildControlASPxTB4PlayersLName2() {
global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
@__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
// Stores the new instance in the page field before any property is set, so page code reading
// ASPxTB4PlayersLName2 works with this exact control.
this.ASPxTB4PlayersLName2 = @__ctrl;
// The skin is applied first so the explicit ID, width, tooltip and client name set afterwards
// override any skin values; moving these calls below the assignments would let the skin overwrite
// them.
@__ctrl.ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
// The server ID is what page code and FindControl use, while the ClientInstanceName set just
// below, tb4PlayersL2, is the browser-side name the Clear button's script calls SetText on;
// renaming either one breaks the code that depends on it.
@__ctrl.ID = "ASPxTB4PlayersLName2";
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
((System.Web.UI.WebControls.WebControl)(@__ctrl)).ToolTip = "The second players last name.";
((DevExpress.Web.ASPxEditors.ASPxEditBase)(@__ctrl)).ClientInstanceName = "tb4PlayersL2";

// Every builder in this file fills the same five-slot array: slot 0 holds the control, slot 1 is
// left null, slots 2 and 3 hold integers and slot 4 holds a flag.
object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
// The integer pairs chain from one control to the next in build order: 25689 + 299 = 25988, which
// is the slot-2 value of the literal built next, so a control moved or inserted changes the values
// of its neighbours too.
__tracedata[2] = 25689;
__tracedata[3] = 299;
__tracedata[4] = false;
// The array is handed over before the control is returned, so it is recorded whether or not the
// caller goes on to add the control.
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Returns the literal that closes the second player's last-name cell and opens a left-aligned cell
/// 33% wide for the membership-number textbox.
/// </summary>
private
 global::System.Web.UI.LiteralControl
 __BuildControl__control66() {
global::System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new global::System.Web.UI.LiteralControl();

// The text is a fragment, not balanced HTML: it closes a tag opened by an earlier literal and
// opens one closed by a later literal, so it yields valid markup only in the exact sequence
// __BuildControl__control48 uses.
@__ctrl.Text = "\r\n" +
"                                                            </td>\r\n" +
"                                                            <td align=\"left\" width=\"33%\">\r\n" +
"                                                                ";


object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
// Slot 4 is true for every LiteralControl in this file and false for every other control.
__tracedata[2] = 25988;
__tracedata[3] = 224;
__tracedata[4] = true;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Creates the textbox for the second player's membership number, with the client name tb4PlayersN2
/// that the Clear button's script blanks.
/// </summary>
private
 global::DevExpress.Web.ASPxEditors.ASPxTextBox
 __BuildControlASPxTB4PlayersNumber2() {
global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
@__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
this.ASPxTB4PlayersNumber2 = @__ctrl;
@__ctrl.ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
// As with every textbox here, the width is 170 pixels, so the three columns of each player row
// line up.
@__ctrl.ID = "ASPxTB4PlayersNumber2";
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
((System.Web.UI.WebControls.WebControl)(@__ctrl)).ToolTip = "The second players membership number.";
((DevExpress.Web.ASPxEditors.ASPxEditBase)(@__ctrl)).ClientInstanceName = "tb4PlayersN2";

object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 26212;
__tracedata[3] = 308;
__tracedata[4] = false;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Ends the second player's row and opens the first cell of the third player's row.
/// </summary>
private
 global::System.Web.UI.LiteralControl
 __BuildControl__control67() {
global::System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new global::System.Web.UI.LiteralControl();

// Together with the matching fragment after the third player's number, this closes the number cell
// and the row and opens the first-name cell of the next row.
@__ctrl.Text = "\r\n" +
"                                                            </td>\r\n" +
"                                                        </tr>\r\n" +
"                                                        <tr>\r\n" +
"                                                            <td>\r\n" +
"                                                                ";


object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 26520;
__tracedata[3] = 324;
__tracedata[4] = true;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Creates the textbox for the third player's first name, with the client name tb4PlayersF3.
/// </summary>
private
 global::DevExpress.Web.ASPxEditors.ASPxTextBox
 __BuildControlASPxTB4PlayersFName3() {
global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
@__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
this.ASPxTB4PlayersFName3 = @__ctrl;
@__ctrl.ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
@__ctrl.ID = "ASPxTB4PlayersFName3";
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
((System.Web.UI.WebControls.WebControl)(@__ctrl)).ToolTip = "The third players first name.";
((DevExpress.Web.ASPxEditors.ASPxEditBase)(@__ctrl)).ClientInstanceName = "tb4PlayersF3";

object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 26844;
__tracedata[3] = 299;
__tracedata[4] = false;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Opens the cell for the third player's last name.
/// </summary>
private
 global::System.Web.UI.LiteralControl
 __BuildControl__control68() {
global::System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new global::System.Web.UI.LiteralControl();

// The third and fourth players' last-name cells use colspan="2", while the second player's row
// uses a single 33%-wide cell for the number; edits to one row do not carry over to the others.
@__ctrl.Text = "\r\n" +
"                                                            </td>\r\n" +
"                                                            <td colspan=\"2\">\r\n" +
"                                                                ";


object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 27143;
__tracedata[3] = 211;
__tracedata[4] = true;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Creates the textbox for the third player's last name, with the client name tb4PlayersL3.
/// </summary>
private
 global::DevExpress.Web.ASPxEditors.ASPxTextBox
 __BuildControlASPxTB4PlayersLName3() {
global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
@__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
this.ASPxTB4PlayersLName3 = @__ctrl;
@__ctrl.ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
@__ctrl.ID = "ASPxTB4PlayersLName3";
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
((System.Web.UI.WebControls.WebControl)(@__ctrl)).ToolTip = "The third players last name.";
((DevExpress.Web.ASPxEditors.ASPxEditBase)(@__ctrl)).ClientInstanceName = "tb4PlayersL3";

object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 27354;
__tracedata[3] = 298;
__tracedata[4] = false;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Closes the third player's last-name cell and opens a left-aligned cell for the membership
/// number.
/// </summary>
private
 global::System.Web.UI.LiteralControl
 __BuildControl__control69() {
global::System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new global::System.Web.UI.LiteralControl();

@__ctrl.Text = "\r\n" +
"                                                            </td>\r\n" +
"                                                            <td align=\"left\">\r\n" +
"                                                                ";


object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 27652;
__tracedata[3] = 212;
__tracedata[4] = true;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Creates the textbox for the third player's membership number, with the client name tb4PlayersN3.
/// </summary>
private
 global::DevExpress.Web.ASPxEditors.ASPxTextBox
 __BuildControlASPxTB4PlayersNumber3() {
global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
@__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
this.ASPxTB4PlayersNumber3 = @__ctrl;
@__ctrl.ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
@__ctrl.ID = "ASPxTB4PlayersNumber3";
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
((System.Web.UI.WebControls.WebControl)(@__ctrl)).ToolTip = "The third players membership number.";
((DevExpress.Web.ASPxEditors.ASPxEditBase)(@__ctrl)).ClientInstanceName = "tb4PlayersN3";

object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 27864;
__tracedata[3] = 307;
__tracedata[4] = false;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Same text as __BuildControl__control67: ends the third player's row and opens the first cell of
/// the fourth player's row.
/// </summary>
private
 global::System.Web.UI.LiteralControl
 __BuildControl__control70() {
global::System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new global::System.Web.UI.LiteralControl();

@__ctrl.Text = "\r\n" +
"                                                            </td>\r\n" +
"                                                        </tr>\r\n" +
"                                                        <tr>\r\n" +
"                                                            <td>\r\n" +
"                                                                ";


object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 28171;
__tracedata[3] = 324;
__tracedata[4] = true;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Creates the textbox for the fourth player's first name, with the client name tb4PlayersF4.
/// </summary>
private
 global::DevExpress.Web.ASPxEditors.ASPxTextBox
 __BuildControlASPxTB4PlayersFName4() {
global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
@__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
this.ASPxTB4PlayersFName4 = @__ctrl;
@__ctrl.ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
@__ctrl.ID = "ASPxTB4PlayersFName4";
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
((System.Web.UI.WebControls.WebControl)(@__ctrl)).ToolTip = "The fourth players first name.";
((DevExpress.Web.ASPxEditors.ASPxEditBase)(@__ctrl)).ClientInstanceName = "tb4PlayersF4";

object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 28495;
__tracedata[3] = 300;
__tracedata[4] = false;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Opens the two-column cell for the fourth player's last name, matching the third player's row.
/// </summary>
private
 global::System.Web.UI.LiteralControl
 __BuildControl__control71() {
global::System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new global::System.Web.UI.LiteralControl();

@__ctrl.Text = "\r\n" +
"                                                            </td>\r\n" +
"                                                            <td colspan=\"2\">\r\n" +
"                                                                ";


object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 28795;
__tracedata[3] = 211;
__tracedata[4] = true;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Creates the textbox for the fourth player's last name, with the client name tb4PlayersL4.
/// </summary>
private
 global::DevExpress.Web.ASPxEditors.ASPxTextBox
 __BuildControlASPxTB4PlayersLName4() {
global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
@__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
this.ASPxTB4PlayersLName4 = @__ctrl;
@__ctrl.ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
@__ctrl.ID = "ASPxTB4PlayersLName4";
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
((System.Web.UI.WebControls.WebControl)(@__ctrl)).ToolTip = "The fourth players last name.";
((DevExpress.Web.ASPxEditors.ASPxEditBase)(@__ctrl)).ClientInstanceName = "tb4PlayersL4";

object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 29006;
__tracedata[3] = 299;
__tracedata[4] = false;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Closes the fourth player's last-name cell and opens a left-aligned cell for the membership
/// number.
/// </summary>
private
 global::System.Web.UI.LiteralControl
 __BuildControl__control72() {
global::System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new global::System.Web.UI.LiteralControl();

@__ctrl.Text = "\r\n" +
"                                                            </td>\r\n" +
"                                                            <td align=\"left\">\r\n" +
"                                                                ";


object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 29305;
__tracedata[3] = 212;
__tracedata[4] = true;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Creates the textbox for the fourth player's membership number, with the client name
/// tb4PlayersN4, the last of the nine textboxes the Clear script blanks.
/// </summary>
private
 global::DevExpress.Web.ASPxEditors.ASPxTextBox
 __BuildControlASPxTB4PlayersNumber4() {
global::DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
@__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
this.ASPxTB4PlayersNumber4 = @__ctrl;
@__ctrl.ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
@__ctrl.ID = "ASPxTB4PlayersNumber4";
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
((System.Web.UI.WebControls.WebControl)(@__ctrl)).ToolTip = "The fourth players membership number.";
((DevExpress.Web.ASPxEditors.ASPxEditBase)(@__ctrl)).ClientInstanceName = "tb4PlayersN4";

object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 29517;
__tracedata[3] = 308;
__tracedata[4] = false;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Ends the last player row and opens a new row whose three-column cell, classed style2, holds the
/// Clear button.
/// </summary>
private
 global::System.Web.UI.LiteralControl
 __BuildControl__control73() {
global::System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new global::System.Web.UI.LiteralControl();

@__ctrl.Text = "\r\n" +
"                                                            </td>\r\n" +
"                                                        </tr>\r\n" +
"                                                        <tr>\r\n" +
"                                                            <td colspan=\"3\" align=\"left\" class=\"style2\">\r\n" +
"                                                                ";


object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 29825;
__tracedata[3] = 364;
__tracedata[4] = true;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Fills the Clear button's client-side Click handler, which runs in the browser with the sender s
/// and event arguments e.
/// </summary>
private
 void
 __BuildControl__control74(global::DevExpress.Web.ASPxEditors.ButtonClientSideEvents @__ctrl) {
// The script calls SetText('') on nine client objects, tb4PlayersF2 through tb4PlayersN4, one
// first name, last name and number for each of players two to four; it looks them up by
// ClientInstanceName, so any of those names changing makes the call fail in the browser.
@__ctrl.Click = "function(s, e) {\r\n" +
"\t//\tClear the textboxes\r\n" +
"\ttb4PlayersF2.SetText" +
"('');\r\n\ttb4PlayersL2.SetText('');\r\n\ttb4PlayersN2.SetText('');" +
"\r\n\ttb4PlayersF3.SetText('');\r\n\ttb4PlayersL3.SetText('');\r" +
"\n\ttb4PlayersN3.SetText('');\r\n\ttb4PlayersF4.SetText(" +
"'');\r\n\ttb4PlayersL4.SetText('');\r\n\ttb4PlayersN4.SetText" +
"('');\r\n\t\r\n}";
}

/// <summary>
/// Sets the hover style's font to not bold; since the button itself uses bold text, the label loses
/// its bold weight while the pointer is over it.
/// </summary>
private
 void
 __BuildControl__control75(global::DevExpress.Web.ASPxClasses.AppearanceSelectedStyle @__ctrl) {
@__ctrl.Font.Bold = false;
}

/// <summary>
/// Creates the 150-pixel Clear button, wires its client script and hover style, and returns it for
/// placement in the style2 cell.
/// </summary>
private
 global::DevExpress.Web.ASPxEditors.ASPxButton
 __BuildControlASPxButton4PlayersClear() {
global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
@__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxButton();
this.ASPxButton4PlayersClear = @__ctrl;
@__ctrl.ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
@__ctrl.ID = "ASPxButton4PlayersClear";
// With AutoPostBack off, a click only runs the client script and does not post the form back to
// the server.
@__ctrl.AutoPostBack = false;
@__ctrl.Text = "Clear Player Info.";
((System.Web.UI.WebControls.WebControl)(@__ctrl)).ToolTip = "Clear player\'s details.";
// Turning off submit behaviour keeps the button from acting as a form submit, so only its client
// script runs on click.
@__ctrl.UseSubmitBehavior = false;
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = new System.Web.UI.WebControls.Unit(150D, System.Web.UI.WebControls.UnitType.Pixel);
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Font.Bold = true;
// Both sub-builders change objects the button already owns, its ClientSideEvents and HoverStyle,
// instead of returning new ones.
__BuildControl__control74(@__ctrl.ClientSideEvents);
// Hover style is set after the button's own bold font, and the two are separate objects, so their
// order here does not matter.
__BuildControl__control75(@__ctrl.HoverStyle);

object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 30189;
// This control's pair is the widest leaf in the chain: 30189 + 1000 = 31189, the slot-2 value of
// the literal that follows it.
__tracedata[3] = 1000;
__tracedata[4] = false;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Closes the Clear button's cell and opens another three-column style2 cell for the Request
/// Booking button.
/// </summary>
private
 global::System.Web.UI.LiteralControl
 __BuildControl__control76() {
global::System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new global::System.Web.UI.LiteralControl();

@__ctrl.Text = "\r\n" +
"                                                            </td>\r\n" +
"                                                            <td align=\"left\" colspan=\"3\" class=\"style2\">\r\n" +
"                                                                ";


object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 31189;
__tracedata[3] = 239;
__tracedata[4] = true;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Fills the Request Booking button's client Click handler.
/// </summary>
private
 void
 __BuildControl__control77(global::DevExpress.Web.ASPxEditors.ButtonClientSideEvents @__ctrl) {
// The handler only calls Show() on the client object popupConfirmBookingRequest; no data is sent
// from this handler.
@__ctrl.Click = "function(s, e) {\r\n           popupConfirmBookingRequest.Show();\r\n                                  }";
}

/// <summary>
/// Same hover setting as the Clear button, so both buttons drop their bold text on hover.
/// </summary>
private
 void
 __BuildControl__control78(global::DevExpress.Web.ASPxClasses.AppearanceSelectedStyle @__ctrl) {
@__ctrl.Font.Bold = false;
}

/// <summary>
/// Creates the 150-pixel Request Booking button; like the Clear button it neither posts back nor
/// submits, and its click only opens the confirmation popup.
/// </summary>
private
 global::DevExpress.Web.ASPxEditors.ASPxButton
 __BuildControlASPxButtonRequestBooking() {
global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
@__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxButton();
this.ASPxButtonRequestBooking = @__ctrl;
@__ctrl.ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
@__ctrl.ID = "ASPxButtonRequestBooking";
@__ctrl.AutoPostBack = false;
// btnRequestBooking is the name client scripts use to reach this button.
@__ctrl.ClientInstanceName = "btnRequestBooking";
@__ctrl.Text = "Request Booking";
((System.Web.UI.WebControls.WebControl)(@__ctrl)).ToolTip = "Click to make your booking.";
@__ctrl.UseSubmitBehavior = false;
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = new System.Web.UI.WebControls.Unit(150D, System.Web.UI.WebControls.UnitType.Pixel);
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Font.Bold = true;
__BuildControl__control77(@__ctrl.ClientSideEvents);
__BuildControl__control78(@__ctrl.HoverStyle);

object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 31428;
__tracedata[3] = 846;
__tracedata[4] = false;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Closes the last cell, the last row and the table the panel's content opened.
/// </summary>
private
 global::System.Web.UI.LiteralControl
 __BuildControl__control79() {
global::System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new global::System.Web.UI.LiteralControl();

@__ctrl.Text = "\r\n" +
"                                                            </td>\r\n" +
"                                                        </tr>\r\n" +
"                                                    </table>\r\n" +
"                                                ";


object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 32274;
__tracedata[3] = 242;
__tracedata[4] = true;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Assembles the panel's whole content: 49 children added in a strictly alternating pattern,
/// starting and ending with a LiteralControl, with a label, combo box, textbox or button between
/// each pair of literals.
/// </summary>
private
 global::DevExpress.Web.ASPxPanel.PanelContent
 __BuildControl__control48() {
global::DevExpress.Web.ASPxPanel.PanelContent @__ctrl;
@__ctrl = new global::DevExpress.Web.ASPxPanel.PanelContent();
// Only the skin step runs for this container; it gets no ID and no stored field, so it is reached
// only through the panel's PanelCollection.
@__ctrl.ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
System.Web.UI.LiteralControl __ctrl1;
__ctrl1 = __BuildControl__control49();
// Children are added through IParserAccessor.AddParsedSubObject, the same path parsed markup
// takes, so each child lands in the content's control collection in the order added.
System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
// Order is significant: each literal holds the closing and opening table tags around the control
// added after it, so reordering or dropping a call breaks the rendered table.
__parser.AddParsedSubObject(__ctrl1);
DevExpress.Web.ASPxEditors.ASPxLabel __ctrl2;
__ctrl2 = __BuildControlASPxLabelToRequest();
__parser.AddParsedSubObject(__ctrl2);
System.Web.UI.LiteralControl __ctrl3;
__ctrl3 = __BuildControl__control50();
__parser.AddParsedSubObject(__ctrl3);
DevExpress.Web.ASPxEditors.ASPxLabel __ctrl4;
__ctrl4 = __BuildControlASPxLabelCourt();
__parser.AddParsedSubObject(__ctrl4);
System.Web.UI.LiteralControl __ctrl5;
__ctrl5 = __BuildControl__control51();
__parser.AddParsedSubObject(__ctrl5);
DevExpress.Web.ASPxEditors.ASPxComboBox __ctrl6;
__ctrl6 = __BuildControlASPxComboBoxCourt();
__parser.AddParsedSubObject(__ctrl6);
System.Web.UI.LiteralControl __ctrl7;
__ctrl7 = __BuildControl__control54();
__parser.AddParsedSubObject(__ctrl7);
DevExpress.Web.ASPxEditors.ASPxLabel __ctrl8;
__ctrl8 = __BuildControlASPxLbl();
__parser.AddParsedSubObject(__ctrl8);
System.Web.UI.LiteralControl __ctrl9;
__ctrl9 = __BuildControl__control55();
__parser.AddParsedSubObject(__ctrl9);
DevExpress.Web.ASPxEditors.ASPxLabel __ctrl10;
__ctrl10 = __BuildControlASPxLblHireDate();
__parser.AddParsedSubObject(__ctrl10);
System.Web.UI.LiteralControl __ctrl11;
__ctrl11 = __BuildControl__control56();
__parser.AddParsedSubObject(__ctrl11);
DevExpress.Web.ASPxEditors.ASPxLabel __ctrl12;
__ctrl12 = __BuildControlASPxLabelStartTime();
__parser.AddParsedSubObject(__ctrl12);
System.Web.UI.LiteralControl __ctrl13;
__ctrl13 = __BuildControl__control57();
__parser.AddParsedSubObject(__ctrl13);
DevExpress.Web.ASPxEditors.ASPxComboBox __ctrl14;
__ctrl14 = __BuildControlASPxComboBoxStartTime();
__parser.AddParsedSubObject(__ctrl14);
System.Web.UI.LiteralControl __ctrl15;
__ctrl15 = __BuildControl__control58();
__parser.AddParsedSubObject(__ctrl15);
DevExpress.Web.ASPxEditors.ASPxLabel __ctrl16;
__ctrl16 = __BuildControlASPxLabelLength();
__parser.AddParsedSubObject(__ctrl16);
System.Web.UI.LiteralControl __ctrl17;
__ctrl17 = __BuildControl__control59();
__parser.AddParsedSubObject(__ctrl17);
DevExpress.Web.ASPxEditors.ASPxComboBox __ctrl18;
__ctrl18 = __BuildControlASPxComboBoxHowLong();
__parser.AddParsedSubObject(__ctrl18);
System.Web.UI.LiteralControl __ctrl19;
__ctrl19 = __BuildControl__control60();
__parser.AddParsedSubObject(__ctrl19);
DevExpress.Web.ASPxEditors.ASPxLabel __ctrl20;
__ctrl20 = __BuildControlASPxLabel4Players();
__parser.AddParsedSubObject(__ctrl20);
System.Web.UI.LiteralControl __ctrl21;
__ctrl21 = __BuildControl__control61();
__parser.AddParsedSubObject(__ctrl21);
DevExpress.Web.ASPxEditors.ASPxLabel __ctrl22;
__ctrl22 = __BuildControlASPxLabel4PlayersFName();
__parser.AddParsedSubObject(__ctrl22);
System.Web.UI.LiteralControl __ctrl23;
__ctrl23 = __BuildControl__control62();
__parser.AddParsedSubObject(__ctrl23);
DevExpress.Web.ASPxEditors.ASPxLabel __ctrl24;
__ctrl24 = __BuildControlASPxLabel4PlayersLName();
__parser.AddParsedSubObject(__ctrl24);
System.Web.UI.LiteralControl __ctrl25;
__ctrl25 = __BuildControl__control63();
__parser.AddParsedSubObject(__ctrl25);
DevExpress.Web.ASPxEditors.ASPxLabel __ctrl26;
__ctrl26 = __BuildControlASPxLabel4PlayersNumber();
__parser.AddParsedSubObject(__ctrl26);
System.Web.UI.LiteralControl __ctrl27;
__ctrl27 = __BuildControl__control64();
__parser.AddParsedSubObject(__ctrl27);
DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl28;
__ctrl28 = __BuildControlASPxTB4PlayersFName2();
__parser.AddParsedSubObject(__ctrl28);
System.Web.UI.LiteralControl __ctrl29;
__ctrl29 = __BuildControl__control65();
__parser.AddParsedSubObject(__ctrl29);
DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl30;
__ctrl30 = __BuildControlASPxTB4PlayersLName2();
__parser.AddParsedSubObject(__ctrl30);
System.Web.UI.LiteralControl __ctrl31;
__ctrl31 = __BuildControl__control66();
__parser.AddParsedSubObject(__ctrl31);
DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl32;
__ctrl32 = __BuildControlASPxTB4PlayersNumber2();
__parser.AddParsedSubObject(__ctrl32);
System.Web.UI.LiteralControl __ctrl33;
__ctrl33 = __BuildControl__control67();
__parser.AddParsedSubObject(__ctrl33);
DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl34;
__ctrl34 = __BuildControlASPxTB4PlayersFName3();
__parser.AddParsedSubObject(__ctrl34);
System.Web.UI.LiteralControl __ctrl35;
__ctrl35 = __BuildControl__control68();
__parser.AddParsedSubObject(__ctrl35);
DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl36;
__ctrl36 = __BuildControlASPxTB4PlayersLName3();
__parser.AddParsedSubObject(__ctrl36);
System.Web.UI.LiteralControl __ctrl37;
__ctrl37 = __BuildControl__control69();
__parser.AddParsedSubObject(__ctrl37);
DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl38;
__ctrl38 = __BuildControlASPxTB4PlayersNumber3();
__parser.AddParsedSubObject(__ctrl38);
System.Web.UI.LiteralControl __ctrl39;
__ctrl39 = __BuildControl__control70();
__parser.AddParsedSubObject(__ctrl39);
DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl40;
__ctrl40 = __BuildControlASPxTB4PlayersFName4();
__parser.AddParsedSubObject(__ctrl40);
System.Web.UI.LiteralControl __ctrl41;
__ctrl41 = __BuildControl__control71();
__parser.AddParsedSubObject(__ctrl41);
DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl42;
__ctrl42 = __BuildControlASPxTB4PlayersLName4();
__parser.AddParsedSubObject(__ctrl42);
System.Web.UI.LiteralControl __ctrl43;
__ctrl43 = __BuildControl__control72();
__parser.AddParsedSubObject(__ctrl43);
DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl44;
__ctrl44 = __BuildControlASPxTB4PlayersNumber4();
__parser.AddParsedSubObject(__ctrl44);
System.Web.UI.LiteralControl __ctrl45;
__ctrl45 = __BuildControl__control73();
__parser.AddParsedSubObject(__ctrl45);
DevExpress.Web.ASPxEditors.ASPxButton __ctrl46;
__ctrl46 = __BuildControlASPxButton4PlayersClear();
__parser.AddParsedSubObject(__ctrl46);
System.Web.UI.LiteralControl __ctrl47;
__ctrl47 = __BuildControl__control76();
__parser.AddParsedSubObject(__ctrl47);
DevExpress.Web.ASPxEditors.ASPxButton __ctrl48;
__ctrl48 = __BuildControlASPxButtonRequestBooking();
__parser.AddParsedSubObject(__ctrl48);
System.Web.UI.LiteralControl __ctrl49;
__ctrl49 = __BuildControl__control79();
// The final literal closes the table, so it has to stay the last child.
__parser.AddParsedSubObject(__ctrl49);

object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
// The content's pair spans the pairs of its children: 17914 + 14621 = 32535, which exceeds 32274 +
// 242 = 32516, where the last child's pair ends.
__tracedata[2] = 17914;
__tracedata[3] = 14621;
__tracedata[4] = false;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Puts the single PanelContent built by __BuildControl__control48 into the panel's collection.
/// </summary>
private
 void
 __BuildControl__control47(global::DevExpress.Web.ASPxPanel.PanelCollection @__ctrl) {
// The content, with all its children, is fully built before it is added to the collection.
global::DevExpress.Web.ASPxPanel.PanelContent @__ctrl1;
@__ctrl1 = __BuildControl__control48();
((System.Web.UI.ControlCollection)(@__ctrl)).Add(@__ctrl1);
}

/// <summary>
/// Creates the 550-pixel booking-request panel, stores it in ASPxPanelBookingRequest and fills it
/// through __BuildControl__control47, which triggers the build of every control in its content.
/// </summary>
private
 global::DevExpress.Web.ASPxPanel.ASPxPanel
 __BuildControlASPxPanelBookingRequest() {
global::DevExpress.Web.ASPxPanel.ASPxPanel @__ctrl;
@__ctrl = new global::DevExpress.Web.ASPxPanel.ASPxPanel();
this.ASPxPanelBookingRequest = @__ctrl;
@__ctrl.ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
// After the ID, a literal style attribute of margin-left: 0px is added through IAttributeAccessor,
// and the width is fixed in pixels.
@__ctrl.ID = "ASPxPanelBookingRequest";
((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("Style", "margin-left: 0px");
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = new System.Web.UI.WebControls.Unit(550D, System.Web.UI.WebControls.UnitType.Pixel);
// The cast to ASPxPanelContainerBase reaches the PanelCollection the content is added to; the
// panel is only complete after this call returns.
__BuildControl__control47(((DevExpress.Web.ASPxPanel.ASPxPanelContainerBase)(@__ctrl)).PanelCollection);

object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 17658;
// 17658 + 14999 = 32657, the slot-2 value of __BuildControl__control80, the literal that follows
// this panel.
__tracedata[3] = 14999;
__tracedata[4] = false;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Closes the cell, row and table that hold the booking-request panel, then adds a line break and
/// blank lines before the next section.
/// </summary>
private
 global::System.Web.UI.LiteralControl
 __BuildControl__control80() {
global::System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new global::System.Web.UI.LiteralControl();

@__ctrl.Text = "\r\n" +
"                                    </td>\r\n" +
"                                </tr>\r\n" +
"                            </table>\r\n" +
"                            <br />\r\n" +
"\r\n" +
"\r\n" +
"\r\n" +
"                            ";


object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 32657;
__tracedata[3] = 192;
__tracedata[4] = true;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Opens a centred, full-width table with a fixed background colour, whose first cell holds the
/// PayPal button.
/// </summary>
private
 global::System.Web.UI.LiteralControl
 __BuildControl__control85() {
global::System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new global::System.Web.UI.LiteralControl();

@__ctrl.Text = "\r\n" +
"                                                <table align=\"center\" width=\"100%\" bgcolor=\"#FFFF99\">\r\n" +
"                                                    <tr>\r\n" +
"                                                        <td align=\"center\">\r\n" +
"                                                            ";


object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 33646;
__tracedata[3] = 300;
__tracedata[4] = true;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Fills the PayPal button's client Click handler.
/// </summary>
private
 void
 __BuildControl__control86(global::DevExpress.Web.ASPxEditors.ButtonClientSideEvents @__ctrl) {
// The script first calls goToPayPal() and then calls PerformCallback('payPalSelected') on the
// client object cbPanel; server code that handles that callback has to match the exact string
// payPalSelected.
@__ctrl.Click = "function(s, e) {                           \r\n                                                                goToPayPal();\r\n                                                                cbPanel.PerformCallback('payPalSelected');\r\n}";
}

/// <summary>
/// Creates the 300-pixel Pay by PayPal button, stored in ASPxButtonPayByPayPal with the client name
/// btnPayByPayPal; unlike the other buttons it has no tooltip and no hover style.
/// </summary>
private
 global::DevExpress.Web.ASPxEditors.ASPxButton
 __BuildControlASPxButtonPayByPayPal() {
global::DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
@__ctrl = new global::DevExpress.Web.ASPxEditors.ASPxButton();
this.ASPxButtonPayByPayPal = @__ctrl;
@__ctrl.ApplyStyleSheetSkin(((System.Web.UI.Page)(this)));
((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
@__ctrl.ID = "ASPxButtonPayByPayPal";
@__ctrl.ClientInstanceName = "btnPayByPayPal";
@__ctrl.Text = "Pay by PayPal";
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Width = new System.Web.UI.WebControls.Unit(300D, System.Web.UI.WebControls.UnitType.Pixel);
// As with the other buttons, postback and submit are both off, so the click reaches the server
// only through the script's callback.
@__ctrl.AutoPostBack = false;
@__ctrl.UseSubmitBehavior = false;
((System.Web.UI.WebControls.WebControl)(@__ctrl)).Font.Bold = true;
// The client script is attached last, after the button's text, width and flags are set.
__BuildControl__control86(@__ctrl.ClientSideEvents);

object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 33946;
__tracedata[3] = 730;
__tracedata[4] = false;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}

/// <summary>
/// Closes the PayPal button's cell and row and opens a new centred cell in the same table: 33946 +
/// 730 = 34676 places it right after the PayPal button in the chain.
/// </summary>
private
 global::System.Web.UI.LiteralControl
 __BuildControl__control87() {
global::System.Web.UI.LiteralControl @__ctrl;
@__ctrl = new global::System.Web.UI.LiteralControl();

@__ctrl.Text = "\r\n" +
"                                                        </td>\r\n" +
"                                                    </tr>\r\n" +
"                                                    <tr>\r\n" +
"                                                        <td align=\"center\">\r\n" +
"                                                            ";


object[] __tracedata = new object[5];
__tracedata[0] = @__ctrl;
__tracedata[2] = 34676;
__tracedata[3] = 319;
__tracedata[4] = true;
__PageInspector_SetTraceData(__tracedata);
return @__ctrl;
}
    }
}

#pragma warning restore 1591
