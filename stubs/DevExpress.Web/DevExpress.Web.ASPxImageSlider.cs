// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxImageSlider {
    public class ASPxImageSlider : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public ImageSliderImages Images { get; } = new ImageSliderImages();
        public ImageSliderStyles Styles { get; } = new ImageSliderStyles();
    }
    public class ImageSliderImages : global::DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class ImageSliderStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
    }
}
