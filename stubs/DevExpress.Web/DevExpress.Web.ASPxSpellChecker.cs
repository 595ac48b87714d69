// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
namespace DevExpress.Web.ASPxSpellChecker {
    public class ASPxSpellChecker : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public string LoadingPanelText { get; set; }
        public string SpriteCssFilePath { get; set; }
    }
}
