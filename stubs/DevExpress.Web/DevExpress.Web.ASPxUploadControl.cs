// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxUploadControl {
    public class ASPxUploadControl : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public string NullText { get; set; }
        public ProgressStyle ProgressBarStyle { get; } = new ProgressStyle();
        public System.Web.UI.WebControls.Unit RemoveButtonSpacing { get; set; }
        public string SpriteCssFilePath { get; set; }
    }
    public class ProgressStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
}
