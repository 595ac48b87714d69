// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Drawing;
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxCloudControl {
    /// <summary>
    /// This stub renders only an empty element, with no items; the real cloud control draws its
    /// weighted links from bound data.
    /// </summary>
    public class ASPxCloudControl : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public HorizontalAlign HorizontalAlign { get; set; }
        public Color ItemBeginEndTextColor { get; set; }
        public string ItemBeginText { get; set; }
        public string ItemEndText { get; set; }
        public DevExpress.Web.ASPxClasses.LinkStyle LinkStyle { get; } = new DevExpress.Web.ASPxClasses.LinkStyle();
        public Color MaxColor { get; set; }
        public Color MinColor { get; set; }
        public DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
        public RankPropertiesCollection RankProperties { get; } = new RankPropertiesCollection();
        public FontUnit SpacerFontSize { get; set; }
        public Color ValueColor { get; set; }
    }
    public class RankProperties : Style {
        public Color ItemBeginEndTextColor { get; set; }
        public Color ValueColor { get; set; }
    }
    public class RankPropertiesCollection : DevExpress.Web.ASPxClasses.Collection<DevExpress.Web.ASPxCloudControl.RankProperties> {
    }
}
