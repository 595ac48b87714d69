// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxTitleIndex {
    /// <summary>
    /// This class declares no data source or field members. The library's title index builds its
    /// list from bound data, grouped by the first letter of each item.
    /// </summary>
    public class ASPxTitleIndex : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public DevExpress.Web.ASPxClasses.ImageProperties BackToTopImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public Unit BackToTopSpacing { get; set; }
        public DevExpress.Web.ASPxClasses.BackToTopStyle BackToTopStyle { get; } = new DevExpress.Web.ASPxClasses.BackToTopStyle();
        public string BackToTopText { get; set; }
        public ColumnSeparatorStyle ColumnSeparatorStyle { get; } = new ColumnSeparatorStyle();
        public ColumnStyle ColumnStyle { get; } = new ColumnStyle();
        public TitleIndexColumnCollection Columns { get; } = new TitleIndexColumnCollection();
        public FilterBox FilterBox { get; } = new FilterBox();
        public Unit FilterBoxSpacing { get; set; }
        public GroupContentStyle GroupContentStyle { get; } = new GroupContentStyle();
        public Unit GroupSpacing { get; set; }
        public string ImageFolder { get; set; }
        public IndexPanel IndexPanel { get; } = new IndexPanel();
        public IndexPanelItemStyle IndexPanelItemStyle { get; } = new IndexPanelItemStyle();
        public IndexPanelSeparatorStyle IndexPanelSeparatorStyle { get; } = new IndexPanelSeparatorStyle();
        public Unit IndexPanelSpacing { get; set; }
        public IndexPanelStyle IndexPanelStyle { get; } = new IndexPanelStyle();
        public TitleIndexItemStyle ItemStyle { get; } = new TitleIndexItemStyle();
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
        public string SpriteCssFilePath { get; set; }
    }
    public class ColumnSeparatorStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class ColumnStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class FilterBox {
        public string Caption { get; set; }
        public FilterBoxPosition HorizontalPosition { get; set; }
        public string InfoText { get; set; }
    }
    public enum FilterBoxPosition { Left, Right }
    public class GroupContentStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public DevExpress.Web.ASPxClasses.Border BorderBottom { get; } = new DevExpress.Web.ASPxClasses.Border();
        public Unit ItemSpacing { get; set; }
    }
    public class IndexPanel {
        public string Separator { get; set; }
    }
    public class IndexPanelItemStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class IndexPanelSeparatorStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class IndexPanelStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public DevExpress.Web.ASPxClasses.Border BorderBottom { get; } = new DevExpress.Web.ASPxClasses.Border();
        public Unit LineSpacing { get; set; }
    }
    public class TitleIndexColumn {
    }
    public class TitleIndexColumnCollection : DevExpress.Web.ASPxClasses.Collection<DevExpress.Web.ASPxTitleIndex.TitleIndexColumn> {
    }
    public class TitleIndexItemStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public DevExpress.Web.ASPxClasses.AppearanceSelectedStyle CurrentItemStyle { get; } = new DevExpress.Web.ASPxClasses.AppearanceSelectedStyle();
    }
}
