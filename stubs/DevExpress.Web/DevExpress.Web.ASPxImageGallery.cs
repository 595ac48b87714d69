// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxImageGallery {
    public class ASPxImageGallery : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public ImageGalleryImages Images { get; } = new ImageGalleryImages();
        public System.Web.UI.WebControls.Unit ItemSpacing { get; set; }
        public global::DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public System.Web.UI.WebControls.Unit PagerPanelSpacing { get; set; }
        public ImageGalleryPagerSettings PagerSettings { get; } = new ImageGalleryPagerSettings();
        public ImageGalleryStyles Styles { get; } = new ImageGalleryStyles();
    }
    public class ImageGalleryImages : global::DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class ImageGalleryPagerSettings : global::DevExpress.Web.ASPxPager.PagerSettingsEx {
        public global::DevExpress.Web.ASPxPager.PageSizeItemSettings PageSizeItemSettings { get; } = new global::DevExpress.Web.ASPxPager.PageSizeItemSettings();
    }
    public class ImageGalleryStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public global::DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanel { get; } = new global::DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public global::DevExpress.Web.ASPxPager.PagerStyle Pager { get; } = new global::DevExpress.Web.ASPxPager.PagerStyle();
        public global::DevExpress.Web.ASPxPager.PagerTextStyle PagerCurrentPageNumber { get; } = new global::DevExpress.Web.ASPxPager.PagerTextStyle();
        public global::DevExpress.Web.ASPxPager.PagerPageSizeItemStyle PagerPageSizeItem { get; } = new global::DevExpress.Web.ASPxPager.PagerPageSizeItemStyle();
    }
}
