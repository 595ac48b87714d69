// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxUploadControl {
    public class ASPxUploadControl : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public string NullText { get; set; }
        public ProgressStyle ProgressBarStyle { get; } = new ProgressStyle();
        public Unit RemoveButtonSpacing { get; set; }
        public string SpriteCssFilePath { get; set; }
    }
    public class ProgressStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
}
