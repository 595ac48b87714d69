// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxDataView {
    public class ASPxDataView : ASPxDataViewBase {
        public System.Web.UI.WebControls.Unit ItemSpacing { get; set; }
        public global::DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public global::DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new global::DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public PagerAlign PagerAlign { get; set; }
        public global::DevExpress.Web.ASPxPager.PagerTextStyle PagerCurrentPageNumberStyle { get; } = new global::DevExpress.Web.ASPxPager.PagerTextStyle();
        public global::DevExpress.Web.ASPxPager.PagerPageSizeItemStyle PagerPageSizeItemStyle { get; } = new global::DevExpress.Web.ASPxPager.PagerPageSizeItemStyle();
        public System.Web.UI.WebControls.Unit PagerPanelSpacing { get; set; }
        public DataViewPagerSettings PagerSettings { get; } = new DataViewPagerSettings();
        public global::DevExpress.Web.ASPxPager.PagerStyle PagerStyle { get; } = new global::DevExpress.Web.ASPxPager.PagerStyle();
    }
    public class ASPxDataViewBase : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public global::DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public string SpriteCssFilePath { get; set; }
    }
    public class DataViewContentStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class DataViewPagerSettings : global::DevExpress.Web.ASPxPager.PagerSettingsEx {
        public global::DevExpress.Web.ASPxPager.PageSizeItemSettings PageSizeItemSettings { get; } = new global::DevExpress.Web.ASPxPager.PageSizeItemSettings();
        public bool ShowNumericButtons { get; set; }
    }
    public enum PagerAlign { Center, Justify }
}
