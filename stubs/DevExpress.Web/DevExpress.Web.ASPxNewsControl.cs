// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxNewsControl {
    public class ASPxNewsControl : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public global::DevExpress.Web.ASPxClasses.ImageProperties BackToTopImage { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public global::DevExpress.Web.ASPxClasses.BackToTopStyle BackToTopStyle { get; } = new global::DevExpress.Web.ASPxClasses.BackToTopStyle();
        public global::DevExpress.Web.ASPxClasses.BorderWrapper Border { get; } = new global::DevExpress.Web.ASPxClasses.BorderWrapper();
        public global::DevExpress.Web.ASPxHeadline.HeadlineContentStyle ItemContentStyle { get; } = new global::DevExpress.Web.ASPxHeadline.HeadlineContentStyle();
        public global::DevExpress.Web.ASPxHeadline.HeadlineDateStyle ItemDateStyle { get; } = new global::DevExpress.Web.ASPxHeadline.HeadlineDateStyle();
        public global::DevExpress.Web.ASPxHeadline.HeadlineStyle ItemHeaderStyle { get; } = new global::DevExpress.Web.ASPxHeadline.HeadlineStyle();
        public global::DevExpress.Web.ASPxHeadline.HeadlinePanelStyle ItemLeftPanelStyle { get; } = new global::DevExpress.Web.ASPxHeadline.HeadlinePanelStyle();
        public global::DevExpress.Web.ASPxHeadline.HeadlinePanelStyle ItemRightPanelStyle { get; } = new global::DevExpress.Web.ASPxHeadline.HeadlinePanelStyle();
        public NewsItemSettings ItemSettings { get; } = new NewsItemSettings();
        public System.Web.UI.WebControls.Unit ItemSpacing { get; set; }
        public global::DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public global::DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public global::DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new global::DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public global::DevExpress.Web.ASPxDataView.PagerAlign PagerAlign { get; set; }
        public global::DevExpress.Web.ASPxPager.PagerTextStyle PagerCurrentPageNumberStyle { get; } = new global::DevExpress.Web.ASPxPager.PagerTextStyle();
        public global::DevExpress.Web.ASPxPager.PagerPageSizeItemStyle PagerPageSizeItemStyle { get; } = new global::DevExpress.Web.ASPxPager.PagerPageSizeItemStyle();
        public System.Web.UI.WebControls.Unit PagerPanelSpacing { get; set; }
        public global::DevExpress.Web.ASPxDataView.DataViewContentStyle PagerPanelStyle { get; } = new global::DevExpress.Web.ASPxDataView.DataViewContentStyle();
        public NewsControlPagerSettings PagerSettings { get; } = new NewsControlPagerSettings();
        public global::DevExpress.Web.ASPxPager.PagerStyle PagerStyle { get; } = new global::DevExpress.Web.ASPxPager.PagerStyle();
        public global::DevExpress.Web.ASPxPager.PagerTextStyle PagerSummaryStyle { get; } = new global::DevExpress.Web.ASPxPager.PagerTextStyle();
        public string SpriteCssFilePath { get; set; }
    }
    public class NewsControlPagerSettings : global::DevExpress.Web.ASPxPager.PagerSettingsEx {
        public global::DevExpress.Web.ASPxPager.PageSizeItemSettings PageSizeItemSettings { get; } = new global::DevExpress.Web.ASPxPager.PageSizeItemSettings();
        public System.Web.UI.WebControls.PagerPosition Position { get; set; }
        public bool ShowDefaultImages { get; set; }
    }
    public class NewsItemSettings {
        public global::DevExpress.Web.ASPxHeadline.DateHorizontalPosition DateHorizontalPosition { get; set; }
        public global::DevExpress.Web.ASPxHeadline.DateVerticalPosition DateVerticalPosition { get; set; }
        public global::DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties TailImage { get; } = new global::DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties();
        public global::DevExpress.Web.ASPxHeadline.TailPosition TailPosition { get; set; }
        public string TailText { get; set; }
    }
}
