// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxTreeList {
    public class ASPxTreeList : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public TreeListImages Images { get; } = new TreeListImages();
        public TreeListSettings Settings { get; } = new TreeListSettings();
        public TreeListSettingsLoadingPanel SettingsLoadingPanel { get; } = new TreeListSettingsLoadingPanel();
        public TreeListSettingsPager SettingsPager { get; } = new TreeListSettingsPager();
        public TreeListStyles Styles { get; } = new TreeListStyles();
        public global::DevExpress.Web.ASPxEditors.EditorStyles StylesEditors { get; } = new global::DevExpress.Web.ASPxEditors.EditorStyles();
        public global::DevExpress.Web.ASPxPager.PagerStyles StylesPager { get; } = new global::DevExpress.Web.ASPxPager.PagerStyles();
    }
    public class TreeListAlternatingNodeStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public global::DevExpress.Utils.DefaultBoolean Enabled { get; set; }
    }
    public class TreeListImages : global::DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class TreeListSettings {
        public System.Web.UI.WebControls.GridLines GridLines { get; set; }
        public bool ShowTreeLines { get; set; }
        public bool SuppressOuterGridLines { get; set; }
    }
    public class TreeListSettingsLoadingPanel : global::DevExpress.Web.ASPxClasses.SettingsLoadingPanel {
    }
    public class TreeListSettingsPager : global::DevExpress.Web.ASPxPager.PagerSettingsEx {
        public global::DevExpress.Web.ASPxPager.PageSizeItemSettings PageSizeItemSettings { get; } = new global::DevExpress.Web.ASPxPager.PageSizeItemSettings();
        public bool ShowDefaultImages { get; set; }
    }
    public class TreeListStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public TreeListAlternatingNodeStyle AlternatingNode { get; } = new TreeListAlternatingNodeStyle();
        public global::DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle CustomizationWindowContent { get; } = new global::DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle();
        public global::DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanel { get; } = new global::DevExpress.Web.ASPxClasses.LoadingPanelStyle();
    }
}
