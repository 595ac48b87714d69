// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxRoundPanel {
    /// <summary>
    /// The header text, corner images and edge parts are only stored in this stub, while DevExpress
    /// draws the header and rounded corners from them.
    /// </summary>
    public class ASPxRoundPanel : DevExpress.Web.ASPxPanel.ASPxPanelContainerBase {
        public DevExpress.Web.ASPxClasses.BorderWrapper Border { get; } = new DevExpress.Web.ASPxClasses.BorderWrapper();
        public PanelCornerPart BottomLeftCorner { get; } = new PanelCornerPart();
        public PanelCornerPart BottomRightCorner { get; } = new PanelCornerPart();
        public DevExpress.Web.ASPxClasses.Paddings ContentPaddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
        public Unit GroupBoxCaptionOffsetX { get; set; }
        public Unit GroupBoxCaptionOffsetY { get; set; }
        public GroupBoxHeaderStyle GroupBoxHeaderStyle { get; } = new GroupBoxHeaderStyle();
        public PanelPart HeaderContent { get; } = new PanelPart();
        public PanelPart HeaderLeftEdge { get; } = new PanelPart();
        public PanelPart HeaderRightEdge { get; } = new PanelPart();
        public HeaderStyle HeaderStyle { get; } = new HeaderStyle();
        public string HeaderText { get; set; }
        public HorizontalAlign HorizontalAlign { get; set; }
        public PanelCornerPart NoHeaderTopLeftCorner { get; } = new PanelCornerPart();
        public PanelCornerPart NoHeaderTopRightCorner { get; } = new PanelCornerPart();
        public bool ShowDefaultImages { get; set; }
        public string SpriteCssFilePath { get; set; }
        public PanelCornerPart TopLeftCorner { get; } = new PanelCornerPart();
        public PanelCornerPart TopRightCorner { get; } = new PanelCornerPart();
    }
    public class GroupBoxHeaderStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class HeaderStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public DevExpress.Web.ASPxClasses.Border BorderBottom { get; } = new DevExpress.Web.ASPxClasses.Border();
        public DevExpress.Web.ASPxClasses.Border BorderLeft { get; } = new DevExpress.Web.ASPxClasses.Border();
        public DevExpress.Web.ASPxClasses.Border BorderRight { get; } = new DevExpress.Web.ASPxClasses.Border();
    }
    public class PanelCornerPart {
        public Unit Height { get; set; }
        public string Url { get; set; }
        public Unit Width { get; set; }
    }
    public class PanelPart {
        public DevExpress.Web.ASPxClasses.BackgroundImage BackgroundImage { get; } = new DevExpress.Web.ASPxClasses.BackgroundImage();
    }
    public class RoundPanelParts {
        public bool ShowDefaultImages { get; set; }
    }
}
