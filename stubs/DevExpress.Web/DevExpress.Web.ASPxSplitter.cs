// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxSplitter {
    public class ASPxSplitter : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public SplitterImages Images { get; } = new SplitterImages();
        public Unit SeparatorSize { get; set; }
        public SplitterStyles Styles { get; } = new SplitterStyles();
    }
    public class SplitterImages : DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class SplitterStyles : DevExpress.Web.ASPxClasses.StylesBase {
    }
}
