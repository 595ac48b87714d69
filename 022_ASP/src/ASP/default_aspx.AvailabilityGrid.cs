/*
 * Builds part of the control tree for a court-booking page: a data-bound ASPxGridView with one
 * column per court, and a request form of labels, combo boxes and a text box laid out in an HTML
 * table. Each builder method either creates one control or configures a settings object that a
 * parent builder passes in. @__BuildControlASPxGridView1 hands the grid's behaviour, settings,
 * column and pager objects to their builders, and @__BuildControl__control19 fills the column
 * collection by calling the column builders in sequence. Builders for named controls also store
 * each control in a page field such as ASPxGridView1 or ASPxComboBoxCourt, so event handlers on
 * the page can reach it. The LiteralControl builders return raw markup fragments that close and
 * open table cells and rows around the form controls, so the table markup balances only when
 * fragments and controls render in their intended sequence.
 */
namespace ASP {
    using System;
    using System.Linq;
    using System.Web;
    using System.Web.Profile;
    using System.Web.Security;
    using System.Web.SessionState;
    using System.Web.UI;
    using System.Web.UI.HtmlControls;
    using System.Web.UI.WebControls;
    using System.Data.SqlClient;
    using DevExpress.Web.ASPxEditors;
    using System.Web.UI.WebControls.WebParts;
    using DevExpress.Xpo;
    using DevExpress.Data.Filtering;
    using DevExpress.Web.ASPxGridView;
    
    
    public partial class default_aspx : CalleRio.Default, System.Web.SessionState.IRequiresSessionState, System.Web.IHttpAsyncHandler, System.Web.IHttpHandler {
        
        /// <summary>
        /// Creates the grid column for the Court7 field. FieldName must match a column name
        /// returned by the grid's data source or its cells stay empty. VisibleIndex 7 sets its
        /// position among the visible columns, and Name repeats the field name so the column can be
        /// found by name.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control40() {
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn __ctrl;
            __ctrl = new DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            __ctrl.FieldName = "Court7";
            __ctrl.VisibleIndex = 7;
            __ctrl.Name = "Court7";
            // The column owns its HeaderStyle object, so the header builder changes it in place
            // rather than returning a new style.
            this.@__BuildControl__control41(__ctrl.HeaderStyle);
            return __ctrl;
        }
        
        /// <summary>
        /// Makes header text bold for the Court8 column; the style object it receives belongs to
        /// that column.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control43(DevExpress.Web.ASPxGridView.GridViewHeaderStyle __ctrl) {
            __ctrl.Font.Bold = true;
        }
        
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__BuildControl__control42() {
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn __ctrl;
            __ctrl = new DevExpress.Web.ASPxGridView.GridViewDataTextColumn();
            __ctrl.FieldName = "Court8";
            __ctrl.VisibleIndex = 8;
            __ctrl.Name = "Court8";
            this.@__BuildControl__control43(__ctrl.HeaderStyle);
            return __ctrl;
        }
        
        /// <summary>
        /// Fills the grid's column collection. Columns enter the collection in the order they are
        /// added here; where a column sets VisibleIndex, that value decides its display position.
        /// The first entry is a command column and the fourth is a date column, while the others
        /// are text columns.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control19(DevExpress.Web.ASPxGridView.GridViewColumnCollection __ctrl) {
            DevExpress.Web.ASPxGridView.GridViewCommandColumn @__ctrl1;
            @__ctrl1 = this.@__BuildControl__control20();
            __ctrl.Add(@__ctrl1);
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl2;
            @__ctrl2 = this.@__BuildControl__control21();
            __ctrl.Add(@__ctrl2);
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl3;
            @__ctrl3 = this.@__BuildControl__control23();
            __ctrl.Add(@__ctrl3);
            // This slot holds a GridViewDataDateColumn rather than a text column, so its builder
            // returns a date column type and the local variable is typed to match.
            DevExpress.Web.ASPxGridView.GridViewDataDateColumn @__ctrl4;
            @__ctrl4 = this.@__BuildControl__control24();
            __ctrl.Add(@__ctrl4);
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl5;
            @__ctrl5 = this.@__BuildControl__control28();
            __ctrl.Add(@__ctrl5);
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl6;
            @__ctrl6 = this.@__BuildControl__control30();
            __ctrl.Add(@__ctrl6);
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl7;
            @__ctrl7 = this.@__BuildControl__control32();
            __ctrl.Add(@__ctrl7);
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl8;
            @__ctrl8 = this.@__BuildControl__control34();
            __ctrl.Add(@__ctrl8);
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl9;
            @__ctrl9 = this.@__BuildControl__control36();
            __ctrl.Add(@__ctrl9);
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl10;
            @__ctrl10 = this.@__BuildControl__control38();
            __ctrl.Add(@__ctrl10);
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl11;
            // The last two columns added are the Court7 and Court8 columns built by
            // @__BuildControl__control40 and @__BuildControl__control42.
            @__ctrl11 = this.@__BuildControl__control40();
            __ctrl.Add(@__ctrl11);
            DevExpress.Web.ASPxGridView.GridViewDataTextColumn @__ctrl12;
            @__ctrl12 = this.@__BuildControl__control42();
            __ctrl.Add(@__ctrl12);
        }
        
        /// <summary>
        /// Hides the grid's pager and sets the page size to 96, so up to 96 rows render on one
        /// page. With the pager hidden, the page offers no pager control to reach rows past the
        /// first page, so the data source should return no more rows than this size.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control44(DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings __ctrl) {
            __ctrl.Visible = false;
            __ctrl.PageSize = 96;
        }
        
        /// <summary>
        /// Creates the availability grid, stores it in the ASPxGridView1 field and configures it.
        /// The sub-builders receive the grid's own settings objects and change them in place, so
        /// they must run after the grid exists.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxGridView.ASPxGridView @__BuildControlASPxGridView1() {
            DevExpress.Web.ASPxGridView.ASPxGridView __ctrl;
            __ctrl = new DevExpress.Web.ASPxGridView.ASPxGridView();
            // The field is assigned before any further configuration, so the page holds the
            // reference as soon as the control is created.
            this.ASPxGridView1 = __ctrl;
            // The skin and theme are applied before the explicit property values below, so the
            // values set here take precedence over any the skin supplies.
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxGridView1";
            // Automatic column generation is off, so the grid shows only the columns that
            // @__BuildControl__control19 adds, even if the data source returns other fields.
            __ctrl.AutoGenerateColumns = false;
            // DataSourceID names the data source control by its ID string. The grid looks up a
            // control with ID SqlDataSource1 when it binds, so renaming that control breaks
            // binding.
            __ctrl.DataSourceID = "SqlDataSource1";
            // KeyFieldName identifies each row by its ID field, which must therefore be present
            // in, and unique across, the rows the data source returns.
            __ctrl.KeyFieldName = "ID";
            // ClientInstanceName courtBookingGrid is the name client-side script uses to reach
            // this grid, for example to start a callback, so changing it means changing the script
            // too.
            __ctrl.ClientInstanceName = "courtBookingGrid";
            // Behaviour, general settings, columns and pager are configured by handing each
            // settings object to its own builder.
            this.@__BuildControl__control17(__ctrl.SettingsBehavior);
            this.@__BuildControl__control18(__ctrl.Settings);
            this.@__BuildControl__control19(__ctrl.Columns);
            this.@__BuildControl__control44(__ctrl.SettingsPager);
            // HtmlDataCellPrepared is raised for each data cell as it is prepared for rendering,
            // which lets the page handler adjust individual cells. CustomCallback is raised when
            // client script starts a grid callback. Both are wired to handler methods on this page
            // class.
            __ctrl.HtmlDataCellPrepared += new DevExpress.Web.ASPxGridView.ASPxGridViewTableDataCellEventHandler(this.ASPxGridView1_HtmlDataCellPrepared);
            __ctrl.CustomCallback += new DevExpress.Web.ASPxGridView.ASPxGridViewCustomCallbackEventHandler(this.ASPxGridView1_CustomCallback);
            return __ctrl;
        }
        
        /// <summary>
        /// Returns a line break fragment that separates the grid from the offline-bookings label.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control45() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                        <br />\r\n                                        ");
            return __ctrl;
        }
        
        /// <summary>
        /// Creates a label with a fixed message saying reservations are disabled and stores it in
        /// aspxlblBookingsOffline. Nothing in this builder sets its visibility; it carries only ID
        /// and text.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlaspxlblBookingsOffline() {
            DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.aspxlblBookingsOffline = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "aspxlblBookingsOffline";
            __ctrl.Text = "Reservations are currently disabled. Please try again later.";
            return __ctrl;
        }
        
        /// <summary>
        /// This fragment adds two line breaks, closes the current cell and row, and opens a new row
        /// whose cell spans two columns for the booking request area.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control46() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                        <br />\r\n                                        <br />\r\n                                    </td>\r\n                                </tr>\r\n                                <tr>\r\n                                    <td colspan=\"2\">\r\n                                        ");
            return __ctrl;
        }
        
        /// <summary>
        /// Opens a centred nested table 565 pixels wide in bold Tahoma, with a first row whose cell
        /// spans two columns for the request instructions.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control49() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                    <table align=\"center\" style=\"margin: auto; font-family: Tahoma; font-weight: bold; width: 565px;\">\r\n                                                        <tr>\r\n                                                            <td colspan=\"2\">\r\n                                                                ");
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the instruction label above the booking request fields and stores it in
        /// ASPxLabelToRequest.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabelToRequest() {
            DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabelToRequest = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxLabelToRequest";
            __ctrl.Text = "To request a booking, please complete the following information: ";
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the instruction cell and row and opens the next row, whose first cell spans two
        /// columns for the Court caption.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control50() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                            </td>\r\n                                                        </tr>\r\n                                                        <tr>\r\n                                                            <td colspan=\"2\">\r\n                                                                ");
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the Court caption label shown beside the court selector.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabelCourt() {
            DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabelCourt = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxLabelCourt";
            __ctrl.Text = "Court:";
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the caption cell and opens a sibling cell spanning two columns that will hold the
        /// court combo box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control51() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                            </td>\r\n                                                            <td colspan=\"2\">\r\n                                                                ");
            return __ctrl;
        }
        
        /// <summary>
        /// Marks the field as required, so an empty selection fails validation.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control53(DevExpress.Web.ASPxEditors.RequiredFieldValidationPattern __ctrl) {
            __ctrl.IsRequired = true;
        }
        
        /// <summary>
        /// Configures validation for the court combo. Validation runs as part of the BookingFields
        /// group, so it is checked only when validation for that group is triggered, and
        /// SetFocusOnError moves focus to this editor when the check fails.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void @__BuildControl__control52(DevExpress.Web.ASPxEditors.ValidationSettings __ctrl) {
            __ctrl.SetFocusOnError = true;
            __ctrl.ValidationGroup = "BookingFields";
            this.@__BuildControl__control53(__ctrl.RequiredField);
        }
        
        /// <summary>
        /// Creates the court selector and stores it in ASPxComboBoxCourt. No items are added here.
        /// ValueType string makes the selected value a string, and cbCourtRequested is its name for
        /// client script. Of the combo boxes built in this class, only this one has required-field
        /// validation.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxComboBox @__BuildControlASPxComboBoxCourt() {
            DevExpress.Web.ASPxEditors.ASPxComboBox __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxComboBox();
            this.ASPxComboBoxCourt = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxComboBoxCourt";
            __ctrl.ValueType = typeof(string);
            __ctrl.ClientInstanceName = "cbCourtRequested";
            __ctrl.ToolTip = "Which facility would you like to book.";
            this.@__BuildControl__control52(__ctrl.ValidationSettings);
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the court row and opens the next row for the hire date caption.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control54() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                            </td>\r\n                                                        </tr>\r\n                                                        <tr>\r\n                                                            <td colspan=\"2\">\r\n                                                                ");
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the Hire Date caption label and stores it in ASPxLbl.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLbl() {
            DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLbl = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxLbl";
            __ctrl.Text = "Hire Date:";
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the caption cell and opens a sibling two-column cell for the hire date value
        /// label.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control55() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                            </td>\r\n                                                            <td colspan=\"2\">\r\n                                                                ");
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the label that shows the chosen hire date and stores it in ASPxLblHireDate. No
        /// Text is set here, and client script can reach it as lblHireDate. A ValueType entry is
        /// also written through IAttributeAccessor as a plain string attribute.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLblHireDate() {
            DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLblHireDate = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxLblHireDate";
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("ValueType", "System.String");
            __ctrl.ClientInstanceName = "lblHireDate";
            __ctrl.ToolTip = "The date of the hire. To change the date, select another date from above.";
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the hire date row and opens the next row for the start time caption.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control56() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                            </td>\r\n                                                        </tr>\r\n                                                        <tr>\r\n                                                            <td colspan=\"2\">\r\n                                                                ");
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the Start Time caption label.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabelStartTime() {
            DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabelStartTime = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxLabelStartTime";
            __ctrl.Text = "Start Time:";
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the caption cell and opens a sibling two-column cell for the start time combo
        /// box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control57() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                            </td>\r\n                                                            <td colspan=\"2\">\r\n                                                                ");
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the start time selector and stores it in ASPxComboBoxStartTime. Its value is
        /// typed as string, client script refers to it as cbStartTime, and no items or validation
        /// are set here.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxComboBox @__BuildControlASPxComboBoxStartTime() {
            DevExpress.Web.ASPxEditors.ASPxComboBox __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxComboBox();
            this.ASPxComboBoxStartTime = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxComboBoxStartTime";
            __ctrl.ValueType = typeof(string);
            __ctrl.ClientInstanceName = "cbStartTime";
            __ctrl.ToolTip = "When do you wish the booking to commence.";
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the start time row and opens a row whose caption cell uses the style3 class and
        /// aligns its content to the top.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control58() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                            </td>\r\n                                                        </tr>\r\n                                                        <tr>\r\n                                                            <td colspan=\"2\" class=\"style3\" valign=\"top\">\r\n                                                                ");
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the For how long caption label.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabelLength() {
            DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabelLength = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxLabelLength";
            __ctrl.Text = "For how long:";
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the caption cell and opens a sibling two-column cell, also with class style3, for
        /// the duration combo box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control59() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                            </td>\r\n                                                            <td colspan=\"2\" class=\"style3\">\r\n                                                                ");
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the duration selector and stores it in ASPxComboBoxHowLong. Unlike the court and
        /// start time combos, no ValueType is set here, so the editor's default value type applies.
        /// Client script refers to it as cbBookingLength.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxComboBox @__BuildControlASPxComboBoxHowLong() {
            DevExpress.Web.ASPxEditors.ASPxComboBox __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxComboBox();
            this.ASPxComboBoxHowLong = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxComboBoxHowLong";
            __ctrl.ClientInstanceName = "cbBookingLength";
            __ctrl.ToolTip = "How long do you require the facility.";
            return __ctrl;
        }
        
        /// <summary>
        /// Puts a non-breaking space after the duration combo, closes the row, and opens a row with
        /// a cell spanning four columns for the additional players heading.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control60() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                                &nbsp;\r\n                                                            </td>\r\n                                                        </tr>\r\n                                                        <tr>\r\n                                                            <td colspan=\"4\">\r\n                                                                ");
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the heading label that asks for details of the additional players.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabel4Players() {
            DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabel4Players = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxLabel4Players";
            __ctrl.Text = "Please complete the following information for all additional players:";
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the heading row and opens a row whose first plain cell holds the First Name
        /// column caption.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control61() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                            </td>\r\n                                                        </tr>\r\n                                                        <tr>\r\n                                                            <td>\r\n                                                                ");
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the First Name caption for the additional players section.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabel4PlayersFName() {
            DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabel4PlayersFName = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxLabel4PlayersFName";
            __ctrl.Text = "First Name:";
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the first caption cell and opens a two-column cell for the Last Name caption.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control62() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                            </td>\r\n                                                            <td colspan=\"2\">\r\n                                                                ");
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the Last Name caption for the additional players section.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabel4PlayersLName() {
            DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabel4PlayersLName = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxLabel4PlayersLName";
            __ctrl.Text = "Last Name:";
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the Last Name cell and opens a single cell for the membership number caption.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control63() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                            </td>\r\n                                                            <td>\r\n                                                                ");
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the Membership Number caption, the third header of the players section.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxLabel @__BuildControlASPxLabel4PlayersNumber() {
            DevExpress.Web.ASPxEditors.ASPxLabel __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxLabel();
            this.ASPxLabel4PlayersNumber = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxLabel4PlayersNumber";
            __ctrl.Text = "Membership Number:";
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the caption row and opens the first data row, whose first cell takes 33 percent
        /// of the table width for a first-name box.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control64() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                            </td>\r\n                                                        </tr>\r\n                                                        <tr>\r\n                                                            <td width=\"33%\">\r\n                                                                ");
            return __ctrl;
        }
        
        /// <summary>
        /// Creates the first-name text box for the second player, 170 pixels wide, and stores it in
        /// ASPxTB4PlayersFName2. Client script can reach it as tb4PlayersF2, and no validation is
        /// attached to it here.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private DevExpress.Web.ASPxEditors.ASPxTextBox @__BuildControlASPxTB4PlayersFName2() {
            DevExpress.Web.ASPxEditors.ASPxTextBox __ctrl;
            __ctrl = new DevExpress.Web.ASPxEditors.ASPxTextBox();
            this.ASPxTB4PlayersFName2 = __ctrl;
            __ctrl.ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxTB4PlayersFName2";
            __ctrl.Width = new System.Web.UI.WebControls.Unit(170D, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl.ToolTip = "The second players first name.";
            __ctrl.ClientInstanceName = "tb4PlayersF2";
            return __ctrl;
        }
        
        /// <summary>
        /// Closes the first-name cell and opens a two-column cell, also 33 percent wide, next to it
        /// in the same player row.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl @__BuildControl__control65() {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                            </td>\r\n                                                            <td colspan=\"2\" width=\"33%\">\r\n                                                                ");
            return __ctrl;
        }
    }
}
