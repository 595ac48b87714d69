// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxSplitter {
    public class ASPxSplitter : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public SplitterImages Images { get; } = new SplitterImages();
        public System.Web.UI.WebControls.Unit SeparatorSize { get; set; }
        public SplitterStyles Styles { get; } = new SplitterStyles();
    }
    public class SplitterImages : global::DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class SplitterStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
    }
}
