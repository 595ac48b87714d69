// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
namespace DevExpress.Web.ASPxRibbon {
    public class ASPxRibbon : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public RibbonImages Images { get; } = new RibbonImages();
        public RibbonStyles Styles { get; } = new RibbonStyles();
    }
    public class RibbonImages : DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class RibbonStyles : DevExpress.Web.ASPxClasses.StylesBase {
    }
}
