/*
 * Builds the payment-selection popup windows and the start of the card-details form for the
 * default page. Each window builder sets the header, name and modality, then fills its
 * ContentCollection through a method that adds one content control. That content control appends
 * its children in render order through AddParsedSubObject. The "Pay by Credit Card" button has no
 * postback; its click script hides one window of the client-side payment selector and shows
 * another, chosen by index. The card form's labels and text boxes are stored in page fields as
 * they are built, and the expiry month list is made of fixed items "01" to "09". Unlike the
 * confirm-popup builders, none of these record trace data.
 */
namespace ASP
{
    public partial class default_aspx : CalleRio.Default, System.Web.SessionState.IRequiresSessionState, System.Web.IHttpAsyncHandler, System.Web.IHttpHandler
    {
        /// <summary>
        /// A modal window named "SelectPaymentMethod" that asks the user to choose how to pay; its
        /// content comes from __BuildControl__control84 through __BuildControl__control83.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxPopupControl.PopupWindow __BuildControl__control82()
        {
            DevExpress.Web.ASPxPopupControl.PopupWindow __ctrl;
            __ctrl = new DevExpress.Web.ASPxPopupControl.PopupWindow();
            __ctrl.HeaderText = "Please select the payment method.";
            __ctrl.Name = "SelectPaymentMethod";
            __ctrl.Modal = true;
            __ctrl.ShowPageScrollbarWhenModal = true;
            this.__BuildControl__control83(__ctrl.ContentCollection);
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control83(DevExpress.Web.ASPxClasses.ContentControlCollection __ctrl)
        {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl __ctrl1 = this.__BuildControl__control84();
            __ctrl.Add(__ctrl1);
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxPopupControl.PopupControlContentControl __BuildControl__control84()
        {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl __ctrl;
            __ctrl = new DevExpress.Web.ASPxPopupControl.PopupControlContentControl();
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("SupportsDisabledAttribute", "True");
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            // Render order: opening literal, the first payment button, a literal, the credit card
            // button from __BuildControl__control89, then the closing markup from
            // __BuildControl__control90.
            __parser.AddParsedSubObject(this.__BuildControl__control85());
            __parser.AddParsedSubObject(this.__BuildControlASPxButtonPayByPayPal());
            __parser.AddParsedSubObject(this.__BuildControl__control87());
            __parser.AddParsedSubObject(this.__BuildControl__control89());
            __parser.AddParsedSubObject(this.__BuildControl__control90());
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control88(DevExpress.Web.ASPxEditors.ButtonClientSideEvents __ctrl)
        {
            // The script hides window 0 and shows window 2 of the client object
            // ASPxPopupControlPaymentSelector, picking windows by position, not by name. Inserting
            // or reordering windows in that popup changes which windows these indices hit.
            __ctrl.Click = "function(s, e) {\r\n                                                                var payByWin = ASPxPopupControlPaymentSelector.GetWindow(0);\r\n                                                                ASPxPopupControlPaymentSelector.HideWindow(payByWin);\r\n                                                                var ccWin = ASPxPopupControlPaymentSelector.GetWindow(2);\r\n                                                                ASPxPopupControlPaymentSelector.ShowWindow(ccWin);\r\n}";
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxEditors.ASPxButton __BuildControl__control89()
        {
            DevExpress.Web.ASPxEditors.ASPxButton __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxButton();
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);
            // The theme is applied after the skin, so the text, width and bold font set below
            // override both.
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ClientInstanceName = "btnPayByCC";
            __ctrl.Text = "Pay by Credit Card";
            ((System.Web.UI.WebControls.WebControl)(__ctrl)).Width = new System.Web.UI.WebControls.Unit(300d, System.Web.UI.WebControls.UnitType.Pixel);
            // With AutoPostBack and UseSubmitBehavior both off, a click only runs the client
            // script from __BuildControl__control88; nothing is posted to the server.
            __ctrl.AutoPostBack = false;
            __ctrl.UseSubmitBehavior = false;
            ((System.Web.UI.WebControls.WebControl)(__ctrl)).Font.Bold = true;
            // The click handler is attached last, after the button's appearance is configured.
            this.__BuildControl__control88(__ctrl.ClientSideEvents);
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control90()
        {
            System.Web.UI.LiteralControl __ctrl;
            // Markup only: closes the cell, row and table that lay out the payment buttons.
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                        </td>\r\n                                                    </tr>\r\n                                                </table>\r\n                                            ");
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxPopupControl.PopupWindow __BuildControl__control95()
        {
            DevExpress.Web.ASPxPopupControl.PopupWindow __ctrl;
            // A modal window named "BookingSuccessWindow" whose only content is the static message
            // from __BuildControl__control98.
            __ctrl = new DevExpress.Web.ASPxPopupControl.PopupWindow();
            __ctrl.HeaderText = "Booking Successful";
            __ctrl.Name = "BookingSuccessWindow";
            __ctrl.Modal = true;
            __ctrl.ShowPageScrollbarWhenModal = true;
            this.__BuildControl__control96(__ctrl.ContentCollection);
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control96(DevExpress.Web.ASPxClasses.ContentControlCollection __ctrl)
        {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl __ctrl1 = this.__BuildControl__control97();
            __ctrl.Add(__ctrl1);
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxPopupControl.PopupControlContentControl __BuildControl__control97()
        {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl __ctrl;
            __ctrl = new DevExpress.Web.ASPxPopupControl.PopupControlContentControl();
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("SupportsDisabledAttribute", "True");
            // This content holds one literal and no server controls, so the window shows fixed
            // text only.
            System.Web.UI.LiteralControl __ctrl1 = this.__BuildControl__control98();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control98()
        {
            System.Web.UI.LiteralControl __ctrl;
            // A centred paragraph that tells the user to close the window to see the receipt.
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                <p align=\"center\">Your booking has been made. Close this window to see your receipt.</p>\r\n                                            ");
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control103()
        {
            System.Web.UI.LiteralControl __ctrl;
            // Whitespace only, between pieces of the popup markup.
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                            ");
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control106()
        {
            System.Web.UI.LiteralControl __ctrl;
            // Opens the table, first row and first cell that hold the card form; the next child
            // placed is the name label.
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                            <table>\r\n                                                                <tr>\r\n                                                                    <td>\r\n                                                                        ");
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblCardName()
        {
            DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            // Stored in a page field before configuration, like each label and text box in this
            // form.
            this.lblCardName = __ctrl;
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "lblCardName";
            // With AutoID, the rendered client id depends on the naming containers around the
            // control, so client script should not rely on a fixed id for it.
            __ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            __ctrl.Font.Bold = true;
            __ctrl.Text = "Name on Card:";
            __ctrl.Width = new System.Web.UI.WebControls.Unit(120d, System.Web.UI.WebControls.UnitType.Pixel);
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control107()
        {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                                    </td>\r\n                                                                    <td class=\"style5\" colspan=\"4\">\r\n                                                                        ");
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxEditors.ASPxTextBox __BuildControltbCardName()
        {
            DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxTextBox();
            // Unlike tbCardNumber, this text box gets no ClientInstanceName, so client script has
            // no fixed name for it.
            this.tbCardName = __ctrl;
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "tbCardName";
            __ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            // Text boxes are 170 pixels wide next to 120-pixel labels, matching the two-column
            // layout of the table cells.
            __ctrl.Width = new System.Web.UI.WebControls.Unit(170d, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl.ToolTip = "The name as embossed on the card.";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control110()
        {
            System.Web.UI.LiteralControl __ctrl;
            // Closes the name row with a spacer cell and opens the next row, whose first cell uses
            // class style4 and holds the card number label.
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                                    </td>\r\n                                                                    <td>&nbsp;\r\n                                                                    </td>\r\n                                                                </tr>\r\n                                                                <tr>\r\n                                                                    <td class=\"style4\">\r\n                                                                        ");
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblCardNumber()
        {
            DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblCardNumber = __ctrl;
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "lblCardNumber";
            __ctrl.AssociatedControlID = "tbConfirmCourtName";
            __ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            __ctrl.Font.Bold = true;
            __ctrl.Text = "Card Number:";
            __ctrl.Width = new System.Web.UI.WebControls.Unit(120d, System.Web.UI.WebControls.UnitType.Pixel);
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control111()
        {
            System.Web.UI.LiteralControl __ctrl;
            // Same cell markup as __BuildControl__control107: ends the label cell and opens a
            // four-column cell for the input.
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                                    </td>\r\n                                                                    <td class=\"style5\" colspan=\"4\">\r\n                                                                        ");
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxEditors.ASPxTextBox __BuildControltbCardNumber()
        {
            DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxTextBox();
            this.tbCardNumber = __ctrl;
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "tbCardNumber";
            __ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            __ctrl.Width = new System.Web.UI.WebControls.Unit(170d, System.Web.UI.WebControls.UnitType.Pixel);
            // The tooltip describes the expected format; this builder sets no mask or validation
            // on the field.
            __ctrl.ToolTip = "Card Number: Numbers only, no spaces or dashes please";
            // Client script can reach this text box as tbCardNumber, whatever client id AutoID
            // produces.
            __ctrl.ClientInstanceName = "tbCardNumber";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control114()
        {
            System.Web.UI.LiteralControl __ctrl;
            // Closes the card number row with a spacer cell and opens the expiry row.
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                                    </td>\r\n                                                                    <td>&nbsp;\r\n                                                                    </td>\r\n                                                                </tr>\r\n                                                                <tr>\r\n                                                                    <td>\r\n                                                                        ");
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblCardExpMonth()
        {
            DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblCardExpMonth = __ctrl;
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "lblCardExpMonth";
            __ctrl.AssociatedControlID = "tbConfirmStartTime";
            __ctrl.ClientIDMode = System.Web.UI.ClientIDMode.AutoID;
            __ctrl.Font.Bold = true;
            __ctrl.Text = "Card Exp. Month:";
            __ctrl.Width = new System.Web.UI.WebControls.Unit(120d, System.Web.UI.WebControls.UnitType.Pixel);
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control115()
        {
            System.Web.UI.LiteralControl __ctrl;
            // Ends the month label cell and opens a cell with class style3 for the month selector.
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                                    </td>\r\n                                                                    <td class=\"style3\">\r\n                                                                        ");
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control117()
        {
            // Text and ValueString are both two-digit strings, so the submitted value keeps its
            // leading zero: "01", not "1". The builders __BuildControl__control117 to
            // __BuildControl__control125 produce "01" through "09" in order.
            DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "01";
            __ctrl.ValueString = "01";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control118()
        {
            DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "02";
            __ctrl.ValueString = "02";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control119()
        {
            DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "03";
            __ctrl.ValueString = "03";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control120()
        {
            DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "04";
            __ctrl.ValueString = "04";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control121()
        {
            DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "05";
            __ctrl.ValueString = "05";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control122()
        {
            DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "06";
            __ctrl.ValueString = "06";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control123()
        {
            DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "07";
            __ctrl.ValueString = "07";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control124()
        {
            DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "08";
            __ctrl.ValueString = "08";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control125()
        {
            DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "09";
            __ctrl.ValueString = "09";
            return __ctrl;
        }
    }
}
