/*
 * Builds the server-side controls for a credit card and billing details popup on the default page.
 * The result is a pale yellow panel holding an HTML table of bold 120-pixel caption labels,
 * 170-pixel text boxes and three buttons. The content builder calls one small builder per piece in
 * markup order, interleaving literal HTML fragments with labels and editors, so the fragments open
 * and close the table cells around each control. The finished PanelContent goes into the panel,
 * and the panel is wrapped in a popup content control. None of the buttons posts back: their
 * browser-side Click scripts either switch popup windows or, once a card check passes, start a
 * callback on cbPanel with a command string.
 */
namespace ASP {
    using System.Data;
    using System.Web;
    using System.Web.Caching;
    using System.Web.DynamicData;
    using System.Web.SessionState;
    using System.Web.Profile;
    using System.Web.Security;
    using System.Web.ModelBinding;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Web.UI.WebControls.WebParts;
    using System.Drawing;
    using System.EnterpriseServices;
    using DevExpress.Data.Linq.Helpers;
    using DevExpress.XtraCharts;
    using DevExpress.XtraCharts.Web;
    using DevExpress.XtraReports.UI;
    using DevExpress.XtraReports.Web;
    using DevExpress.Xpo;
    using DevExpress.Data.Filtering;
    using DevExpress.Data;
    using DevExpress.Xpo.DB;
    using System.Data.SqlClient;
    using DevExpress.Xpo.DB.Helpers;
    
    
    public partial class default_aspx : CalleRio.Default, System.Web.SessionState.IRequiresSessionState, System.Web.IHttpAsyncHandler, System.Web.IHttpHandler {
        #pragma warning disable 414

        /// <summary>
        /// Creates the post code text box. Like each named builder in this class, it stores the new
        /// control in its page field, so the page's other code can read the entered value. It then
        /// applies the style sheet skin and theme before setting the ID, AutoID client mode and
        /// width, so the values assigned afterwards are the ones the control keeps.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxTextBox __BuildControltbPostCode() {
            DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxTextBox();
            this.tbPostCode = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "tbPostCode";
            @__ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
            // Hands the control and a fixed set of arguments to the page inspector trace hook
            // before returning it; every builder here ends the same way.
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 55878, 176, false });
            return @__ctrl;
        }

        /// <summary>
        /// Closes the post code cell and its row, then opens the next row's caption cell with class
        /// style4, so the country label that follows lands in the left column. This fragment only
        /// balances if it stays between the post code box and the country label in the content
        /// list.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control152() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                                    </td>\r\n                                                                </tr>\r\n                                                                <tr>\r\n                                                                    <td class=\"style4\">\r\n                                                                        ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 56054, 379, true });
            return @__ctrl;
        }

        /// <summary>
        /// Country caption: bold, 120 pixels wide and stored in lblCountry, using the same caption
        /// layout as the email and phone labels below it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblCountry() {
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblCountry = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "lblCountry";
            @__ctrl.AssociatedControlID = "tbConfirmBookingLength";
            @__ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Country:";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(120D, System.Web.UI.WebControls.UnitType.Pixel);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 56433, 327, false });
            return @__ctrl;
        }

        /// <summary>
        /// Closes the caption cell and opens a style5 value cell spanning four columns, which the
        /// country text box fills.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control153() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                                    </td>\r\n                                                                    <td class=\"style5\" colspan=\"4\">\r\n                                                                        ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 56760, 250, true });
            return @__ctrl;
        }

        /// <summary>
        /// Country entry box, 170 pixels wide like the other entry boxes, so the value column lines
        /// up from row to row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxTextBox __BuildControltbCountry() {
            DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxTextBox();
            this.tbCountry = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "tbCountry";
            @__ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 57010, 175, false });
            return @__ctrl;
        }

        /// <summary>
        /// The same row-break fragment as control152, which moves the table on to the email row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control154() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                                    </td>\r\n                                                                </tr>\r\n                                                                <tr>\r\n                                                                    <td class=\"style4\">\r\n                                                                        ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 57185, 379, true });
            return @__ctrl;
        }

        /// <summary>
        /// Email caption, bold and 120 pixels wide, stored in lblEmail.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblEmail() {
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblEmail = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "lblEmail";
            @__ctrl.AssociatedControlID = "tbConfirmBookingLength";
            @__ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Email Address:";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(120D, System.Web.UI.WebControls.UnitType.Pixel);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 57564, 331, false });
            return @__ctrl;
        }

        /// <summary>
        /// Opens the four-column value cell that holds the email text box.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control155() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                                    </td>\r\n                                                                    <td class=\"style5\" colspan=\"4\">\r\n                                                                        ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 57895, 250, true });
            return @__ctrl;
        }

        /// <summary>
        /// Email entry box; the page reaches the typed address through the tbEmailAddress field set
        /// here.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxTextBox __BuildControltbEmailAddress() {
            DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxTextBox();
            this.tbEmailAddress = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "tbEmailAddress";
            @__ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 58145, 180, false });
            return @__ctrl;
        }

        /// <summary>
        /// Row break before the phone row, identical in markup to the two earlier row breaks.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control156() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                                    </td>\r\n                                                                </tr>\r\n                                                                <tr>\r\n                                                                    <td class=\"style4\">\r\n                                                                        ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 58325, 379, true });
            return @__ctrl;
        }

        /// <summary>
        /// Phone caption, following the same bold 120-pixel pattern, stored in lblPhone.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblPhone() {
            DevExpress.Web.ASPxEditors.ASPxLabel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblPhone = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "lblPhone";
            @__ctrl.AssociatedControlID = "tbConfirmBookingLength";
            @__ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Phone number:";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(120D, System.Web.UI.WebControls.UnitType.Pixel);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 58704, 330, false });
            return @__ctrl;
        }

        /// <summary>
        /// Opens the value cell for the contact number box.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control157() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                                    </td>\r\n                                                                    <td class=\"style5\" colspan=\"4\">\r\n                                                                        ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 59034, 250, true });
            return @__ctrl;
        }

        /// <summary>
        /// Contact number entry box, held in tbContactNumber for the page's other code.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxTextBox __BuildControltbContactNumber() {
            DevExpress.Web.ASPxEditors.ASPxTextBox @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxTextBox();
            this.tbContactNumber = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "tbContactNumber";
            @__ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 59284, 181, false });
            return @__ctrl;
        }

        /// <summary>
        /// Closes the phone row and opens a right-aligned caption cell, so the Cancel button placed
        /// next sits against the right edge of the left column instead of the left edge where the
        /// captions start.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control158() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                                    </td>\r\n                                                                </tr>\r\n                                                                <tr>\r\n                                                                    <td align=\"right\" class=\"style4\">\r\n                                                                        ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 59465, 393, true });
            return @__ctrl;
        }

        /// <summary>
        /// Browser-side Click handler for Cancel. It gets window 2 of
        /// ASPxPopupControlPaymentSelector and hides it, then gets window 0 of the same popup
        /// control and shows it. Cancelling therefore closes the window at index 2 and brings back
        /// the window at index 0; if the windows in that popup control are reordered, both indexes
        /// must change with them. Everything happens in the browser.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control159(DevExpress.Web.ASPxEditors.ButtonClientSideEvents __ctrl) {
            __ctrl.Click = "function(s, e) {\r\n                                        var ccWin = ASPxPopupControlPaymentSelector.GetWindow(2); \r\n                                        ASPxPopupControlPaymentSelector.HideWindow(ccWin);\r\n                                        var payByWin = ASPxPopupControlPaymentSelector.GetWindow(0); \r\n                                        ASPxPopupControlPaymentSelector.ShowWindow(payByWin);\r\n                                      }";
        }

        /// <summary>
        /// Cancel button. AutoPostBack false keeps the click in the browser, so only the script
        /// from control159 runs and the server is never contacted. EnableClientSideAPI true turns
        /// on the button's client-side API.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxButton __BuildControlbtCancelCCDetails() {
            DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxButton();
            this.btCancelCCDetails = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "btCancelCCDetails";
            @__ctrl.AutoPostBack = false;
            @__ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "Cancel";
            @__ctrl.EnableClientSideAPI = true;
            @__ctrl.ToolTip = "Cancel this payment method.";
            // Fills this button's ClientSideEvents with the Click script built in control159.
            this.__BuildControl__control159(@__ctrl.ClientSideEvents);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 59858, 915, false });
            return @__ctrl;
        }

        /// <summary>
        /// Closes the Cancel cell and opens a second right-aligned cell in the same row, so Cancel
        /// and OK appear side by side.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control160() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                                    </td>\r\n                                                                    <td align=\"right\">\r\n                                                                        ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 60773, 237, true });
            return @__ctrl;
        }

        /// <summary>
        /// Browser-side Click handler for OK. It reads the card number from tbCardNumber and the
        /// expiry month and year from cbCardMonth and cbCardYear, then passes those three values to
        /// CheckCreditCard. Only when the result == true does it call
        /// cbPanel.PerformCallback('getCreditCardPayment'). For example, if the check returns
        /// false, nothing is sent and the popup stays open with the entered values.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control161(DevExpress.Web.ASPxEditors.ButtonClientSideEvents __ctrl) {
            __ctrl.Click = "function(s, e) {\r\n                                                                                var lx=cbBookingLength.GetValue();                                                            \r\n                                                                                var ccNumber = tbCardNumber.GetValue(); \r\n                                                                                var ccExpMonth = cbCardMonth.GetValue();\r\n                                                                                var ccExpYear = cbCardYear.GetValue();\r\n                                                                                var cd = document.getElementById('Hidden1').value;\r\n                                                                                var lengthBooking=cbBookingLength.GetValue();\r\n                                                                                var passedChecks = CheckCreditCard(ccNumber, ccExpMonth, ccExpYear);\r\n                                                                                if(passedChecks == true){\r\n                                                                                 cbPanel.PerformCallback('getCreditCardPayment');\r\n                                                                                }\r\n}";
        }

        /// <summary>
        /// OK button, 105 pixels wide, stored in btSubmitCCDetails. The panel names it as its
        /// DefaultButton, so pressing Enter inside the panel activates it as well as clicking does.
        /// Because AutoPostBack is false, its only contact with the server is the callback its
        /// script may start.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxButton __BuildControlbtSubmitCCDetails() {
            DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxButton();
            this.btSubmitCCDetails = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "btSubmitCCDetails";
            @__ctrl.AutoPostBack = false;
            @__ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            @__ctrl.Font.Bold = true;
            @__ctrl.Text = "OK";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(105D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.EnableClientSideAPI = true;
            @__ctrl.ToolTip = "Submit for approval.";
            // Attaches the OK script from control161 to this button's ClientSideEvents.
            this.__BuildControl__control161(@__ctrl.ClientSideEvents);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 61010, 1839, false });
            return @__ctrl;
        }

        /// <summary>
        /// Closes the OK cell and the button row, then opens a new row whose first cell is
        /// right-aligned for the Save button.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control162() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                                    </td>\r\n                                                                </tr>\r\n                                                                <tr>\r\n                                                                    <td align=\"right\">\r\n                                                                        ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 62849, 378, true });
            return @__ctrl;
        }

        /// <summary>
        /// Browser-side Click handler for Save. It runs the same CheckCreditCard test on number,
        /// month and year as the OK button does. On success it sends the callback argument
        /// 'updateCreditCardDetails' to cbPanel instead of 'getCreditCardPayment', and that command
        /// string is the only thing that tells the two buttons' callbacks apart when they reach the
        /// panel.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control163(DevExpress.Web.ASPxEditors.ButtonClientSideEvents __ctrl) {
            __ctrl.Click = "function(s, e) {\r\n                                                                                \r\n\tvar ccNumber = tbCardNumber.GetValue(); \r\n                                                                                \r\n    var ccExpMonth = cbCardMonth.GetValue();\r\n                                                                                  \r\n    var ccExpYear = cbCardYear.GetValue();\r\n                                                                                 \r\n    var ccCVV = tbCardCVV.GetValue();\r\n\r\n                                                                                \r\n    if(CheckCreditCard(ccNumber, ccExpMonth, ccExpYear) == true){\r\n    cbPanel.PerformCallback('updateCreditCardDetails');\r\n                                                                             \r\n                                                                                }\r\n}";
        }

        /// <summary>
        /// Save button, stored in btnSaveChanges. Wrap set to True lets the caption "Save Credit
        /// Card Details" break across lines within the 100-pixel width instead of forcing the cell
        /// wider.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxButton __BuildControlbtnSaveChanges() {
            DevExpress.Web.ASPxEditors.ASPxButton @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxEditors.ASPxButton();
            this.btnSaveChanges = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "btnSaveChanges";
            @__ctrl.Text = "Save Credit Card Details";
            @__ctrl.AutoPostBack = false;
            @__ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            @__ctrl.Font.Bold = true;
            @__ctrl.EnableClientSideAPI = true;
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("Style", "margin-left: 23px");
            @__ctrl.ToolTip = "Save credit card details for future use.";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(100D, System.Web.UI.WebControls.UnitType.Pixel);
            @__ctrl.Wrap = DevExpress.Utils.DefaultBoolean.True;
            // Attaches the Save script from control163 to this button's ClientSideEvents.
            this.__BuildControl__control163(@__ctrl.ClientSideEvents);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 63227, 1440, false });
            return @__ctrl;
        }

        /// <summary>
        /// Final fragment: pads the last row with non-breaking-space cells and closes the table. It
        /// holds the closing table tag, so it must stay the last child added to the content.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control164() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                                                    </td>\r\n                                                                    <td class=\"style5\" colspan=\"4\">&nbsp;\r\n                                                                    </td>\r\n                                                                    <td>&nbsp;\r\n                                                                    </td>\r\n                                                                </tr>\r\n                                                            </table>\r\n                                                        ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 64667, 611, true });
            return @__ctrl;
        }

        /// <summary>
        /// Assembles the panel content. Each AddParsedSubObject call appends one child, and call
        /// order is render order. The fields run in this sequence: card name, card number, expiry
        /// month, expiry year, CVV, street address, city, state, post code, country, email and
        /// phone. Each field is a fragment, a caption label, a fragment and an editor, followed by
        /// the Cancel, OK and Save buttons with their cell fragments and then the closing fragment.
        /// Because the fragments carry the table tags, moving, adding or removing a control means
        /// moving its neighbouring literals with it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPanel.PanelContent __BuildControl__control105() {
            DevExpress.Web.ASPxPanel.PanelContent @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxPanel.PanelContent();
            @__ctrl.ApplyStyleSheetSkin(this);
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("SupportsDisabledAttribute", "True");
            // Children go in through IParserAccessor.AddParsedSubObject, the same entry point used
            // when a control's markup children are parsed.
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(this.__BuildControl__control106());
            @__parser.AddParsedSubObject(this.__BuildControllblCardName());
            @__parser.AddParsedSubObject(this.__BuildControl__control107());
            @__parser.AddParsedSubObject(this.__BuildControltbCardName());
            @__parser.AddParsedSubObject(this.__BuildControl__control110());
            @__parser.AddParsedSubObject(this.__BuildControllblCardNumber());
            @__parser.AddParsedSubObject(this.__BuildControl__control111());
            @__parser.AddParsedSubObject(this.__BuildControltbCardNumber());
            @__parser.AddParsedSubObject(this.__BuildControl__control114());
            @__parser.AddParsedSubObject(this.__BuildControllblCardExpMonth());
            @__parser.AddParsedSubObject(this.__BuildControl__control115());
            @__parser.AddParsedSubObject(this.__BuildControlcbCardMonth());
            @__parser.AddParsedSubObject(this.__BuildControl__control129());
            @__parser.AddParsedSubObject(this.__BuildControllblCardExpYear4());
            @__parser.AddParsedSubObject(this.__BuildControl__control130());
            @__parser.AddParsedSubObject(this.__BuildControlcbCardYear());
            @__parser.AddParsedSubObject(this.__BuildControl__control142());
            @__parser.AddParsedSubObject(this.__BuildControllblCardCVV());
            @__parser.AddParsedSubObject(this.__BuildControl__control143());
            @__parser.AddParsedSubObject(this.__BuildControltbCardCVV());
            @__parser.AddParsedSubObject(this.__BuildControl__control144());
            @__parser.AddParsedSubObject(this.__BuildControlStreetAddress());
            @__parser.AddParsedSubObject(this.__BuildControl__control145());
            @__parser.AddParsedSubObject(this.__BuildControltbStreetAddress());
            @__parser.AddParsedSubObject(this.__BuildControl__control146());
            @__parser.AddParsedSubObject(this.__BuildControllblCity());
            @__parser.AddParsedSubObject(this.__BuildControl__control147());
            @__parser.AddParsedSubObject(this.__BuildControltbCity());
            @__parser.AddParsedSubObject(this.__BuildControl__control148());
            @__parser.AddParsedSubObject(this.__BuildControllblState());
            @__parser.AddParsedSubObject(this.__BuildControl__control149());
            @__parser.AddParsedSubObject(this.__BuildControltbState());
            @__parser.AddParsedSubObject(this.__BuildControl__control150());
            @__parser.AddParsedSubObject(this.__BuildControllblPostCode());
            @__parser.AddParsedSubObject(this.__BuildControl__control151());
            @__parser.AddParsedSubObject(this.__BuildControltbPostCode());
            @__parser.AddParsedSubObject(this.__BuildControl__control152());
            @__parser.AddParsedSubObject(this.__BuildControllblCountry());
            @__parser.AddParsedSubObject(this.__BuildControl__control153());
            @__parser.AddParsedSubObject(this.__BuildControltbCountry());
            @__parser.AddParsedSubObject(this.__BuildControl__control154());
            @__parser.AddParsedSubObject(this.__BuildControllblEmail());
            @__parser.AddParsedSubObject(this.__BuildControl__control155());
            @__parser.AddParsedSubObject(this.__BuildControltbEmailAddress());
            @__parser.AddParsedSubObject(this.__BuildControl__control156());
            @__parser.AddParsedSubObject(this.__BuildControllblPhone());
            @__parser.AddParsedSubObject(this.__BuildControl__control157());
            @__parser.AddParsedSubObject(this.__BuildControltbContactNumber());
            @__parser.AddParsedSubObject(this.__BuildControl__control158());
            // Cancel and OK are added with only the fragment from control160 between them, so they
            // share one row; Save comes after control162 in a row of its own.
            @__parser.AddParsedSubObject(this.__BuildControlbtCancelCCDetails());
            @__parser.AddParsedSubObject(this.__BuildControl__control160());
            @__parser.AddParsedSubObject(this.__BuildControlbtSubmitCCDetails());
            @__parser.AddParsedSubObject(this.__BuildControl__control162());
            @__parser.AddParsedSubObject(this.__BuildControlbtnSaveChanges());
            @__parser.AddParsedSubObject(this.__BuildControl__control164());
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 39993, 25304, false });
            return @__ctrl;
        }

        /// <summary>
        /// Adds the single PanelContent built by control105 to the panel's PanelCollection, which
        /// is what the panel renders as its body.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control104(DevExpress.Web.ASPxPanel.PanelCollection __ctrl) {
            DevExpress.Web.ASPxPanel.PanelContent __ctrl1;
            __ctrl1 = this.__BuildControl__control105();
            __ctrl.Add(__ctrl1);
        }

        /// <summary>
        /// Builds the panel itself: 322 pixels wide, with background RGB(255, 255, 102), a pale
        /// yellow. DefaultButton points at the OK button through the ID string "btSubmitCCDetails",
        /// so that string must match the ID set in __BuildControlbtSubmitCCDetails or Enter will
        /// stop reaching it. The panel's own properties are set first, and its content is attached
        /// last through control104.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPanel.ASPxPanel __BuildControlPopupCCDetailsPanel() {
            DevExpress.Web.ASPxPanel.ASPxPanel @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxPanel.ASPxPanel();
            this.PopupCCDetailsPanel = @__ctrl;
            @__ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(@__ctrl)).ApplyStyleSheetThemeInternal();
            @__ctrl.ID = "PopupCCDetailsPanel";
            @__ctrl.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(102)))));
            @__ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            @__ctrl.DefaultButton = "btSubmitCCDetails";
            @__ctrl.Width = new System.Web.UI.WebControls.Unit(322D, System.Web.UI.WebControls.UnitType.Pixel);
            this.__BuildControl__control104(@__ctrl.PanelCollection);
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 39666, 25769, false });
            return @__ctrl;
        }

        /// <summary>
        /// A whitespace-only literal that follows the panel inside the popup content.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control165() {
            System.Web.UI.LiteralControl @__ctrl;
            @__ctrl = new System.Web.UI.LiteralControl("\r\n                                            ");
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 65435, 46, true });
            return @__ctrl;
        }

        /// <summary>
        /// Outermost builder of the card-details popup. It creates the popup content control and
        /// adds three children in order: the leading fragment from control103, the
        /// PopupCCDetailsPanel (which builds the whole table above), and the trailing whitespace
        /// literal from control165. The popup that receives this content therefore shows the
        /// details panel as one block.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxPopupControl.PopupControlContentControl __BuildControl__control102() {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl @__ctrl;
            @__ctrl = new DevExpress.Web.ASPxPopupControl.PopupControlContentControl();
            @__ctrl.ApplyStyleSheetSkin(this);
            ((System.Web.UI.IAttributeAccessor)(@__ctrl)).SetAttribute("SupportsDisabledAttribute", "True");
            // The panel is built into a local variable and then added through the parser accessor,
            // just like the two literals around it.
            System.Web.UI.IParserAccessor @__parser = ((System.Web.UI.IParserAccessor)(@__ctrl));
            @__parser.AddParsedSubObject(this.__BuildControl__control103());
            DevExpress.Web.ASPxPanel.ASPxPanel __ctrl1;
            __ctrl1 = this.__BuildControlPopupCCDetailsPanel();
            @__parser.AddParsedSubObject(__ctrl1);
            @__parser.AddParsedSubObject(this.__BuildControl__control165());
            this.__PageInspector_SetTraceData(new object[] { @__ctrl, null, 39535, 25980, false });
            return @__ctrl;
        }

        #pragma warning restore 414
    }
}
