// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxTabControl {
    public class ASPxPageControl : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public ContentStyle ContentStyle { get; } = new ContentStyle();
        public global::DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public global::DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public global::DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new global::DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public global::DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new global::DevExpress.Web.ASPxClasses.Paddings();
        public string SpriteCssFilePath { get; set; }
        public TabAlign TabAlign { get; set; }
        public TabPosition TabPosition { get; set; }
        public System.Web.UI.WebControls.Unit TabSpacing { get; set; }
        public TabStyle TabStyle { get; } = new TabStyle();
    }
    public class ASPxTabControl : ASPxTabControlBase {
        public bool AutoPostBack { get; set; }
        public string ClientInstanceName { get; set; }
        public TabControlClientSideEvents ClientSideEvents { get; } = new TabControlClientSideEvents();
        public bool ClientVisible { get; set; }
        public ContentStyle ContentStyle { get; } = new ContentStyle();
        public bool EnableClientSideAPI { get; set; }
        public global::DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new global::DevExpress.Web.ASPxClasses.Paddings();
        public TabAlign TabAlign { get; set; }
        public TabPosition TabPosition { get; set; }
        public TabStyle TabStyle { get; } = new TabStyle();
    }
    public class ASPxTabControlBase : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public string SpriteCssFilePath { get; set; }
        public System.Web.UI.WebControls.Unit TabSpacing { get; set; }
    }
    public class ContentStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyleBase {
        public global::DevExpress.Web.ASPxClasses.Border BorderTop { get; } = new global::DevExpress.Web.ASPxClasses.Border();
        public global::DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new global::DevExpress.Web.ASPxClasses.Paddings();
    }
    public enum TabAlign { Center }
    public class TabControlClientSideEvents {
        public string TabClick { get; set; }
    }
    public enum TabPosition { Bottom }
    public class TabStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyleBase {
    }
}
