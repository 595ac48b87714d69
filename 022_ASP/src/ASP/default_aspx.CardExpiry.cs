/*
 * Builds one block of a card payment form: month and year combo boxes for the card's expiry, a CVV
 * text box, and labelled text boxes for street address, city, state and post code, with literal
 * HTML table fragments in between. Each builder method creates a fresh control, stores it in its
 * page field where it has one, and applies skin and theme before setting its ID, client settings,
 * width and text. It then passes the control to __PageInspector_SetTraceData and returns it. The
 * combo-box builders call list-filling methods whose add order fixes each item's index. The
 * fragments close and open table cells, so the controls only form a valid table when inserted in
 * the order they are built.
 */
using System;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;
using DevExpress.Web.ASPxClasses;
using DevExpress.Web.ASPxEditors;

namespace ASP {
    
    
    /// <summary>
    /// default_aspx class.
    /// </summary>
    /// <remarks>
    /// Auto-generated class.
    /// </remarks>
    public partial class default_aspx : global::CalleRio.Default, global::System.Web.SessionState.IRequiresSessionState, global::System.Web.IHttpHandler, global::System.Web.IHttpAsyncHandler {
        
        #region Generated Field
        
        /// <summary>
        /// Returns a new item on every call, so no item object is shared between lists or requests.
        /// Text is the caption the dropdown shows and ValueString is the value the combo box
        /// reports when this item is selected. Both are "10", so reading the month value gives back
        /// exactly what the user saw.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control126() {
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "10";
            __ctrl.ValueString = "10";
            return __ctrl;
        }
        
        /// <summary>
        /// Same shape as the "10" item. Text and ValueString are both "11", so the shown month and
        /// the submitted month cannot disagree.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control127() {
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "11";
            __ctrl.ValueString = "11";
            return __ctrl;
        }
        
        /// <summary>
        /// Last month item, with "12" as both caption and value. Its index in the list comes only
        /// from the position where control116 adds it, not from anything set here.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control128() {
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "12";
            __ctrl.ValueString = "12";
            return __ctrl;
        }
        
        /// <summary>
        /// Fills the month combo box's item collection with twelve items, built by control117
        /// through control128 and added one at a time. Add order is the only thing that sets each
        /// item's index: control117's item lands at index 0 and control128's "12" at index 11.
        /// cbCardMonth's SelectedIndex of 5 therefore refers to the item from control122.
        /// Reordering, inserting or removing a call here shifts every later index and changes which
        /// month starts out selected.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control116(global::DevExpress.Web.ASPxEditors.ListEditItemCollection __ctrl) {
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl1 = this.__BuildControl__control117();
            __ctrl.Add(__ctrl1);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl2 = this.__BuildControl__control118();
            __ctrl.Add(__ctrl2);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl3 = this.__BuildControl__control119();
            __ctrl.Add(__ctrl3);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl4 = this.__BuildControl__control120();
            __ctrl.Add(__ctrl4);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl5 = this.__BuildControl__control121();
            __ctrl.Add(__ctrl5);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl6 = this.__BuildControl__control122();
            __ctrl.Add(__ctrl6);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl7 = this.__BuildControl__control123();
            __ctrl.Add(__ctrl7);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl8 = this.__BuildControl__control124();
            __ctrl.Add(__ctrl8);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl9 = this.__BuildControl__control125();
            __ctrl.Add(__ctrl9);
            // The tenth add, so "10" sits at index 9. The next two adds put "11" at 10 and "12" at
            // 11.
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl10 = this.__BuildControl__control126();
            __ctrl.Add(__ctrl10);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl11 = this.__BuildControl__control127();
            __ctrl.Add(__ctrl11);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl12 = this.__BuildControl__control128();
            __ctrl.Add(__ctrl12);
        }
        
        /// <summary>
        /// Creates the expiry-month combo box. It publishes the control in the cbCardMonth field,
        /// sets its appearance and client name, preselects index 5, and fills its twelve items
        /// through control116 before reporting it for tracing.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxComboBox __BuildControlcbCardMonth() {
            global::DevExpress.Web.ASPxEditors.ASPxComboBox __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ASPxComboBox();
            // The field is assigned before any property is set, so page code that reads
            // cbCardMonth always gets this same instance, including while it is still being
            // configured.
            this.cbCardMonth = __ctrl;
            // The skin and theme are applied first. Values the theme sets are then overwritten by
            // the explicit ID, width and client settings below, so the per-control settings always
            // win over the theme.
            __ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(__ctrl)).ApplyStyleSheetThemeInternal();
            __ctrl.ID = "cbCardMonth";
            // AutoID builds the rendered client ID from the naming-container chain. Script should
            // therefore use the fixed ClientInstanceName, not the ID, to reach this editor.
            __ctrl.ClientIDMode = global::System.Web.UI.ClientIDMode.AutoID;
            // Index 5 is the sixth item in control116's add order, the one built by control122. It
            // is the month shown until the user picks another.
            __ctrl.SelectedIndex = 5;
            // With a string ValueType, the combo's Value comes back as text such as "10", not as
            // an integer. Code that compares or computes with the month must parse it first.
            __ctrl.ValueType = typeof(string);
            // A fixed width of 50 pixels. The year box uses 60 pixels, so the two expiry editors
            // keep different fixed widths.
            __ctrl.Width = new global::System.Web.UI.WebControls.Unit(50D, global::System.Web.UI.WebControls.UnitType.Pixel);
            ((global::DevExpress.Web.ASPxEditors.ASPxEditBase)(__ctrl)).ClientInstanceName = "cbCardMonth";
            // Items is reached through the ASPxAutoCompleteBoxBase cast and handed to control116,
            // which adds all twelve items in place. The combo box owns the list from then on.
            this.__BuildControl__control116(((global::DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase)(__ctrl)).Items);
            // A five-slot trace record: slot 0 holds the control, slots 2 and 3 hold integers, and
            // slot 4 holds a flag. Slot 1 is never written, so it stays null as every new object
            // array element does. Across the builders here, the flag is false for labels and
            // editors and true for every literal fragment.
            object[] __output12 = new object[5];
            __output12[0] = __ctrl;
            __output12[2] = 44883;
            __output12[3] = 1979;
            __output12[4] = false;
            // Tracing runs after every property and the item list are set, so the recorded object
            // is the fully configured combo box.
            __PageInspector_SetTraceData(__output12);
            return __ctrl;
        }
        
        /// <summary>
        /// Returns a static HTML fragment. It first closes the cell holding the preceding control,
        /// then adds three filler cells containing non-breaking spaces (one spanning two columns,
        /// one with class style5, one plain). It ends the row and opens a new row and its first
        /// cell. Whatever renders next lands inside that open cell, so this fragment must follow a
        /// control that sits in an open td.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control129() {
            global::System.Web.UI.LiteralControl __ctrl;
            __ctrl = new global::System.Web.UI.LiteralControl();
            // Built before Text is assigned. The array holds a reference to the control, not a
            // copy of its text, so the text set afterwards is on the same traced object.
            object[] __output13 = new object[5];
            __output13[0] = __ctrl;
            __output13[2] = 46862;
            __output13[3] = 856;
            __output13[4] = true;
            __PageInspector_SetTraceData(__output13);
            __ctrl.Text = @"
                                                                    </td>
                                                                    <td colspan=""2"">&nbsp;
                                                                    </td>
                                                                    <td class=""style5"">&nbsp;
                                                                    </td>
                                                                    <td>&nbsp;
                                                                    </td>
                                                                </tr>
                                                                <tr>
                                                                    <td>
                                                                        ";
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the bold "Card Exp. Year:" caption, stores it in lblCardExpYear4, and returns it
        /// after tracing, following the same skin-first order as the other labels.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblCardExpYear4() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            // Published to the field before configuration, as with every named control here, so
            // code behind can change its text or visibility later.
            this.lblCardExpYear4 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(__ctrl)).ApplyStyleSheetThemeInternal();
            __ctrl.ID = "lblCardExpYear4";
            __ctrl.AssociatedControlID = "tbConfirmStartTime";
            __ctrl.ClientIDMode = global::System.Web.UI.ClientIDMode.AutoID;
            // Bold captions set in code override any weight the theme applied in the earlier skin
            // step.
            __ctrl.Font.Bold = true;
            __ctrl.Text = "Card Exp. Year:";
            // Every label in this block is 120 pixels wide. The caption column stays aligned only
            // while they all keep the same width.
            __ctrl.Width = new global::System.Web.UI.WebControls.Unit(120D, global::System.Web.UI.WebControls.UnitType.Pixel);
            object[] __output14 = new object[5];
            __output14[0] = __ctrl;
            __output14[2] = 47718;
            __output14[3] = 335;
            __output14[4] = false;
            __PageInspector_SetTraceData(__output14);
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the caption's cell and opens one spanning two columns, so the year combo box
        /// rendered next sits in a double-width cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control130() {
            global::System.Web.UI.LiteralControl __ctrl;
            __ctrl = new global::System.Web.UI.LiteralControl();
            object[] __output15 = new object[5];
            __output15[0] = __ctrl;
            __output15[2] = 48053;
            __output15[3] = 235;
            __output15[4] = true;
            __PageInspector_SetTraceData(__output15);
            __ctrl.Text = @"
                                                                    </td>
                                                                    <td colspan=""2"">
                                                                        ";
            return __ctrl;
        }
        
        /// <summary>
        /// First year item: "2014" as both caption and value. The year range is a fixed list of
        /// literals, not derived from today's date, so changing the offered years means editing
        /// these builders and control131.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control132() {
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "2014";
            __ctrl.ValueString = "2014";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control133() {
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "2015";
            __ctrl.ValueString = "2015";
            return __ctrl;
        }
        
        /// <summary>
        /// "2016" lands at index 2 because control131 adds it third.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control134() {
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "2016";
            __ctrl.ValueString = "2016";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control135() {
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "2017";
            __ctrl.ValueString = "2017";
            return __ctrl;
        }
        
        /// <summary>
        /// "2018" becomes index 4 in the year list through its place in control131's add sequence.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control136() {
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "2018";
            __ctrl.ValueString = "2018";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control137() {
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "2019";
            __ctrl.ValueString = "2019";
            return __ctrl;
        }
        
        /// <summary>
        /// "2020" item, at index 6 of the year list.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control138() {
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "2020";
            __ctrl.ValueString = "2020";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control139() {
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "2021";
            __ctrl.ValueString = "2021";
            return __ctrl;
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control140() {
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "2022";
            __ctrl.ValueString = "2022";
            return __ctrl;
        }
        
        /// <summary>
        /// Last year item, "2023", at index 9. No item exists past it, so a later expiry year
        /// cannot be selected from this list.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ListEditItem __BuildControl__control141() {
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ListEditItem();
            __ctrl.Text = "2023";
            __ctrl.ValueString = "2023";
            return __ctrl;
        }
        
        /// <summary>
        /// Adds ten year items in ascending order, built by control132 through control141. The
        /// indexes therefore run 0 for "2014" up to 9 for "2023"; for example "2019" is index 5.
        /// The order of these calls is what makes the dropdown ascending.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control131(global::DevExpress.Web.ASPxEditors.ListEditItemCollection __ctrl) {
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl1 = this.__BuildControl__control132();
            __ctrl.Add(__ctrl1);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl2 = this.__BuildControl__control133();
            __ctrl.Add(__ctrl2);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl3 = this.__BuildControl__control134();
            __ctrl.Add(__ctrl3);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl4 = this.__BuildControl__control135();
            __ctrl.Add(__ctrl4);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl5 = this.__BuildControl__control136();
            __ctrl.Add(__ctrl5);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl6 = this.__BuildControl__control137();
            __ctrl.Add(__ctrl6);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl7 = this.__BuildControl__control138();
            __ctrl.Add(__ctrl7);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl8 = this.__BuildControl__control139();
            __ctrl.Add(__ctrl8);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl9 = this.__BuildControl__control140();
            __ctrl.Add(__ctrl9);
            global::DevExpress.Web.ASPxEditors.ListEditItem __ctrl10 = this.__BuildControl__control141();
            __ctrl.Add(__ctrl10);
        }
        
        /// <summary>
        /// Creates the expiry-year combo box, stored in cbCardYear. Unlike the month box it sets no
        /// SelectedIndex, and it is the only control in this set that turns on the client-side API
        /// explicitly.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxComboBox __BuildControlcbCardYear() {
            global::DevExpress.Web.ASPxEditors.ASPxComboBox __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ASPxComboBox();
            // Assigned before configuration, so the field and the returned control are the same
            // instance.
            this.cbCardYear = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(__ctrl)).ApplyStyleSheetThemeInternal();
            __ctrl.ID = "cbCardYear";
            __ctrl.ClientIDMode = global::System.Web.UI.ClientIDMode.AutoID;
            // Value comes back as a string such as "2019". Combining it with the month into a date
            // needs explicit parsing of both.
            __ctrl.ValueType = typeof(string);
            // 60 pixels wide, ten pixels more than the month box.
            __ctrl.Width = new global::System.Web.UI.WebControls.Unit(60D, global::System.Web.UI.WebControls.UnitType.Pixel);
            ((global::DevExpress.Web.ASPxEditors.ASPxEditBase)(__ctrl)).ClientInstanceName = "cbCardYear";
            ((global::DevExpress.Web.ASPxEditors.ASPxEditBase)(__ctrl)).EnableClientSideAPI = true;
            // The Items collection is filled in place by control131 with the ten years, in the
            // order that defines their indexes.
            this.__BuildControl__control131(((global::DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase)(__ctrl)).Items);
            object[] __output10 = new object[5];
            __output10[0] = __ctrl;
            // Slots 2 to 4 follow the same layout as every other trace record here; slot 4 is
            // false because this is an editor.
            __output10[2] = 48288;
            __output10[3] = 1780;
            __output10[4] = false;
            __PageInspector_SetTraceData(__output10);
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the year box's cell, adds one empty cell spanning two columns, ends the row, and
        /// opens the next row's first cell. The CVV caption that follows renders inside that cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control142() {
            global::System.Web.UI.LiteralControl __ctrl;
            __ctrl = new global::System.Web.UI.LiteralControl();
            object[] __output11 = new object[5];
            __output11[0] = __ctrl;
            __output11[2] = 50068;
            __output11[3] = 531;
            __output11[4] = true;
            __PageInspector_SetTraceData(__output11);
            __ctrl.Text = @"
                                                                    </td>
                                                                    <td colspan=""2"">&nbsp;
                                                                    </td>
                                                                </tr>
                                                                <tr>
                                                                    <td>
                                                                        ";
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the bold "Card CVV Code:" caption in lblCardCVV at the shared 120-pixel width,
        /// then traces and returns it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblCardCVV() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblCardCVV = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(__ctrl)).ApplyStyleSheetThemeInternal();
            __ctrl.ID = "lblCardCVV";
            __ctrl.AssociatedControlID = "tbConfirmBookingLength";
            __ctrl.ClientIDMode = global::System.Web.UI.ClientIDMode.AutoID;
            __ctrl.Font.Bold = true;
            // The caption text is a literal. Changing it here changes only what the user reads,
            // not any check on the CVV value.
            __ctrl.Text = "Card CVV Code:";
            __ctrl.Width = new global::System.Web.UI.WebControls.Unit(120D, global::System.Web.UI.WebControls.UnitType.Pixel);
            object[] __output12 = new object[5];
            __output12[0] = __ctrl;
            __output12[2] = 50599;
            __output12[3] = 333;
            __output12[4] = false;
            __PageInspector_SetTraceData(__output12);
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the caption cell and opens a cell spanning four columns, so the CVV text box sits
        /// alone in a wide cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control143() {
            global::System.Web.UI.LiteralControl __ctrl;
            __ctrl = new global::System.Web.UI.LiteralControl();
            object[] __output13 = new object[5];
            __output13[0] = __ctrl;
            __output13[2] = 50932;
            __output13[3] = 235;
            __output13[4] = true;
            __PageInspector_SetTraceData(__output13);
            __ctrl.Text = @"
                                                                    </td>
                                                                    <td colspan=""4"">
                                                                        ";
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the CVV text box in tbCardCVV, 45 pixels wide, with a hover hint and the client
        /// name "tbCardCVV". No length, mask or validation settings are applied here, so the value
        /// is whatever text the user typed.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxTextBox __BuildControltbCardCVV() {
            global::DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
            this.tbCardCVV = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(__ctrl)).ApplyStyleSheetThemeInternal();
            __ctrl.ID = "tbCardCVV";
            __ctrl.ClientIDMode = global::System.Web.UI.ClientIDMode.AutoID;
            __ctrl.Width = new global::System.Web.UI.WebControls.Unit(45D, global::System.Web.UI.WebControls.UnitType.Pixel);
            // The ToolTip is rendered as the element's title, so the hint shows on hover and takes
            // up no layout space.
            __ctrl.ToolTip = "The security code is normally located on the reverse of the card.";
            ((global::DevExpress.Web.ASPxEditors.ASPxEditBase)(__ctrl)).ClientInstanceName = "tbCardCVV";
            object[] __output14 = new object[5];
            __output14[0] = __ctrl;
            __output14[2] = 51167;
            __output14[3] = 358;
            __output14[4] = false;
            __PageInspector_SetTraceData(__output14);
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the CVV cell and row, then opens a new row whose first cell uses class style4,
        /// the caption cell for the address rows below.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control144() {
            global::System.Web.UI.LiteralControl __ctrl;
            __ctrl = new global::System.Web.UI.LiteralControl();
            object[] __output15 = new object[5];
            __output15[0] = __ctrl;
            __output15[2] = 51525;
            __output15[3] = 379;
            __output15[4] = true;
            __PageInspector_SetTraceData(__output15);
            __ctrl.Text = @"
                                                                    </td>
                                                                </tr>
                                                                <tr>
                                                                    <td class=""style4"">
                                                                        ";
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the bold "Street Address:" caption. The field holding this label is named
        /// StreetAddress, while the matching input is tbStreetAddress; code that needs the typed
        /// address must read the text box, not this field.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControlStreetAddress() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            // The label is published to its field before configuration, as with every other named
            // control here.
            this.StreetAddress = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(__ctrl)).ApplyStyleSheetThemeInternal();
            __ctrl.ID = "StreetAddress";
            __ctrl.AssociatedControlID = "tbConfirmBookingLength";
            __ctrl.ClientIDMode = global::System.Web.UI.ClientIDMode.AutoID;
            __ctrl.Font.Bold = true;
            __ctrl.Text = "Street Address:";
            __ctrl.Width = new global::System.Web.UI.WebControls.Unit(120D, global::System.Web.UI.WebControls.UnitType.Pixel);
            object[] __output16 = new object[5];
            __output16[0] = __ctrl;
            __output16[2] = 51904;
            __output16[3] = 337;
            __output16[4] = false;
            __PageInspector_SetTraceData(__output16);
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the caption cell and opens a class-style5 cell spanning four columns for the
        /// address text box. The city, state and post-code rows repeat this exact fragment.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control145() {
            global::System.Web.UI.LiteralControl __ctrl;
            __ctrl = new global::System.Web.UI.LiteralControl();
            object[] __output17 = new object[5];
            __output17[0] = __ctrl;
            __output17[2] = 52241;
            __output17[3] = 250;
            __output17[4] = true;
            __PageInspector_SetTraceData(__output17);
            __ctrl.Text = @"
                                                                    </td>
                                                                    <td class=""style5"" colspan=""4"">
                                                                        ";
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the street-address text box in tbStreetAddress. It has no client instance name,
        /// so only server code and the AutoID-based client ID reach it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxTextBox __BuildControltbStreetAddress() {
            global::DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
            this.tbStreetAddress = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(__ctrl)).ApplyStyleSheetThemeInternal();
            __ctrl.ID = "tbStreetAddress";
            __ctrl.ClientIDMode = global::System.Web.UI.ClientIDMode.AutoID;
            // 170 pixels, the same width as the city and state boxes, which keeps the address
            // inputs aligned.
            __ctrl.Width = new global::System.Web.UI.WebControls.Unit(170D, global::System.Web.UI.WebControls.UnitType.Pixel);
            object[] __output18 = new object[5];
            __output18[0] = __ctrl;
            __output18[2] = 52491;
            __output18[3] = 181;
            __output18[4] = false;
            __PageInspector_SetTraceData(__output18);
            return __ctrl;
        }
        
        /// <summary>
        /// Same row break as after the CVV box: it closes the cell and row, then opens a row with a
        /// style4 caption cell, here for the city.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control146() {
            global::System.Web.UI.LiteralControl __ctrl;
            __ctrl = new global::System.Web.UI.LiteralControl();
            object[] __output19 = new object[5];
            __output19[0] = __ctrl;
            __output19[2] = 52672;
            __output19[3] = 379;
            __output19[4] = true;
            __PageInspector_SetTraceData(__output19);
            __ctrl.Text = @"
                                                                    </td>
                                                                </tr>
                                                                <tr>
                                                                    <td class=""style4"">
                                                                        ";
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the bold "City:" caption in lblCity with the shared 120-pixel width.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblCity() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblCity = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(__ctrl)).ApplyStyleSheetThemeInternal();
            __ctrl.ID = "lblCity";
            __ctrl.AssociatedControlID = "tbConfirmBookingLength";
            __ctrl.ClientIDMode = global::System.Web.UI.ClientIDMode.AutoID;
            __ctrl.Font.Bold = true;
            __ctrl.Text = "City:";
            __ctrl.Width = new global::System.Web.UI.WebControls.Unit(120D, global::System.Web.UI.WebControls.UnitType.Pixel);
            object[] __output20 = new object[5];
            __output20[0] = __ctrl;
            __output20[2] = 53051;
            __output20[3] = 321;
            __output20[4] = false;
            __PageInspector_SetTraceData(__output20);
            return __ctrl;
        }
        
        /// <summary>
        /// Opens the style5, four-column cell that the city text box renders into.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control147() {
            global::System.Web.UI.LiteralControl __ctrl;
            __ctrl = new global::System.Web.UI.LiteralControl();
            object[] __output21 = new object[5];
            __output21[0] = __ctrl;
            __output21[2] = 53372;
            __output21[3] = 250;
            __output21[4] = true;
            __PageInspector_SetTraceData(__output21);
            __ctrl.Text = @"
                                                                    </td>
                                                                    <td class=""style5"" colspan=""4"">
                                                                        ";
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the city text box in tbCity at 170 pixels. Like the street box, it sets no
        /// client instance name.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxTextBox __BuildControltbCity() {
            global::DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
            this.tbCity = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(__ctrl)).ApplyStyleSheetThemeInternal();
            __ctrl.ID = "tbCity";
            __ctrl.ClientIDMode = global::System.Web.UI.ClientIDMode.AutoID;
            __ctrl.Width = new global::System.Web.UI.WebControls.Unit(170D, global::System.Web.UI.WebControls.UnitType.Pixel);
            object[] __output22 = new object[5];
            __output22[0] = __ctrl;
            __output22[2] = 53622;
            __output22[3] = 172;
            __output22[4] = false;
            __PageInspector_SetTraceData(__output22);
            return __ctrl;
        }
        
        /// <summary>
        /// Ends the city row and opens the state row's caption cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control148() {
            global::System.Web.UI.LiteralControl __ctrl;
            __ctrl = new global::System.Web.UI.LiteralControl();
            object[] __output23 = new object[5];
            __output23[0] = __ctrl;
            __output23[2] = 53794;
            __output23[3] = 379;
            __output23[4] = true;
            __PageInspector_SetTraceData(__output23);
            __ctrl.Text = @"
                                                                    </td>
                                                                </tr>
                                                                <tr>
                                                                    <td class=""style4"">
                                                                        ";
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the bold "State:" caption in lblState.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblState() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblState = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(__ctrl)).ApplyStyleSheetThemeInternal();
            __ctrl.ID = "lblState";
            __ctrl.AssociatedControlID = "tbConfirmBookingLength";
            __ctrl.ClientIDMode = global::System.Web.UI.ClientIDMode.AutoID;
            __ctrl.Font.Bold = true;
            __ctrl.Text = "State:";
            __ctrl.Width = new global::System.Web.UI.WebControls.Unit(120D, global::System.Web.UI.WebControls.UnitType.Pixel);
            object[] __output24 = new object[5];
            __output24[0] = __ctrl;
            __output24[2] = 54173;
            __output24[3] = 323;
            __output24[4] = false;
            __PageInspector_SetTraceData(__output24);
            return __ctrl;
        }
        
        /// <summary>
        /// Opens the wide style5 cell for the state input.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control149() {
            global::System.Web.UI.LiteralControl __ctrl;
            __ctrl = new global::System.Web.UI.LiteralControl();
            object[] __output25 = new object[5];
            __output25[0] = __ctrl;
            __output25[2] = 54496;
            __output25[3] = 250;
            __output25[4] = true;
            __PageInspector_SetTraceData(__output25);
            __ctrl.Text = @"
                                                                    </td>
                                                                    <td class=""style5"" colspan=""4"">
                                                                        ";
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the state text box in tbState. It is plain free text at 170 pixels, with no list
        /// of allowed values.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxTextBox __BuildControltbState() {
            global::DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ASPxTextBox();
            this.tbState = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(__ctrl)).ApplyStyleSheetThemeInternal();
            __ctrl.ID = "tbState";
            __ctrl.ClientIDMode = global::System.Web.UI.ClientIDMode.AutoID;
            __ctrl.Width = new global::System.Web.UI.WebControls.Unit(170D, global::System.Web.UI.WebControls.UnitType.Pixel);
            object[] __output26 = new object[5];
            __output26[0] = __ctrl;
            __output26[2] = 54746;
            __output26[3] = 173;
            __output26[4] = false;
            __PageInspector_SetTraceData(__output26);
            return __ctrl;
        }
        
        /// <summary>
        /// Ends the state row and opens the post-code row's style4 caption cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control150() {
            global::System.Web.UI.LiteralControl __ctrl;
            __ctrl = new global::System.Web.UI.LiteralControl();
            object[] __output27 = new object[5];
            __output27[0] = __ctrl;
            __output27[2] = 54919;
            __output27[3] = 379;
            __output27[4] = true;
            __PageInspector_SetTraceData(__output27);
            __ctrl.Text = @"
                                                                    </td>
                                                                </tr>
                                                                <tr>
                                                                    <td class=""style4"">
                                                                        ";
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the bold "Post Code:" caption in lblPostCode, the last caption in this sequence.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::DevExpress.Web.ASPxEditors.ASPxLabel __BuildControllblPostCode() {
            global::DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new global::DevExpress.Web.ASPxEditors.ASPxLabel();
            this.lblPostCode = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            ((DevExpress.Web.ASPxClasses.ASPxWebControl)(__ctrl)).ApplyStyleSheetThemeInternal();
            __ctrl.ID = "lblPostCode";
            __ctrl.AssociatedControlID = "tbConfirmBookingLength";
            __ctrl.ClientIDMode = global::System.Web.UI.ClientIDMode.AutoID;
            __ctrl.Font.Bold = true;
            __ctrl.Text = "Post Code:";
            __ctrl.Width = new global::System.Web.UI.WebControls.Unit(120D, global::System.Web.UI.WebControls.UnitType.Pixel);
            object[] __output28 = new object[5];
            __output28[0] = __ctrl;
            __output28[2] = 55298;
            __output28[3] = 330;
            __output28[4] = false;
            __PageInspector_SetTraceData(__output28);
            return __ctrl;
        }
        
        /// <summary>
        /// The last fragment here. It closes the post-code caption cell and leaves a style5 cell
        /// spanning four columns open. Whatever renders next goes into that cell, and later markup
        /// must close it and its row to keep the table well formed.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private global::System.Web.UI.LiteralControl __BuildControl__control151() {
            global::System.Web.UI.LiteralControl __ctrl;
            __ctrl = new global::System.Web.UI.LiteralControl();
            object[] __output29 = new object[5];
            __output29[0] = __ctrl;
            __output29[2] = 55628;
            __output29[3] = 250;
            __output29[4] = true;
            __PageInspector_SetTraceData(__output29);
            __ctrl.Text = @"
                                                                    </td>
                                                                    <td class=""style5"" colspan=""4"">
                                                                        ";
            return __ctrl;
        }
        #endregion
    }
}
