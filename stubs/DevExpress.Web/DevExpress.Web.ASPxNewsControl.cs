// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxNewsControl {
    /// <summary>
    /// This stub has no news items, data source or item templates, unlike DevExpress's news
    /// control, which lists headlines bound from data and pages through them.
    /// </summary>
    public class ASPxNewsControl : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public DevExpress.Web.ASPxClasses.ImageProperties BackToTopImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.BackToTopStyle BackToTopStyle { get; } = new DevExpress.Web.ASPxClasses.BackToTopStyle();
        public DevExpress.Web.ASPxClasses.BorderWrapper Border { get; } = new DevExpress.Web.ASPxClasses.BorderWrapper();
        public DevExpress.Web.ASPxHeadline.HeadlineContentStyle ItemContentStyle { get; } = new DevExpress.Web.ASPxHeadline.HeadlineContentStyle();
        public DevExpress.Web.ASPxHeadline.HeadlineDateStyle ItemDateStyle { get; } = new DevExpress.Web.ASPxHeadline.HeadlineDateStyle();
        public DevExpress.Web.ASPxHeadline.HeadlineStyle ItemHeaderStyle { get; } = new DevExpress.Web.ASPxHeadline.HeadlineStyle();
        public DevExpress.Web.ASPxHeadline.HeadlinePanelStyle ItemLeftPanelStyle { get; } = new DevExpress.Web.ASPxHeadline.HeadlinePanelStyle();
        public DevExpress.Web.ASPxHeadline.HeadlinePanelStyle ItemRightPanelStyle { get; } = new DevExpress.Web.ASPxHeadline.HeadlinePanelStyle();
        public NewsItemSettings ItemSettings { get; } = new NewsItemSettings();
        public Unit ItemSpacing { get; set; }
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public DevExpress.Web.ASPxDataView.PagerAlign PagerAlign { get; set; }
        public DevExpress.Web.ASPxPager.PagerTextStyle PagerCurrentPageNumberStyle { get; } = new DevExpress.Web.ASPxPager.PagerTextStyle();
        public DevExpress.Web.ASPxPager.PagerPageSizeItemStyle PagerPageSizeItemStyle { get; } = new DevExpress.Web.ASPxPager.PagerPageSizeItemStyle();
        public Unit PagerPanelSpacing { get; set; }
        public DevExpress.Web.ASPxDataView.DataViewContentStyle PagerPanelStyle { get; } = new DevExpress.Web.ASPxDataView.DataViewContentStyle();
        public NewsControlPagerSettings PagerSettings { get; } = new NewsControlPagerSettings();
        public DevExpress.Web.ASPxPager.PagerStyle PagerStyle { get; } = new DevExpress.Web.ASPxPager.PagerStyle();
        public DevExpress.Web.ASPxPager.PagerTextStyle PagerSummaryStyle { get; } = new DevExpress.Web.ASPxPager.PagerTextStyle();
        public string SpriteCssFilePath { get; set; }
    }
    public class NewsControlPagerSettings : DevExpress.Web.ASPxPager.PagerSettingsEx {
        public DevExpress.Web.ASPxPager.PageSizeItemSettings PageSizeItemSettings { get; } = new DevExpress.Web.ASPxPager.PageSizeItemSettings();
        public PagerPosition Position { get; set; }
        public bool ShowDefaultImages { get; set; }
    }
    public class NewsItemSettings {
        public DevExpress.Web.ASPxHeadline.DateHorizontalPosition DateHorizontalPosition { get; set; }
        public DevExpress.Web.ASPxHeadline.DateVerticalPosition DateVerticalPosition { get; set; }
        public DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties TailImage { get; } = new DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties();
        public DevExpress.Web.ASPxHeadline.TailPosition TailPosition { get; set; }
        public string TailText { get; set; }
    }
}
