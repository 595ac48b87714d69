// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxLoadingPanel {
    public class ASPxLoadingPanel : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public DevExpress.Web.ASPxClasses.ImageProperties Image { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImagePosition ImagePosition { get; set; }
        public Unit ImageSpacing { get; set; }
        public string SpriteCssFilePath { get; set; }
    }
}
