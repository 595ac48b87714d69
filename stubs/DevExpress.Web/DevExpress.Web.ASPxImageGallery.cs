// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxImageGallery {
    public class ASPxImageGallery : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public ImageGalleryImages Images { get; } = new ImageGalleryImages();
        public Unit ItemSpacing { get; set; }
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public Unit PagerPanelSpacing { get; set; }
        public ImageGalleryPagerSettings PagerSettings { get; } = new ImageGalleryPagerSettings();
        public ImageGalleryStyles Styles { get; } = new ImageGalleryStyles();
    }
    /// <summary>
    /// The body is empty in this stub. The suite's ImageGalleryImages defines the gallery's own
    /// image properties, so only what ImagesBase declares can be set here.
    /// </summary>
    public class ImageGalleryImages : DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class ImageGalleryPagerSettings : DevExpress.Web.ASPxPager.PagerSettingsEx {
        public DevExpress.Web.ASPxPager.PageSizeItemSettings PageSizeItemSettings { get; } = new DevExpress.Web.ASPxPager.PageSizeItemSettings();
    }
    public class ImageGalleryStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanel { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public DevExpress.Web.ASPxPager.PagerStyle Pager { get; } = new DevExpress.Web.ASPxPager.PagerStyle();
        public DevExpress.Web.ASPxPager.PagerTextStyle PagerCurrentPageNumber { get; } = new DevExpress.Web.ASPxPager.PagerTextStyle();
        public DevExpress.Web.ASPxPager.PagerPageSizeItemStyle PagerPageSizeItem { get; } = new DevExpress.Web.ASPxPager.PagerPageSizeItemStyle();
    }
}
