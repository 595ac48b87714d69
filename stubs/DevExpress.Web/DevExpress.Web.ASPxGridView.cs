// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxGridView {
    public class ASPxGridView : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public bool AutoGenerateColumns { get; set; }
        public string Caption { get; set; }
        public string ClientInstanceName { get; set; }
        public GridViewColumnCollection Columns { get; } = new GridViewColumnCollection();
        public event ASPxGridViewCustomCallbackEventHandler CustomCallback;
        public string DataSourceID { get; set; }
        public event ASPxGridViewTableDataCellEventHandler HtmlDataCellPrepared;
        public GridViewImages Images { get; } = new GridViewImages();
        public GridViewEditorImages ImagesEditors { get; } = new GridViewEditorImages();
        public global::DevExpress.Web.ASPxEditors.FilterControlImages ImagesFilterControl { get; } = new global::DevExpress.Web.ASPxEditors.FilterControlImages();
        public string KeyFieldName { get; set; }
        public global::DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new global::DevExpress.Web.ASPxClasses.Paddings();
        public WebDataSelection Selection { get; } = new WebDataSelection();
        public ASPxGridViewSettings Settings { get; } = new ASPxGridViewSettings();
        public ASPxGridViewBehaviorSettings SettingsBehavior { get; } = new ASPxGridViewBehaviorSettings();
        public ASPxGridViewLoadingPanelSettings SettingsLoadingPanel { get; } = new ASPxGridViewLoadingPanelSettings();
        public ASPxGridViewPagerSettings SettingsPager { get; } = new ASPxGridViewPagerSettings();
        public ASPxGridViewPopupControlSettings SettingsPopup { get; } = new ASPxGridViewPopupControlSettings();
        public GridViewStyles Styles { get; } = new GridViewStyles();
        public GridViewEditorStyles StylesEditors { get; } = new GridViewEditorStyles();
        public GridViewPagerStyles StylesPager { get; } = new GridViewPagerStyles();
    }
    public class ASPxGridViewBehaviorSettings {
        public bool AllowDragDrop { get; set; }
        public bool AllowFocusedRow { get; set; }
        public bool AllowGroup { get; set; }
        public bool AllowSort { get; set; }
    }
    public delegate void ASPxGridViewCustomCallbackEventHandler(object sender, ASPxGridViewCustomCallbackEventArgs e);
    public class ASPxGridViewLoadingPanelSettings : global::DevExpress.Web.ASPxClasses.SettingsLoadingPanel {
    }
    public class ASPxGridViewPagerSettings : global::DevExpress.Web.ASPxPager.PagerSettingsEx {
        public int PageSize { get; set; }
        public global::DevExpress.Web.ASPxPager.PageSizeItemSettings PageSizeItemSettings { get; } = new global::DevExpress.Web.ASPxPager.PageSizeItemSettings();
        public bool ShowDefaultImages { get; set; }
        public bool Visible { get; set; }
    }
    public class ASPxGridViewPopupControlSettings {
        public GridViewCustomizationWindowPopupSettings CustomizationWindow { get; } = new GridViewCustomizationWindowPopupSettings();
        public GridViewEditFormPopupSettings EditForm { get; } = new GridViewEditFormPopupSettings();
        public GridViewHeaderFilterPopupSettings HeaderFilter { get; } = new GridViewHeaderFilterPopupSettings();
    }
    public class ASPxGridViewSettings {
        public System.Web.UI.WebControls.GridLines GridLines { get; set; }
        public GridViewStatusBarMode ShowFilterBar { get; set; }
        public bool ShowGroupButtons { get; set; }
    }
    public delegate void ASPxGridViewTableDataCellEventHandler(object sender, ASPxGridViewTableDataCellEventArgs e);
    public class ASPxGridViewTableRowEventArgs {
        public object KeyValue { get; set; }
        public System.Web.UI.WebControls.TableRow Row { get; set; }
        public GridViewRowType RowType { get; set; }
    }
    public class GridColumnEditFormSettings {
        public global::DevExpress.Utils.DefaultBoolean Visible { get; set; }
    }
    public class GridViewAlternatingRowStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class GridViewCellStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public global::DevExpress.Utils.DefaultBoolean Wrap { get; set; }
    }
    public class GridViewColumn {
    }
    public class GridViewColumnCollection : global::DevExpress.Web.ASPxClasses.Collection<DevExpress.Web.ASPxGridView.GridViewColumn> {
    }
    public class GridViewCommandColumn {
        public bool Visible { get; set; }
        public int VisibleIndex { get; set; }
    }
    public class GridViewCustomizationWindowPopupSettings {
        public System.Web.UI.WebControls.Unit Width { get; set; }
    }
    public class GridViewDataCheckColumn {
        public string FieldName { get; set; }
        public bool ShowInCustomizationForm { get; set; }
        public bool Visible { get; set; }
        public int VisibleIndex { get; set; }
    }
    public class GridViewDataDateColumn {
        public string Caption { get; set; }
        public GridViewCellStyle CellStyle { get; } = new GridViewCellStyle();
        public string FieldName { get; set; }
        public GridViewHeaderStyle HeaderStyle { get; } = new GridViewHeaderStyle();
        public string Name { get; set; }
        public global::DevExpress.Web.ASPxEditors.DateEditProperties PropertiesDateEdit { get; } = new global::DevExpress.Web.ASPxEditors.DateEditProperties();
        public bool ReadOnly { get; set; }
        public bool ShowInCustomizationForm { get; set; }
        public int SortIndex { get; set; }
        public global::DevExpress.Data.ColumnSortOrder SortOrder { get; set; }
        public string ToolTip { get; set; }
        public bool Visible { get; set; }
        public int VisibleIndex { get; set; }
        public System.Web.UI.WebControls.Unit Width { get; set; }
    }
    public class GridViewDataRowStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class GridViewDataTextColumn {
        public string Caption { get; set; }
        public GridViewCellStyle CellStyle { get; } = new GridViewCellStyle();
        public System.Web.UI.ITemplate DataItemTemplate { get; set; }
        public GridColumnEditFormSettings EditFormSettings { get; } = new GridColumnEditFormSettings();
        public string FieldName { get; set; }
        public GridViewHeaderStyle HeaderStyle { get; } = new GridViewHeaderStyle();
        public string Name { get; set; }
        public global::DevExpress.Web.ASPxEditors.TextBoxProperties PropertiesTextEdit { get; } = new global::DevExpress.Web.ASPxEditors.TextBoxProperties();
        public bool ReadOnly { get; set; }
        public bool ShowInCustomizationForm { get; set; }
        public bool Visible { get; set; }
        public int VisibleIndex { get; set; }
        public System.Web.UI.WebControls.Unit Width { get; set; }
    }
    public class GridViewEditFormPopupSettings {
        public System.Web.UI.WebControls.Unit Width { get; set; }
    }
    public class GridViewEditorImages : global::DevExpress.Web.ASPxClasses.ImagesBase {
        public global::DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties CheckBoxChecked { get; } = new global::DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties();
        public global::DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties CheckBoxUnchecked { get; } = new global::DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties();
    }
    public class GridViewEditorStyles : global::DevExpress.Web.ASPxEditors.EditorStyles {
        public global::DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle CalendarFooter { get; } = new global::DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle();
        public global::DevExpress.Web.ASPxEditors.EditorDecorationStyle CheckBox { get; } = new global::DevExpress.Web.ASPxEditors.EditorDecorationStyle();
        public global::DevExpress.Web.ASPxEditors.EditorDecorationStyle CheckBoxFocused { get; } = new global::DevExpress.Web.ASPxEditors.EditorDecorationStyle();
        public short SpinButtonsHorizontalSpacing { get; set; }
    }
    public class GridViewHeaderFilterPopupSettings {
        public System.Web.UI.WebControls.Unit MinHeight { get; set; }
        public System.Web.UI.WebControls.Unit MinWidth { get; set; }
    }
    public class GridViewHeaderStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public System.Web.UI.WebControls.Unit SortingImageSpacing { get; set; }
        public global::DevExpress.Utils.DefaultBoolean Wrap { get; set; }
    }
    public class GridViewImages : global::DevExpress.Web.ASPxClasses.ImagesBase {
        public global::DevExpress.Web.ASPxClasses.ImageProperties HeaderActiveFilter { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public global::DevExpress.Web.ASPxClasses.ImageProperties HeaderFilter { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public global::DevExpress.Web.ASPxClasses.ImageProperties HeaderSortDown { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public global::DevExpress.Web.ASPxClasses.ImageProperties HeaderSortUp { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public global::DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelOnStatusBar { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
    }
    public class GridViewPagerStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public global::DevExpress.Web.ASPxPager.PagerTextStyle CurrentPageNumber { get; } = new global::DevExpress.Web.ASPxPager.PagerTextStyle();
        public global::DevExpress.Web.ASPxPager.PagerTextStyle Ellipsis { get; } = new global::DevExpress.Web.ASPxPager.PagerTextStyle();
        public global::DevExpress.Web.ASPxPager.PagerTextStyle PageNumber { get; } = new global::DevExpress.Web.ASPxPager.PagerTextStyle();
        public global::DevExpress.Web.ASPxPager.PagerPageSizeItemStyle PageSizeItem { get; } = new global::DevExpress.Web.ASPxPager.PagerPageSizeItemStyle();
        public global::DevExpress.Web.ASPxPager.PagerStyle Pager { get; } = new global::DevExpress.Web.ASPxPager.PagerStyle();
        public global::DevExpress.Web.ASPxPager.PagerTextStyle Summary { get; } = new global::DevExpress.Web.ASPxPager.PagerTextStyle();
    }
    public enum GridViewRowType { Data }
    public enum GridViewStatusBarMode { Visible }
    public class GridViewStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public GridViewAlternatingRowStyle AlternatingRow { get; } = new GridViewAlternatingRowStyle();
        public GridViewDataRowStyle FocusedRow { get; } = new GridViewDataRowStyle();
        public int GroupButtonWidth { get; set; }
        public GridViewHeaderStyle Header { get; } = new GridViewHeaderStyle();
        public global::DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanel { get; } = new global::DevExpress.Web.ASPxClasses.LoadingPanelStyle();
    }
    // The grid's selected rows, by key.
    public class WebDataSelection {
        private readonly System.Collections.Generic.HashSet<object> keys = new System.Collections.Generic.HashSet<object>();
        public void UnselectAll() { keys.Clear(); }
    }
    public class ASPxGridViewCustomCallbackEventArgs : System.EventArgs {
    }
    public class ASPxGridViewTableDataCellEventArgs : System.EventArgs {
    }
}
