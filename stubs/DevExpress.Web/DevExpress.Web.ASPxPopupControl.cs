// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI;
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxPopupControl {
    public class ASPxPopupControl : ASPxPopupControlBase {
        public bool AllowResize { get; set; }
        public int AppearAfter { get; set; }
        public PopupControlClientSideEvents ClientSideEvents { get; } = new PopupControlClientSideEvents();
        public DevExpress.Web.ASPxClasses.CloseAction CloseAction { get; set; }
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
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public Unit MaxHeight { get; set; }
        public bool Modal { get; set; }
        public PopupControlModalBackgroundStyle ModalBackgroundStyle { get; } = new PopupControlModalBackgroundStyle();
        public DevExpress.Web.ASPxClasses.PopupHorizontalAlign PopupHorizontalAlign { get; set; }
        public int PopupHorizontalOffset { get; set; }
        public DevExpress.Web.ASPxClasses.PopupVerticalAlign PopupVerticalAlign { get; set; }
        public int PopupVerticalOffset { get; set; }
        public bool ShowHeader { get; set; }
        public bool ShowOnPageLoad { get; set; }
        public bool ShowPageScrollbarWhenModal { get; set; }
        public ShowSizeGrip ShowSizeGrip { get; set; }
        public DevExpress.Web.ASPxClasses.ImageProperties SizeGripImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public string SpriteCssFilePath { get; set; }
        public int Top { get; set; }
        public PopupWindowCollection Windows { get; } = new PopupWindowCollection();
        // Hidden until the page shows it (client Show) unless it shows on page load.
        protected override void AddAttributesToRender(HtmlTextWriter writer) {
            if (!ShowOnPageLoad) writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none");
            base.AddAttributesToRender(writer);
        }
    }
    public class ASPxPopupControlBase : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public bool AllowDragging { get; set; }
        public string ClientInstanceName { get; set; }
        public ITemplate FooterTemplate { get; set; }
        public string HeaderText { get; set; }
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public bool ShowCloseButton { get; set; }
        public bool ShowFooter { get; set; }
        // The popup's content is its child controls.
        public DevExpress.Web.ASPxClasses.ContentControlCollection ContentCollection => (DevExpress.Web.ASPxClasses.ContentControlCollection)Controls;
        protected override ControlCollection CreateControlCollection() { return new DevExpress.Web.ASPxClasses.ContentControlCollection(this); }
        // The footer template's controls follow the content.
        protected override void OnInit(System.EventArgs e) {
            base.OnInit(e);
            if (ShowFooter && FooterTemplate != null) {
                var footer = new Control();
                FooterTemplate.InstantiateIn(footer);
                Controls.Add(footer);
            }
        }
    }
    public class HeaderButtonImageProperties : DevExpress.Web.ASPxClasses.ImageProperties {
    }
    public class PopupControlClientSideEvents {
        public string CloseButtonClick { get; set; }
        public string PopUp { get; set; }
    }
    [ParseChildren(false), PersistChildren(true)]
    public class PopupControlContentControl : DevExpress.Web.ASPxClasses.ASPxWebControl {
    }
    public class PopupControlImages : DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class PopupControlModalBackgroundStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class PopupControlStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public PopupWindowStyle Header { get; } = new PopupWindowStyle();
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanel { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
    }
    public class PopupWindow {
        public HeaderButtonImageProperties CloseButtonImage { get; } = new HeaderButtonImageProperties();
        public string ContentUrl { get; set; }
        public string HeaderText { get; set; }
        public Unit Height { get; set; }
        public bool Modal { get; set; }
        public string Name { get; set; }
        public string PopupElementID { get; set; }
        public bool ShowOnPageLoad { get; set; }
        public bool ShowPageScrollbarWhenModal { get; set; }
        // A window's content is held by a content control of its own.
        public DevExpress.Web.ASPxClasses.ContentControlCollection ContentCollection { get; } = new DevExpress.Web.ASPxClasses.ContentControlCollection(new PopupControlContentControl());
    }
    public class PopupWindowCollection : DevExpress.Web.ASPxClasses.Collection<DevExpress.Web.ASPxPopupControl.PopupWindow> {
        public PopupWindow FindByName(string name) {
            foreach (PopupWindow window in List) if (window.Name == name) return window;
            return null;
        }
    }
    public class PopupWindowContentStyle : DevExpress.Web.ASPxClasses.AppearanceStyleBase {
        public DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
    }
    public class PopupWindowFooterStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class PopupWindowStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public enum ShowSizeGrip { False }
}
