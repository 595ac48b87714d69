// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxRoundPanel {
    public class ASPxRoundPanel : global::DevExpress.Web.ASPxPanel.ASPxPanelContainerBase {
        public global::DevExpress.Web.ASPxClasses.BorderWrapper Border { get; } = new global::DevExpress.Web.ASPxClasses.BorderWrapper();
        public PanelCornerPart BottomLeftCorner { get; } = new PanelCornerPart();
        public PanelCornerPart BottomRightCorner { get; } = new PanelCornerPart();
        public global::DevExpress.Web.ASPxClasses.Paddings ContentPaddings { get; } = new global::DevExpress.Web.ASPxClasses.Paddings();
        public System.Web.UI.WebControls.Unit GroupBoxCaptionOffsetX { get; set; }
        public System.Web.UI.WebControls.Unit GroupBoxCaptionOffsetY { get; set; }
        public GroupBoxHeaderStyle GroupBoxHeaderStyle { get; } = new GroupBoxHeaderStyle();
        public PanelPart HeaderContent { get; } = new PanelPart();
        public PanelPart HeaderLeftEdge { get; } = new PanelPart();
        public PanelPart HeaderRightEdge { get; } = new PanelPart();
        public HeaderStyle HeaderStyle { get; } = new HeaderStyle();
        public string HeaderText { get; set; }
        public System.Web.UI.WebControls.HorizontalAlign HorizontalAlign { get; set; }
        public PanelCornerPart NoHeaderTopLeftCorner { get; } = new PanelCornerPart();
        public PanelCornerPart NoHeaderTopRightCorner { get; } = new PanelCornerPart();
        public bool ShowDefaultImages { get; set; }
        public string SpriteCssFilePath { get; set; }
        public PanelCornerPart TopLeftCorner { get; } = new PanelCornerPart();
        public PanelCornerPart TopRightCorner { get; } = new PanelCornerPart();
    }
    public class GroupBoxHeaderStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class HeaderStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public global::DevExpress.Web.ASPxClasses.Border BorderBottom { get; } = new global::DevExpress.Web.ASPxClasses.Border();
        public global::DevExpress.Web.ASPxClasses.Border BorderLeft { get; } = new global::DevExpress.Web.ASPxClasses.Border();
        public global::DevExpress.Web.ASPxClasses.Border BorderRight { get; } = new global::DevExpress.Web.ASPxClasses.Border();
    }
    public class PanelCornerPart {
        public System.Web.UI.WebControls.Unit Height { get; set; }
        public string Url { get; set; }
        public System.Web.UI.WebControls.Unit Width { get; set; }
    }
    public class PanelPart {
        public global::DevExpress.Web.ASPxClasses.BackgroundImage BackgroundImage { get; } = new global::DevExpress.Web.ASPxClasses.BackgroundImage();
    }
    public class RoundPanelParts {
        public bool ShowDefaultImages { get; set; }
    }
}
