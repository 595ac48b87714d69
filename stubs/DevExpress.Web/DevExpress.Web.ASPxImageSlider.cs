// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
namespace DevExpress.Web.ASPxImageSlider {
    public class ASPxImageSlider : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public ImageSliderImages Images { get; } = new ImageSliderImages();
        public ImageSliderStyles Styles { get; } = new ImageSliderStyles();
    }
    public class ImageSliderImages : DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class ImageSliderStyles : DevExpress.Web.ASPxClasses.StylesBase {
    }
}
