// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxDataView {
    /// <summary>
    /// This stub renders only an empty element, with no items and no pager; the real data view
    /// shows its items a page at a time, with a pager.
    /// </summary>
    public class ASPxDataView : ASPxDataViewBase {
        public Unit ItemSpacing { get; set; }
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public PagerAlign PagerAlign { get; set; }
        public DevExpress.Web.ASPxPager.PagerTextStyle PagerCurrentPageNumberStyle { get; } = new DevExpress.Web.ASPxPager.PagerTextStyle();
        public DevExpress.Web.ASPxPager.PagerPageSizeItemStyle PagerPageSizeItemStyle { get; } = new DevExpress.Web.ASPxPager.PagerPageSizeItemStyle();
        public Unit PagerPanelSpacing { get; set; }
        public DataViewPagerSettings PagerSettings { get; } = new DataViewPagerSettings();
        public DevExpress.Web.ASPxPager.PagerStyle PagerStyle { get; } = new DevExpress.Web.ASPxPager.PagerStyle();
    }
    public class ASPxDataViewBase : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public string SpriteCssFilePath { get; set; }
    }
    public class DataViewContentStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class DataViewPagerSettings : DevExpress.Web.ASPxPager.PagerSettingsEx {
        public DevExpress.Web.ASPxPager.PageSizeItemSettings PageSizeItemSettings { get; } = new DevExpress.Web.ASPxPager.PageSizeItemSettings();
        public bool ShowNumericButtons { get; set; }
    }
    public enum PagerAlign { Center, Justify }
}
