// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI;
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxGridView {
    /// <summary>
    /// Imitates the grid as a plain HTML table built from the rows pulled at data binding.
    /// OnDataBinding raises BeforePerformDataSelect, finds the IDataSource named by DataSourceID in
    /// this or an enclosing naming container, copies the selected records into rows, then builds
    /// one container per template cell and detail row. OnPreRender binds once if the page has not,
    /// and RenderContents draws the header, the data rows and the detail rows from rows and those
    /// containers. Key lookups compare the invariant-culture strings of KeyFieldName values.
    /// Sorting, grouping, selection and paging settings are stored but never read.
    /// </summary>
    public class ASPxGridView : DevExpress.Web.ASPxClasses.ASPxWebControl, IPostBackEventHandler {
        public bool AutoGenerateColumns { get; set; }
        public event System.EventHandler BeforePerformDataSelect;
        public string Caption { get; set; }
        public string ClientInstanceName { get; set; }
        public GridViewClientSideEvents ClientSideEvents { get; } = new GridViewClientSideEvents();
        public GridViewColumnCollection Columns { get; } = new GridViewColumnCollection();
        public event ASPxGridViewCustomCallbackEventHandler CustomCallback;
        public string DataSourceID { get; set; }
        public bool EnableRowsCache { get; set; }
        public event ASPxGridViewTableDataCellEventHandler HtmlDataCellPrepared;
        public event ASPxGridViewTableRowEventHandler HtmlRowCreated;
        public GridViewImages Images { get; } = new GridViewImages();
        public GridViewEditorImages ImagesEditors { get; } = new GridViewEditorImages();
        public DevExpress.Web.ASPxEditors.FilterControlImages ImagesFilterControl { get; } = new DevExpress.Web.ASPxEditors.FilterControlImages();
        public string KeyFieldName { get; set; }
        public DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
        public WebDataSelection Selection { get; } = new WebDataSelection();
        public ASPxGridViewSettings Settings { get; } = new ASPxGridViewSettings();
        public ASPxGridViewBehaviorSettings SettingsBehavior { get; } = new ASPxGridViewBehaviorSettings();
        public ASPxGridViewDetailSettings SettingsDetail { get; } = new ASPxGridViewDetailSettings();
        public ASPxGridViewLoadingPanelSettings SettingsLoadingPanel { get; } = new ASPxGridViewLoadingPanelSettings();
        public ASPxGridViewPagerSettings SettingsPager { get; } = new ASPxGridViewPagerSettings();
        public ASPxGridViewPopupControlSettings SettingsPopup { get; } = new ASPxGridViewPopupControlSettings();
        public GridViewStyles Styles { get; } = new GridViewStyles();
        public GridViewEditorStyles StylesEditors { get; } = new GridViewEditorStyles();
        public GridViewPagerStyles StylesPager { get; } = new GridViewPagerStyles();
        public GridViewTemplates Templates { get; } = new GridViewTemplates();
        private readonly System.Collections.Generic.List<object> rows = new System.Collections.Generic.List<object>();
        // The rows are the records the data source named by DataSourceID selects when the grid binds.
        protected override void OnDataBinding(System.EventArgs e) {
            base.OnDataBinding(e);
            rows.Clear();
            BeforePerformDataSelect?.Invoke(this, System.EventArgs.Empty);
            var source = FindDataSource();
            if (source != null)
                source.GetView(string.Empty).Select(DataSourceSelectArguments.Empty, data => {
                    if (data != null) foreach (object row in data) rows.Add(row);
                });
            CreateTemplates();
        }
        // Each row's template cells and detail row hold the controls their templates make, bound to the row.
        private readonly System.Collections.Generic.Dictionary<string, Control> templates = new System.Collections.Generic.Dictionary<string, Control>();
        private void CreateTemplates() {
            Controls.Clear();
            templates.Clear();
            for (int i = 0; i < rows.Count; i++) {
                object key = string.IsNullOrEmpty(KeyFieldName) ? null : DataBinder.Eval(rows[i], KeyFieldName);
                for (int c = 0; c < Columns.Count; c++) {
                    var template = (Columns[c] as GridViewDataTextColumn)?.DataItemTemplate;
                    if (template != null) AddTemplate(i + "_" + c, template, new GridViewDataItemTemplateContainer(i, key, rows[i]));
                }
                if (SettingsDetail.ShowDetailRow && Templates.DetailRow != null)
                    AddTemplate("D" + i, Templates.DetailRow, new GridViewDetailRowTemplateContainer(i, key));
            }
        }
        private void AddTemplate(string id, ITemplate template, Control container) {
            container.ID = "R" + id;
            template.InstantiateIn(container);
            Controls.Add(container);
            container.DataBind();
            templates[id] = container;
        }
        // A grid with a data source binds itself before it renders unless the page bound it.
        private bool bound;
        public override void DataBind() { base.DataBind(); bound = true; }
        protected override void OnPreRender(System.EventArgs e) {
            base.OnPreRender(e);
            if (!bound && !string.IsNullOrEmpty(DataSourceID)) DataBind();
        }
        // A client PerformCallback posts the form back with the grid as the event target and its argument.
        public void RaisePostBackEvent(string eventArgument) {
            // CustomCallback fires here during a full postback that runs the whole page lifecycle,
            // unlike the real grid, where PerformCallback sends an AJAX callback that re-renders
            // only the grid.
            CustomCallback?.Invoke(this, new ASPxGridViewCustomCallbackEventArgs(eventArgument));
        }
        // A table: a header of the visible columns' captions, then one row per record; the page may mark each cell.
        protected override void RenderContents(HtmlTextWriter writer) {
            var columns = new System.Collections.Generic.List<GridViewColumn>();
            foreach (GridViewColumn column in Columns)
                if (column.Visible && (!string.IsNullOrEmpty(column.FieldName) || (column as GridViewDataTextColumn)?.DataItemTemplate != null)) columns.Add(column);
            columns.Sort((a, b) => a.VisibleIndex.CompareTo(b.VisibleIndex));
            var table = new Table { CssClass = "dxgvTable" };
            var header = new TableRow();
            foreach (var column in columns) header.Cells.Add(new TableHeaderCell { Text = System.Web.HttpUtility.HtmlEncode(column.Caption ?? column.FieldName) });
            table.Rows.Add(header);
            // Every record goes into one table: PageSize and the pager settings are ignored,
            // whereas the real grid shows one page of rows at a time.
            for (int i = 0; i < rows.Count; i++) {
                var row = new TableRow { CssClass = "dxgvDataRow" };
                object key = string.IsNullOrEmpty(KeyFieldName) ? null : DataBinder.Eval(rows[i], KeyFieldName);
                HtmlRowCreated?.Invoke(this, new ASPxGridViewTableRowEventArgs { RowType = GridViewRowType.Data, KeyValue = key, Row = row });
                foreach (var column in columns) {
                    Control template;
                    if (templates.TryGetValue(i + "_" + ((System.Collections.IList)Columns).IndexOf(column), out template)) {
                        var templateCell = new TableCell();
                        templateCell.Controls.Add(new TemplateView(template));
                        row.Cells.Add(templateCell);
                        continue;
                    }
                    object value = DataBinder.Eval(rows[i], column.FieldName);
                    string format = (column as GridViewDataDateColumn)?.PropertiesDateEdit.DisplayFormatString ?? (column as GridViewDataTextColumn)?.PropertiesTextEdit.DisplayFormatString;
                    string text = string.Format(format == null ? "{0}" : format.Contains("{0") ? format : "{0:" + format + "}", value);
                    // Only a date column's EncodeHtml can turn encoding off; text column cells are
                    // always HTML-encoded here, although the real text column's properties have
                    // the same setting.
                    var cell = new TableCell { Text = (column as GridViewDataDateColumn)?.PropertiesDateEdit.EncodeHtml == false ? text : System.Web.HttpUtility.HtmlEncode(text) };
                    HtmlDataCellPrepared?.Invoke(this, new ASPxGridViewTableDataCellEventArgs(column, cell, value, string.IsNullOrEmpty(KeyFieldName) ? null : DataBinder.Eval(rows[i], KeyFieldName), i, rows[i]));
                    row.Cells.Add(cell);
                }
                table.Rows.Add(row);
                Control detail;
                if (templates.TryGetValue("D" + i, out detail)) {
                    var detailRow = new TableRow { CssClass = "dxgvDetailRow" };
                    detailRow.Cells.Add(new TableCell { ColumnSpan = columns.Count });
                    detailRow.Cells[0].Controls.Add(new TemplateView(detail));
                    table.Rows.Add(detailRow);
                }
            }
            table.RenderControl(writer);
        }
        // Renders a template's container (a child of the grid) where the table puts it.
        private class TemplateView : Control {
            private readonly Control container;
            public TemplateView(Control container) { this.container = container; }
            protected override void Render(HtmlTextWriter writer) { container.RenderControl(writer); }
        }
        private IDataSource FindDataSource() {
            if (string.IsNullOrEmpty(DataSourceID)) return null;
            for (Control container = NamingContainer; container != null; container = container.NamingContainer) {
                var source = container.FindControl(DataSourceID) as IDataSource;
                if (source != null) return source;
            }
            return null;
        }
        public int FindVisibleIndexByKeyValue(object keyValue) {
            string key = System.Convert.ToString(keyValue, System.Globalization.CultureInfo.InvariantCulture);
            return rows.FindIndex(row => System.Convert.ToString(DataBinder.Eval(row, KeyFieldName), System.Globalization.CultureInfo.InvariantCulture) == key);
        }
        public object GetRowValuesByKeyValue(object keyValue, string fieldName) {
            int index = FindVisibleIndexByKeyValue(keyValue);
            return index < 0 ? null : DataBinder.Eval(rows[index], fieldName);
        }
        // The key of the master row whose detail row holds this grid.
        public object GetMasterRowKeyValue() {
            for (Control parent = Parent; parent != null; parent = parent.Parent) {
                var detail = parent as GridViewDetailRowTemplateContainer;
                if (detail != null) return detail.KeyValue;
            }
            return null;
        }
        public Control FindDetailRowTemplateControl(int visibleIndex, string id) {
            foreach (Control child in Controls) {
                var detail = child as GridViewDetailRowTemplateContainer;
                if (detail != null && detail.VisibleIndex == visibleIndex) return detail.FindControl(id);
            }
            return null;
        }
    }
    public class ASPxGridViewBehaviorSettings {
        public bool AllowDragDrop { get; set; }
        public bool AllowFocusedRow { get; set; }
        public bool AllowGroup { get; set; }
        public bool AllowMultiSelection { get; set; }
        public bool AllowSort { get; set; }
    }
    public class ASPxGridViewDetailSettings {
        public bool AllowOnlyOneMasterRowExpanded { get; set; }
        public bool IsDetailGrid { get; set; }
        public bool ShowDetailRow { get; set; }
    }
    public delegate void ASPxGridViewCustomCallbackEventHandler(object sender, ASPxGridViewCustomCallbackEventArgs e);
    public class ASPxGridViewLoadingPanelSettings : DevExpress.Web.ASPxClasses.SettingsLoadingPanel {
    }
    public class ASPxGridViewPagerSettings : DevExpress.Web.ASPxPager.PagerSettingsEx {
        public int PageSize { get; set; }
        public DevExpress.Web.ASPxPager.PageSizeItemSettings PageSizeItemSettings { get; } = new DevExpress.Web.ASPxPager.PageSizeItemSettings();
        public bool ShowDefaultImages { get; set; }
        public bool Visible { get; set; }
    }
    public class ASPxGridViewPopupControlSettings {
        public GridViewCustomizationWindowPopupSettings CustomizationWindow { get; } = new GridViewCustomizationWindowPopupSettings();
        public GridViewEditFormPopupSettings EditForm { get; } = new GridViewEditFormPopupSettings();
        public GridViewHeaderFilterPopupSettings HeaderFilter { get; } = new GridViewHeaderFilterPopupSettings();
    }
    public class ASPxGridViewSettings {
        public GridLines GridLines { get; set; }
        public GridViewStatusBarMode ShowFilterBar { get; set; }
        public bool ShowGroupButtons { get; set; }
    }
    public delegate void ASPxGridViewTableDataCellEventHandler(object sender, ASPxGridViewTableDataCellEventArgs e);
    public delegate void ASPxGridViewTableRowEventHandler(object sender, ASPxGridViewTableRowEventArgs e);
    public class ASPxGridViewTableRowEventArgs : System.EventArgs {
        public object KeyValue { get; set; }
        public TableRow Row { get; set; }
        public GridViewRowType RowType { get; set; }
    }
    public class GridColumnEditFormSettings {
        public DevExpress.Utils.DefaultBoolean Visible { get; set; }
    }
    public class GridViewAlternatingRowStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class GridViewCellStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public DevExpress.Utils.DefaultBoolean Wrap { get; set; }
    }
    public class GridViewColumn {
        public bool Visible { get; set; } = true;
        public int VisibleIndex { get; set; }
        public string FieldName { get; set; }
        public bool ShowInCustomizationForm { get; set; }
        public string Caption { get; set; }
        public GridViewCellStyle CellStyle { get; } = new GridViewCellStyle();
        public GridViewHeaderStyle HeaderStyle { get; } = new GridViewHeaderStyle();
        public string Name { get; set; }
        public bool ReadOnly { get; set; }
        public Unit Width { get; set; }
    }
    public class GridViewClientSideEvents {
        public string SelectionChanged { get; set; }
    }
    public class GridViewColumnCollection : DevExpress.Web.ASPxClasses.Collection<DevExpress.Web.ASPxGridView.GridViewColumn> {
    }
    public class GridViewCommandColumn : GridViewColumn {
    }
    public class GridViewCustomizationWindowPopupSettings {
        public Unit Width { get; set; }
    }
    public class GridViewDataCheckColumn : GridViewColumn {
    }
    public class GridViewDataDateColumn : GridViewColumn {
        public DevExpress.Web.ASPxEditors.DateEditProperties PropertiesDateEdit { get; } = new DevExpress.Web.ASPxEditors.DateEditProperties();
        public int SortIndex { get; set; }
        public DevExpress.Data.ColumnSortOrder SortOrder { get; set; }
        public string ToolTip { get; set; }
    }
    public class GridViewDataRowStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class GridViewDataTextColumn : GridViewColumn {
        [TemplateContainer(typeof(GridViewDataItemTemplateContainer))]
        public ITemplate DataItemTemplate { get; set; }
        public GridColumnEditFormSettings EditFormSettings { get; } = new GridColumnEditFormSettings();
        public DevExpress.Web.ASPxEditors.TextBoxProperties PropertiesTextEdit { get; } = new DevExpress.Web.ASPxEditors.TextBoxProperties();
        public string ToolTip { get; set; }
    }
    public class GridViewEditFormPopupSettings {
        public Unit Width { get; set; }
    }
    public class GridViewEditorImages : DevExpress.Web.ASPxClasses.ImagesBase {
        public DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties CheckBoxChecked { get; } = new DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties();
        public DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties CheckBoxUnchecked { get; } = new DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties();
    }
    public class GridViewEditorStyles : DevExpress.Web.ASPxEditors.EditorStyles {
        public DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle CalendarFooter { get; } = new DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle();
        public DevExpress.Web.ASPxEditors.EditorDecorationStyle CheckBox { get; } = new DevExpress.Web.ASPxEditors.EditorDecorationStyle();
        public DevExpress.Web.ASPxEditors.EditorDecorationStyle CheckBoxFocused { get; } = new DevExpress.Web.ASPxEditors.EditorDecorationStyle();
        public short SpinButtonsHorizontalSpacing { get; set; }
    }
    public class GridViewHeaderFilterPopupSettings {
        public Unit MinHeight { get; set; }
        public Unit MinWidth { get; set; }
    }
    public class GridViewHeaderStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public Unit SortingImageSpacing { get; set; }
        public DevExpress.Utils.DefaultBoolean Wrap { get; set; }
    }
    public class GridViewImages : DevExpress.Web.ASPxClasses.ImagesBase {
        public DevExpress.Web.ASPxClasses.ImageProperties FilterRowButton { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public string ImageFolder { get; set; }
        public DevExpress.Web.ASPxClasses.ImageProperties HeaderActiveFilter { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImageProperties HeaderFilter { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImageProperties HeaderSortDown { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImageProperties HeaderSortUp { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelOnStatusBar { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
    }
    public class GridViewPagerStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public DevExpress.Web.ASPxPager.PagerTextStyle CurrentPageNumber { get; } = new DevExpress.Web.ASPxPager.PagerTextStyle();
        public DevExpress.Web.ASPxPager.PagerTextStyle Ellipsis { get; } = new DevExpress.Web.ASPxPager.PagerTextStyle();
        public DevExpress.Web.ASPxPager.PagerTextStyle PageNumber { get; } = new DevExpress.Web.ASPxPager.PagerTextStyle();
        public DevExpress.Web.ASPxPager.PagerPageSizeItemStyle PageSizeItem { get; } = new DevExpress.Web.ASPxPager.PagerPageSizeItemStyle();
        public DevExpress.Web.ASPxPager.PagerStyle Pager { get; } = new DevExpress.Web.ASPxPager.PagerStyle();
        public DevExpress.Web.ASPxPager.PagerTextStyle Summary { get; } = new DevExpress.Web.ASPxPager.PagerTextStyle();
    }
    /// <summary>
    /// Each of these two enums defines a single member, whereas the library's versions also have
    /// other row types, such as group, header and footer rows, and other status bar modes, such as
    /// hidden and auto.
    /// </summary>
    public enum GridViewRowType { Data }
    public enum GridViewStatusBarMode { Visible }
    public class GridViewStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public GridViewAlternatingRowStyle AlternatingRow { get; } = new GridViewAlternatingRowStyle();
        public GridViewDataRowStyle FocusedRow { get; } = new GridViewDataRowStyle();
        public int GroupButtonWidth { get; set; }
        public GridViewHeaderStyle Header { get; } = new GridViewHeaderStyle();
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanel { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
    }
    public class GridViewTemplates {
        [TemplateContainer(typeof(GridViewDetailRowTemplateContainer))]
        public ITemplate DetailRow { get; set; }
    }
    // The grid's selected rows, by key.
    public class WebDataSelection {
        private readonly System.Collections.Generic.HashSet<object> keys = new System.Collections.Generic.HashSet<object>();
        public void UnselectAll() { keys.Clear(); }
    }
    public class ASPxGridViewCustomCallbackEventArgs : System.EventArgs {
        public ASPxGridViewCustomCallbackEventArgs(string parameters) { Parameters = parameters; }
        public string Parameters { get; }
    }
    // One data cell as it is about to render: its column, its table cell, its value and its row.
    public class ASPxGridViewTableDataCellEventArgs : System.EventArgs {
        private readonly object row;
        public ASPxGridViewTableDataCellEventArgs(GridViewColumn column, TableCell cell, object value, object keyValue, int visibleIndex, object row) {
            DataColumn = column; Cell = cell; CellValue = value; KeyValue = keyValue; VisibleIndex = visibleIndex; this.row = row;
        }
        public GridViewColumn DataColumn { get; }
        public TableCell Cell { get; }
        public object CellValue { get; }
        public object KeyValue { get; }
        public int VisibleIndex { get; }
        public object GetValue(string fieldName) { return DataBinder.Eval(row, fieldName); }
    }
    // Holds the controls of one master row's detail row.
    public class GridViewDetailRowTemplateContainer : Control, INamingContainer {
        public GridViewDetailRowTemplateContainer(int visibleIndex, object keyValue) { VisibleIndex = visibleIndex; KeyValue = keyValue; }
        public int VisibleIndex { get; }
        public object KeyValue { get; }
    }
    // Holds the controls of one row's cell that a column's DataItemTemplate fills.
    public class GridViewDataItemTemplateContainer : Control, INamingContainer, IDataItemContainer {
        public GridViewDataItemTemplateContainer(int visibleIndex, object keyValue, object dataItem) { VisibleIndex = visibleIndex; KeyValue = keyValue; DataItem = dataItem; }
        public int VisibleIndex { get; }
        public object KeyValue { get; }
        public object DataItem { get; }
        public int DataItemIndex => VisibleIndex;
        public int DisplayIndex => VisibleIndex;
    }
}
