// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxTitleIndex {
    public class ASPxTitleIndex : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public global::DevExpress.Web.ASPxClasses.ImageProperties BackToTopImage { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public System.Web.UI.WebControls.Unit BackToTopSpacing { get; set; }
        public global::DevExpress.Web.ASPxClasses.BackToTopStyle BackToTopStyle { get; } = new global::DevExpress.Web.ASPxClasses.BackToTopStyle();
        public string BackToTopText { get; set; }
        public ColumnSeparatorStyle ColumnSeparatorStyle { get; } = new ColumnSeparatorStyle();
        public ColumnStyle ColumnStyle { get; } = new ColumnStyle();
        public TitleIndexColumnCollection Columns { get; } = new TitleIndexColumnCollection();
        public FilterBox FilterBox { get; } = new FilterBox();
        public System.Web.UI.WebControls.Unit FilterBoxSpacing { get; set; }
        public GroupContentStyle GroupContentStyle { get; } = new GroupContentStyle();
        public System.Web.UI.WebControls.Unit GroupSpacing { get; set; }
        public string ImageFolder { get; set; }
        public IndexPanel IndexPanel { get; } = new IndexPanel();
        public IndexPanelItemStyle IndexPanelItemStyle { get; } = new IndexPanelItemStyle();
        public IndexPanelSeparatorStyle IndexPanelSeparatorStyle { get; } = new IndexPanelSeparatorStyle();
        public System.Web.UI.WebControls.Unit IndexPanelSpacing { get; set; }
        public IndexPanelStyle IndexPanelStyle { get; } = new IndexPanelStyle();
        public TitleIndexItemStyle ItemStyle { get; } = new TitleIndexItemStyle();
        public global::DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public global::DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public global::DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new global::DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public global::DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new global::DevExpress.Web.ASPxClasses.Paddings();
        public string SpriteCssFilePath { get; set; }
    }
    public class ColumnSeparatorStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class ColumnStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class FilterBox {
        public string Caption { get; set; }
        public FilterBoxPosition HorizontalPosition { get; set; }
        public string InfoText { get; set; }
    }
    public enum FilterBoxPosition { Left, Right }
    public class GroupContentStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public global::DevExpress.Web.ASPxClasses.Border BorderBottom { get; } = new global::DevExpress.Web.ASPxClasses.Border();
        public System.Web.UI.WebControls.Unit ItemSpacing { get; set; }
    }
    public class IndexPanel {
        public string Separator { get; set; }
    }
    public class IndexPanelItemStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class IndexPanelSeparatorStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class IndexPanelStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public global::DevExpress.Web.ASPxClasses.Border BorderBottom { get; } = new global::DevExpress.Web.ASPxClasses.Border();
        public System.Web.UI.WebControls.Unit LineSpacing { get; set; }
    }
    public class TitleIndexColumn {
    }
    public class TitleIndexColumnCollection : global::DevExpress.Web.ASPxClasses.Collection<DevExpress.Web.ASPxTitleIndex.TitleIndexColumn> {
    }
    public class TitleIndexItemStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public global::DevExpress.Web.ASPxClasses.AppearanceSelectedStyle CurrentItemStyle { get; } = new global::DevExpress.Web.ASPxClasses.AppearanceSelectedStyle();
    }
}
