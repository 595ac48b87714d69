// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxLoadingPanel {
    public class ASPxLoadingPanel : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public global::DevExpress.Web.ASPxClasses.ImageProperties Image { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public global::DevExpress.Web.ASPxClasses.ImagePosition ImagePosition { get; set; }
        public System.Web.UI.WebControls.Unit ImageSpacing { get; set; }
        public string SpriteCssFilePath { get; set; }
    }
}
