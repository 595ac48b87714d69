/*
 * Builds part of the page's control tree: a modal payment-selector popup control, its windows, and
 * a hidden client-side timer. Each builder method creates one control or fills one collection,
 * sets its properties, calls the builders for its children, and returns the result to its caller.
 * The page keeps references to ReportToolbar1, ReportViewer1, PopupControlContentControl6,
 * ASPxPopupControlPaymentSelector and ASPxTimer1 so that other page code can reach them. The
 * receipt window holds a report toolbar above a report viewer. The toolbar is only tied to the
 * viewer when data binding reaches it, because the viewer is built after the toolbar.
 */
using System;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Xml.Linq;

using System.Security.Cryptography;

using CalleRio;
using DevExpress.Web.ASPxFileManager;
using DevExpress.Web.ASPxEditors;
using DevExpress.Xpo.DB;
using DevExpress.Xpo;
using DevExpress.Web.ASPxUploadControl;
using DevExpress.Data.Linq.Helpers;
using System.Data.SqlClient;
using DevExpress.Data.Filtering;
using System.Web.Configuration;


namespace ASP
{
    public partial class default_aspx : CalleRio.Default, System.Web.SessionState.IRequiresSessionState, System.Web.IHttpAsyncHandler, System.Web.IHttpHandler
    {
        /// <summary>
        /// Called by __BuildControl__control100 with that window's ContentCollection; it adds the
        /// single content control returned by __BuildControl__control102.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control101(DevExpress.Web.ASPxClasses.ContentControlCollection __ctrl)
        {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl __ctrl1 = this.__BuildControl__control102();
            __ctrl.Add(__ctrl1);
        }
        /// <summary>
        /// Creates the modal "Credit Card Details" window, which __BuildControl__control81 adds to
        /// the payment selector as its third window.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxPopupControl.PopupWindow __BuildControl__control100()
        {
            DevExpress.Web.ASPxPopupControl.PopupWindow __ctrl;
            __ctrl = new DevExpress.Web.ASPxPopupControl.PopupWindow();
            __ctrl.HeaderText = "Credit Card Details";
            // Name identifies the window inside the popup control's Windows collection and is
            // separate from the visible HeaderText.
            __ctrl.Name = "windowGetCreditCardDetails";
            // Ties the window to the client element whose ID is getCCDetails; that element must
            // exist in the page markup for the binding to take effect.
            __ctrl.PopupElementID = "getCCDetails";
            // Modal blocks interaction with the page behind the window, while
            // ShowPageScrollbarWhenModal keeps the page scrollbar visible during that time.
            __ctrl.Modal = true;
            __ctrl.ShowPageScrollbarWhenModal = true;
            // The content is filled only after the window's own properties are set, and the window
            // returns with its content already attached.
            this.__BuildControl__control101(__ctrl.ContentCollection);
            return __ctrl;
        }
        /// <summary>
        /// Opening div markup that __BuildControlPopupControlContentControl6 places before the
        /// report toolbar; the closing tag comes from __BuildControl__control198, so the two wrap
        /// the toolbar.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control168()
        {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                <div>\r\n                                                    ");
            return __ctrl;
        }
        /// <summary>
        /// Each toolbar item builder returns a new item, and __BuildControl__control169 sets their
        /// order on the toolbar. This one is the search button.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarButton __BuildControl__control170()
        {
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarButton();
            __ctrl.ItemKind = DevExpress.XtraReports.Web.ReportToolbarItemKind.Search;
            __ctrl.ToolTip = "Display the search window";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarSeparator __BuildControl__control171()
        {
            DevExpress.XtraReports.Web.ReportToolbarSeparator __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarSeparator();
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarButton __BuildControl__control172()
        {
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarButton();
            __ctrl.ItemKind = DevExpress.XtraReports.Web.ReportToolbarItemKind.PrintReport;
            __ctrl.ToolTip = "Print the report";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarButton __BuildControl__control173()
        {
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarButton();
            __ctrl.ItemKind = DevExpress.XtraReports.Web.ReportToolbarItemKind.PrintPage;
            __ctrl.ToolTip = "Print the current page";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarSeparator __BuildControl__control174()
        {
            DevExpress.XtraReports.Web.ReportToolbarSeparator __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarSeparator();
            return __ctrl;
        }
        /// <summary>
        /// The first-page button starts disabled, and so does the previous-page button built next.
        /// </summary>
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarButton __BuildControl__control175()
        {
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarButton();
            __ctrl.Enabled = false;
            __ctrl.ItemKind = DevExpress.XtraReports.Web.ReportToolbarItemKind.FirstPage;
            __ctrl.ToolTip = "First Page";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarButton __BuildControl__control176()
        {
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarButton();
            __ctrl.Enabled = false;
            __ctrl.ItemKind = DevExpress.XtraReports.Web.ReportToolbarItemKind.PreviousPage;
            __ctrl.ToolTip = "Previous Page";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarLabel __BuildControl__control177()
        {
            DevExpress.XtraReports.Web.ReportToolbarLabel __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarLabel();
            __ctrl.Text = "Page";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarComboBox __BuildControl__control178()
        {
            DevExpress.XtraReports.Web.ReportToolbarComboBox __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarComboBox();
            __ctrl.ItemKind = DevExpress.XtraReports.Web.ReportToolbarItemKind.PageNumber;
            __ctrl.Width = new System.Web.UI.WebControls.Unit(65d, System.Web.UI.WebControls.UnitType.Pixel);
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarLabel __BuildControl__control179()
        {
            DevExpress.XtraReports.Web.ReportToolbarLabel __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarLabel();
            __ctrl.Text = "of";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarTextBox __BuildControl__control180()
        {
            DevExpress.XtraReports.Web.ReportToolbarTextBox __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarTextBox();
            __ctrl.IsReadOnly = true;
            __ctrl.ItemKind = DevExpress.XtraReports.Web.ReportToolbarItemKind.PageCount;
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarButton __BuildControl__control181()
        {
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarButton();
            __ctrl.ItemKind = DevExpress.XtraReports.Web.ReportToolbarItemKind.NextPage;
            __ctrl.ToolTip = "Next Page";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarButton __BuildControl__control182()
        {
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarButton();
            __ctrl.ItemKind = DevExpress.XtraReports.Web.ReportToolbarItemKind.LastPage;
            __ctrl.ToolTip = "Last Page";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarSeparator __BuildControl__control183()
        {
            DevExpress.XtraReports.Web.ReportToolbarSeparator __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarSeparator();
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarButton __BuildControl__control184()
        {
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarButton();
            __ctrl.ItemKind = DevExpress.XtraReports.Web.ReportToolbarItemKind.SaveToDisk;
            __ctrl.ToolTip = "Export a report and save it to the disk";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarButton __BuildControl__control185()
        {
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarButton();
            __ctrl.ItemKind = DevExpress.XtraReports.Web.ReportToolbarItemKind.SaveToWindow;
            __ctrl.ToolTip = "Export a report and show it in a new window";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ListElement __BuildControl__control188()
        {
            DevExpress.XtraReports.Web.ListElement __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ListElement();
            __ctrl.Text = "Pdf";
            __ctrl.Value = "pdf";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ListElement __BuildControl__control189()
        {
            DevExpress.XtraReports.Web.ListElement __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ListElement();
            __ctrl.Text = "Xls";
            __ctrl.Value = "xls";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ListElement __BuildControl__control190()
        {
            DevExpress.XtraReports.Web.ListElement __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ListElement();
            __ctrl.Text = "Rtf";
            __ctrl.Value = "rtf";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ListElement __BuildControl__control191()
        {
            DevExpress.XtraReports.Web.ListElement __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ListElement();
            __ctrl.Text = "Mht";
            __ctrl.Value = "mht";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ListElement __BuildControl__control192()
        {
            DevExpress.XtraReports.Web.ListElement __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ListElement();
            __ctrl.Text = "Text";
            __ctrl.Value = "txt";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ListElement __BuildControl__control193()
        {
            DevExpress.XtraReports.Web.ListElement __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ListElement();
            __ctrl.Text = "Csv";
            __ctrl.Value = "csv";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ListElement __BuildControl__control194()
        {
            DevExpress.XtraReports.Web.ListElement __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ListElement();
            __ctrl.Text = "Image";
            __ctrl.Value = "png";
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control187(DevExpress.XtraReports.Web.ListElementCollection __ctrl)
        {
            DevExpress.XtraReports.Web.ListElement __ctrl1 = this.__BuildControl__control188();
            __ctrl.Add(__ctrl1);
            DevExpress.XtraReports.Web.ListElement __ctrl2 = this.__BuildControl__control189();
            __ctrl.Add(__ctrl2);
            DevExpress.XtraReports.Web.ListElement __ctrl3 = this.__BuildControl__control190();
            __ctrl.Add(__ctrl3);
            DevExpress.XtraReports.Web.ListElement __ctrl4 = this.__BuildControl__control191();
            __ctrl.Add(__ctrl4);
            DevExpress.XtraReports.Web.ListElement __ctrl5 = this.__BuildControl__control192();
            __ctrl.Add(__ctrl5);
            DevExpress.XtraReports.Web.ListElement __ctrl6 = this.__BuildControl__control193();
            __ctrl.Add(__ctrl6);
            DevExpress.XtraReports.Web.ListElement __ctrl7 = this.__BuildControl__control194();
            __ctrl.Add(__ctrl7);
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbarComboBox __BuildControl__control186()
        {
            DevExpress.XtraReports.Web.ReportToolbarComboBox __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbarComboBox();
            __ctrl.ItemKind = DevExpress.XtraReports.Web.ReportToolbarItemKind.SaveFormat;
            __ctrl.Width = new System.Web.UI.WebControls.Unit(70d, System.Web.UI.WebControls.UnitType.Pixel);
            this.__BuildControl__control187(__ctrl.Elements);
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control169(DevExpress.XtraReports.Web.ReportToolbarItemCollection __ctrl)
        {
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl1 = this.__BuildControl__control170();
            __ctrl.Add(__ctrl1);
            DevExpress.XtraReports.Web.ReportToolbarSeparator __ctrl2 = this.__BuildControl__control171();
            __ctrl.Add(__ctrl2);
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl3 = this.__BuildControl__control172();
            __ctrl.Add(__ctrl3);
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl4 = this.__BuildControl__control173();
            __ctrl.Add(__ctrl4);
            DevExpress.XtraReports.Web.ReportToolbarSeparator __ctrl5 = this.__BuildControl__control174();
            __ctrl.Add(__ctrl5);
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl6 = this.__BuildControl__control175();
            __ctrl.Add(__ctrl6);
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl7 = this.__BuildControl__control176();
            __ctrl.Add(__ctrl7);
            DevExpress.XtraReports.Web.ReportToolbarLabel __ctrl8 = this.__BuildControl__control177();
            __ctrl.Add(__ctrl8);
            DevExpress.XtraReports.Web.ReportToolbarComboBox __ctrl9 = this.__BuildControl__control178();
            __ctrl.Add(__ctrl9);
            DevExpress.XtraReports.Web.ReportToolbarLabel __ctrl10 = this.__BuildControl__control179();
            __ctrl.Add(__ctrl10);
            DevExpress.XtraReports.Web.ReportToolbarTextBox __ctrl11 = this.__BuildControl__control180();
            __ctrl.Add(__ctrl11);
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl12 = this.__BuildControl__control181();
            __ctrl.Add(__ctrl12);
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl13 = this.__BuildControl__control182();
            __ctrl.Add(__ctrl13);
            DevExpress.XtraReports.Web.ReportToolbarSeparator __ctrl14 = this.__BuildControl__control183();
            __ctrl.Add(__ctrl14);
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl15 = this.__BuildControl__control184();
            __ctrl.Add(__ctrl15);
            DevExpress.XtraReports.Web.ReportToolbarButton __ctrl16 = this.__BuildControl__control185();
            __ctrl.Add(__ctrl16);
            DevExpress.XtraReports.Web.ReportToolbarComboBox __ctrl17 = this.__BuildControl__control186();
            __ctrl.Add(__ctrl17);
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control197(DevExpress.Web.ASPxClasses.Margins __ctrl)
        {
            __ctrl.MarginLeft = new System.Web.UI.WebControls.Unit(3d, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl.MarginRight = new System.Web.UI.WebControls.Unit(3d, System.Web.UI.WebControls.UnitType.Pixel);
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control196(DevExpress.XtraReports.Web.ReportToolbarLabelStyle __ctrl)
        {
            this.__BuildControl__control197(__ctrl.Margins);
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control195(DevExpress.XtraReports.Web.ReportToolbarStyles __ctrl)
        {
            this.__BuildControl__control196(__ctrl.LabelStyle);
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportToolbar __BuildControlReportToolbar1()
        {
            DevExpress.XtraReports.Web.ReportToolbar __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportToolbar();
            // The field is set at once so that page code and the DataBinding handler can reach the
            // toolbar through ReportToolbar1.
            this.ReportToolbar1 = __ctrl;
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);
            // The skin and the stylesheet theme are applied before the ID and the other
            // properties, so every explicit setting below overrides a theme value.
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ReportToolbar1";
            // With the default buttons turned off, only the items added by
            // __BuildControl__control169 appear.
            __ctrl.ShowDefaultButtons = false;
            this.__BuildControl__control169(__ctrl.Items);
            this.__BuildControl__control195(__ctrl.Styles);
            // The viewer link is deferred to DataBinding because ReportViewer1 is still unassigned
            // at this point; it is built later in __BuildControlPopupControlContentControl6.
            __ctrl.DataBinding +=new System.EventHandler(this.__DataBindingReportToolbar1);
            return __ctrl;
        }
        /// <summary>
        /// Runs when data binding reaches the toolbar. If no DataBind call reaches it, the toolbar
        /// is never connected to the viewer.
        /// </summary>
        public void __DataBindingReportToolbar1(object sender, System.EventArgs e)
        {
            DevExpress.XtraReports.Web.ReportToolbar Container = ((DevExpress.XtraReports.Web.ReportToolbar)(sender));
            // The cast expects the toolbar's binding container to be an ASPxPopupControl; any
            // other container makes this handler throw InvalidCastException.
            DevExpress.Web.ASPxPopupControl.ASPxPopupControl BindingContainer = ((DevExpress.Web.ASPxPopupControl.ASPxPopupControl)(((DevExpress.Web.ASPxClasses.ASPxWebControl)(Container)).BindingContainer));
            // By this time __BuildControlReportViewer1 has run, so ReportViewer1 refers to the
            // viewer in the same content control.
            Container.ReportViewer = ReportViewer1;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control198()
        {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                                </div>\r\n                                                ");
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.XtraReports.Web.ReportViewer __BuildControlReportViewer1()
        {
            DevExpress.XtraReports.Web.ReportViewer __ctrl;
            __ctrl = new DevExpress.XtraReports.Web.ReportViewer();
            this.ReportViewer1 = __ctrl;
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ReportViewer1";
            // The report is chosen by its type name as a string, so renaming that report type
            // without updating this value breaks the link.
            __ctrl.ReportName = "CalleRio.OnlineReceipt";
            // Removing the handler before adding it keeps a single ReportViewer1_Unload
            // subscription, even if this builder runs more than once on the same control.
            __ctrl.Unload -= new System.EventHandler(this.ReportViewer1_Unload);
            __ctrl.Unload +=new System.EventHandler(this.ReportViewer1_Unload);
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control199()
        {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                            ");
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxPopupControl.PopupControlContentControl __BuildControlPopupControlContentControl6()
        {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl __ctrl;
            __ctrl = new DevExpress.Web.ASPxPopupControl.PopupControlContentControl();
            // Kept in a page field, unlike the unnamed content control from
            // __BuildControl__control204.
            this.PopupControlContentControl6 = __ctrl;
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);
            __ctrl.ID = "PopupControlContentControl6";
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("SupportsDisabledAttribute", "True");
            System.Web.UI.LiteralControl __ctrl1 = this.__BuildControl__control168();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            // AddParsedSubObject appends each child as if it had been parsed from markup, so the
            // add order here is the child order.
            __parser.AddParsedSubObject(__ctrl1);
            DevExpress.XtraReports.Web.ReportToolbar __ctrl2 = this.__BuildControlReportToolbar1();
            __parser.AddParsedSubObject(__ctrl2);
            System.Web.UI.LiteralControl __ctrl3 = this.__BuildControl__control198();
            __parser.AddParsedSubObject(__ctrl3);
            DevExpress.XtraReports.Web.ReportViewer __ctrl4 = this.__BuildControlReportViewer1();
            __parser.AddParsedSubObject(__ctrl4);
            System.Web.UI.LiteralControl __ctrl5 = this.__BuildControl__control199();
            __parser.AddParsedSubObject(__ctrl5);
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control167(DevExpress.Web.ASPxClasses.ContentControlCollection __ctrl)
        {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl __ctrl1 = this.__BuildControlPopupControlContentControl6();
            __ctrl.Add(__ctrl1);
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxPopupControl.PopupWindow __BuildControl__control166()
        {
            DevExpress.Web.ASPxPopupControl.PopupWindow __ctrl;
            __ctrl = new DevExpress.Web.ASPxPopupControl.PopupWindow();
            __ctrl.HeaderText = "Receipt";
            __ctrl.Name = "Receipt";
            __ctrl.PopupElementID = "receipt";
            __ctrl.Modal = true;
            __ctrl.ShowPageScrollbarWhenModal = true;
            this.__BuildControl__control167(__ctrl.ContentCollection);
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control81(DevExpress.Web.ASPxPopupControl.PopupWindowCollection __ctrl)
        {
            DevExpress.Web.ASPxPopupControl.PopupWindow __ctrl1 = this.__BuildControl__control82();
            __ctrl.Add(__ctrl1);
            DevExpress.Web.ASPxPopupControl.PopupWindow __ctrl2 = this.__BuildControl__control95();
            __ctrl.Add(__ctrl2);
            DevExpress.Web.ASPxPopupControl.PopupWindow __ctrl3 = this.__BuildControl__control100();
            __ctrl.Add(__ctrl3);
            DevExpress.Web.ASPxPopupControl.PopupWindow __ctrl4 = this.__BuildControl__control166();
            __ctrl.Add(__ctrl4);
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control200(DevExpress.Web.ASPxClasses.ImageProperties __ctrl)
        {
            ((DevExpress.Web.ASPxClasses.ImagePropertiesBase)(__ctrl)).Height = new System.Web.UI.WebControls.Unit(12d, System.Web.UI.WebControls.UnitType.Pixel);
            ((DevExpress.Web.ASPxClasses.ImagePropertiesBase)(__ctrl)).Width = new System.Web.UI.WebControls.Unit(12d, System.Web.UI.WebControls.UnitType.Pixel);
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control201(DevExpress.Web.ASPxPopupControl.PopupControlClientSideEvents __ctrl)
        {
            __ctrl.CloseButtonClick = "function(s, e) {\r\n                                    ShowReceipt();                                                                                            \r\n}";
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control202(DevExpress.Web.ASPxPopupControl.PopupWindowStyle __ctrl)
        {
            ((System.Web.UI.WebControls.Style)(__ctrl)).Font.Bold = true;
            ((DevExpress.Web.ASPxClasses.AppearanceStyleBase)(__ctrl)).HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control205()
        {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n                                    ");
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxPopupControl.PopupControlContentControl __BuildControl__control204()
        {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl __ctrl;
            __ctrl = new DevExpress.Web.ASPxPopupControl.PopupControlContentControl();
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);
            ((System.Web.UI.IAttributeAccessor)(__ctrl)).SetAttribute("SupportsDisabledAttribute", "True");
            System.Web.UI.LiteralControl __ctrl1 = this.__BuildControl__control205();
            System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl));
            __parser.AddParsedSubObject(__ctrl1);
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control203(DevExpress.Web.ASPxClasses.ContentControlCollection __ctrl)
        {
            DevExpress.Web.ASPxPopupControl.PopupControlContentControl __ctrl1 = this.__BuildControl__control204();
            __ctrl.Add(__ctrl1);
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxPopupControl.ASPxPopupControl __BuildControlASPxPopupControlPaymentSelector()
        {
            DevExpress.Web.ASPxPopupControl.ASPxPopupControl __ctrl;
            __ctrl = new DevExpress.Web.ASPxPopupControl.ASPxPopupControl();
            // Stored in a page field before any property is set, and skinned first so that the
            // settings below take precedence.
            this.ASPxPopupControlPaymentSelector = __ctrl;
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxPopupControlPaymentSelector";
            // Lets the user drag the popup. DisappearAfter is in milliseconds, so 3000 means 3
            // seconds.
            __ctrl.AllowDragging = true;
            __ctrl.DisappearAfter = 3000;
            // ClientInstanceName plus EnableClientSideAPI let browser scripts reach this popup
            // under the name "ASPxPopupControlPaymentSelector".
            __ctrl.ClientInstanceName = "ASPxPopupControlPaymentSelector";
            __ctrl.EnableClientSideAPI = true;
            // The control-level close button is hidden. The CloseButtonClick script still runs
            // ShowReceipt whenever a close button is clicked.
            __ctrl.ShowCloseButton = false;
            // MaxHeight caps the popup at 150 pixels, and the line after sets its height to 80
            // pixels.
            __ctrl.MaxHeight = new System.Web.UI.WebControls.Unit(150d, System.Web.UI.WebControls.UnitType.Pixel);
            ((System.Web.UI.WebControls.WebControl)(__ctrl)).Height = new System.Web.UI.WebControls.Unit(80d, System.Web.UI.WebControls.UnitType.Pixel);
            __ctrl.Modal = true;
            __ctrl.ShowPageScrollbarWhenModal = true;
            // Fills in the windows, the size grip, the client events, the header style and the
            // content area, in that order; each builder mutates the collection or style object it
            // receives.
            this.__BuildControl__control81(__ctrl.Windows);
            this.__BuildControl__control200(__ctrl.SizeGripImage);
            this.__BuildControl__control201(__ctrl.ClientSideEvents);
            this.__BuildControl__control202(__ctrl.HeaderStyle);
            this.__BuildControl__control203(__ctrl.ContentCollection);
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control206()
        {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n\r\n                            ");
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private void __BuildControl__control207(DevExpress.Web.ASPxTimer.TimerClientSideEvents __ctrl)
        {
            __ctrl.Tick = "function(s, e) {\r\n                timer.SetEnabled(false);\r\n                cbPanel.PerformCallback(\'checkIfPayPalCompleted\');\r\n                }";
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private DevExpress.Web.ASPxTimer.ASPxTimer __BuildControlASPxTimer1()
        {
            DevExpress.Web.ASPxTimer.ASPxTimer __ctrl;
            __ctrl = new DevExpress.Web.ASPxTimer.ASPxTimer();
            this.ASPxTimer1 = __ctrl;
            ((System.Web.UI.Control)(__ctrl)).ApplyStyleSheetSkin(this);
            __ctrl.ApplyStyleSheetThemeInternal();
            __ctrl.ID = "ASPxTimer1";
            // This name must stay "timer", because the tick script refers to the timer by it.
            __ctrl.ClientInstanceName = "timer";
            // The interval is in milliseconds, so 18000 means one tick 18 seconds after the timer
            // is enabled. The timer starts disabled, so it does not tick until something enables
            // it.
            __ctrl.Interval = 18000;
            ((System.Web.UI.WebControls.WebControl)(__ctrl)).Enabled = false;
            this.__BuildControl__control207(__ctrl.ClientSideEvents);
            return __ctrl;
        }
        [System.Diagnostics.DebuggerNonUserCode()]
        private System.Web.UI.LiteralControl __BuildControl__control208()
        {
            System.Web.UI.LiteralControl __ctrl;
            __ctrl = new System.Web.UI.LiteralControl("\r\n\r\n\r\n\r\n\r\n\r\n                            <br />\r\n                            <p>\r\n                                ");
            return __ctrl;
        }
    }
}
