// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxTreeList {
    /// <summary>
    /// No columns, nodes or data binding are declared here. The library's tree list binds to data
    /// and renders its nodes in columns.
    /// </summary>
    public class ASPxTreeList : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public TreeListImages Images { get; } = new TreeListImages();
        public TreeListSettings Settings { get; } = new TreeListSettings();
        public TreeListSettingsLoadingPanel SettingsLoadingPanel { get; } = new TreeListSettingsLoadingPanel();
        public TreeListSettingsPager SettingsPager { get; } = new TreeListSettingsPager();
        public TreeListStyles Styles { get; } = new TreeListStyles();
        public DevExpress.Web.ASPxEditors.EditorStyles StylesEditors { get; } = new DevExpress.Web.ASPxEditors.EditorStyles();
        public DevExpress.Web.ASPxPager.PagerStyles StylesPager { get; } = new DevExpress.Web.ASPxPager.PagerStyles();
    }
    public class TreeListAlternatingNodeStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public DevExpress.Utils.DefaultBoolean Enabled { get; set; }
    }
    public class TreeListImages : DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class TreeListSettings {
        public GridLines GridLines { get; set; }
        public bool ShowTreeLines { get; set; }
        public bool SuppressOuterGridLines { get; set; }
    }
    public class TreeListSettingsLoadingPanel : DevExpress.Web.ASPxClasses.SettingsLoadingPanel {
    }
    public class TreeListSettingsPager : DevExpress.Web.ASPxPager.PagerSettingsEx {
        public DevExpress.Web.ASPxPager.PageSizeItemSettings PageSizeItemSettings { get; } = new DevExpress.Web.ASPxPager.PageSizeItemSettings();
        public bool ShowDefaultImages { get; set; }
    }
    public class TreeListStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public TreeListAlternatingNodeStyle AlternatingNode { get; } = new TreeListAlternatingNodeStyle();
        public DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle CustomizationWindowContent { get; } = new DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle();
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanel { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
    }
}
