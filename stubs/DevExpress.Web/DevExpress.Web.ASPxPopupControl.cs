// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxPopupControl {
    public class ASPxPopupControl : ASPxPopupControlBase {
        public bool AllowResize { get; set; }
        public int AppearAfter { get; set; }
        public PopupControlClientSideEvents ClientSideEvents { get; } = new PopupControlClientSideEvents();
        public global::DevExpress.Web.ASPxClasses.CloseAction CloseAction { get; set; }
        public string ContentHtml { get; set; }
        public PopupWindowContentStyle ContentStyle { get; } = new PopupWindowContentStyle();
        public string ContentUrl { get; set; }
        public string ContentUrlIFrameTitle { get; set; }
        public int DisappearAfter { get; set; }
        public bool EnableClientSideAPI { get; set; }
        public bool EnableHotTrack { get; set; }
        public PopupWindowFooterStyle FooterStyle { get; } = new PopupWindowFooterStyle();
        public PopupWindowStyle HeaderStyle { get; } = new PopupWindowStyle();
        public int Left { get; set; }
        public global::DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public global::DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new global::DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public System.Web.UI.WebControls.Unit MaxHeight { get; set; }
        public bool Modal { get; set; }
        public PopupControlModalBackgroundStyle ModalBackgroundStyle { get; } = new PopupControlModalBackgroundStyle();
        public global::DevExpress.Web.ASPxClasses.PopupHorizontalAlign PopupHorizontalAlign { get; set; }
        public int PopupHorizontalOffset { get; set; }
        public global::DevExpress.Web.ASPxClasses.PopupVerticalAlign PopupVerticalAlign { get; set; }
        public int PopupVerticalOffset { get; set; }
        public bool ShowHeader { get; set; }
        public bool ShowOnPageLoad { get; set; }
        public bool ShowPageScrollbarWhenModal { get; set; }
        public ShowSizeGrip ShowSizeGrip { get; set; }
        public global::DevExpress.Web.ASPxClasses.ImageProperties SizeGripImage { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public string SpriteCssFilePath { get; set; }
        public int Top { get; set; }
        public PopupWindowCollection Windows { get; } = new PopupWindowCollection();
    }
    public class ASPxPopupControlBase : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public bool AllowDragging { get; set; }
        public string ClientInstanceName { get; set; }
        public System.Web.UI.ITemplate FooterTemplate { get; set; }
        public string HeaderText { get; set; }
        public global::DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public bool ShowCloseButton { get; set; }
        public bool ShowFooter { get; set; }
        // The popup's content is its child controls.
        public global::DevExpress.Web.ASPxClasses.ContentControlCollection ContentCollection => (global::DevExpress.Web.ASPxClasses.ContentControlCollection)Controls;
        protected override System.Web.UI.ControlCollection CreateControlCollection() { return new global::DevExpress.Web.ASPxClasses.ContentControlCollection(this); }
    }
    public class HeaderButtonImageProperties : global::DevExpress.Web.ASPxClasses.ImageProperties {
    }
    public class PopupControlClientSideEvents {
        public string CloseButtonClick { get; set; }
        public string PopUp { get; set; }
    }
    public class PopupControlContentControl : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
    }
    public class PopupControlImages : global::DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class PopupControlModalBackgroundStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class PopupControlStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public PopupWindowStyle Header { get; } = new PopupWindowStyle();
        public global::DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanel { get; } = new global::DevExpress.Web.ASPxClasses.LoadingPanelStyle();
    }
    public class PopupWindow {
        public HeaderButtonImageProperties CloseButtonImage { get; } = new HeaderButtonImageProperties();
        public string ContentUrl { get; set; }
        public string HeaderText { get; set; }
        public bool Modal { get; set; }
        public string Name { get; set; }
        public string PopupElementID { get; set; }
        public bool ShowOnPageLoad { get; set; }
        public bool ShowPageScrollbarWhenModal { get; set; }
        // A window's content is held by a content control of its own.
        public global::DevExpress.Web.ASPxClasses.ContentControlCollection ContentCollection { get; } = new global::DevExpress.Web.ASPxClasses.ContentControlCollection(new PopupControlContentControl());
    }
    public class PopupWindowCollection : global::DevExpress.Web.ASPxClasses.Collection<DevExpress.Web.ASPxPopupControl.PopupWindow> {
        public PopupWindow FindByName(string name) {
            foreach (PopupWindow window in List) if (window.Name == name) return window;
            return null;
        }
    }
    public class PopupWindowContentStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyleBase {
        public global::DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new global::DevExpress.Web.ASPxClasses.Paddings();
    }
    public class PopupWindowFooterStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class PopupWindowStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public enum ShowSizeGrip { False }
}
