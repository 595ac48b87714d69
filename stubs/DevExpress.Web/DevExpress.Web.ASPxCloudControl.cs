// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxCloudControl {
    public class ASPxCloudControl : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public System.Web.UI.WebControls.HorizontalAlign HorizontalAlign { get; set; }
        public System.Drawing.Color ItemBeginEndTextColor { get; set; }
        public string ItemBeginText { get; set; }
        public string ItemEndText { get; set; }
        public global::DevExpress.Web.ASPxClasses.LinkStyle LinkStyle { get; } = new global::DevExpress.Web.ASPxClasses.LinkStyle();
        public System.Drawing.Color MaxColor { get; set; }
        public System.Drawing.Color MinColor { get; set; }
        public global::DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new global::DevExpress.Web.ASPxClasses.Paddings();
        public RankPropertiesCollection RankProperties { get; } = new RankPropertiesCollection();
        public System.Web.UI.WebControls.FontUnit SpacerFontSize { get; set; }
        public System.Drawing.Color ValueColor { get; set; }
    }
    public class RankProperties : System.Web.UI.WebControls.Style {
        public System.Drawing.Color ItemBeginEndTextColor { get; set; }
        public System.Drawing.Color ValueColor { get; set; }
    }
    public class RankPropertiesCollection : global::DevExpress.Web.ASPxClasses.Collection<DevExpress.Web.ASPxCloudControl.RankProperties> {
    }
}
