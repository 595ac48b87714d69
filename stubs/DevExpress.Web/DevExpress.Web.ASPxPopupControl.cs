// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI;
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxPopupControl {
    /// <summary>
    /// This stub writes out only three things: the ContentUrl frame, the hide-unless-shown-on-load
    /// rule and the windows' contents. ContentHtml, Modal, Left, Top, the alignments and offsets,
    /// and the control's own header are only stored, whereas DevExpress renders the content HTML, a
    /// modal overlay and a positioned window with a header from them.
    /// </summary>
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
        /// <summary>
        /// Left unset, this is false here, while DevExpress's popup control shows its header by
        /// default.
        /// </summary>
        public bool ShowHeader { get; set; }
        public bool ShowOnPageLoad { get; set; }
        public bool ShowPageScrollbarWhenModal { get; set; }
        public ShowSizeGrip ShowSizeGrip { get; set; }
        public DevExpress.Web.ASPxClasses.ImageProperties SizeGripImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public string SpriteCssFilePath { get; set; }
        public int Top { get; set; }
        public PopupWindowCollection Windows { get; } = new PopupWindowCollection();
        // Hidden until the page shows it (client Show) unless it or one of its windows shows on page load.
        protected override void AddAttributesToRender(HtmlTextWriter writer) {
            bool shown = ShowOnPageLoad;
            foreach (PopupWindow window in Windows) shown |= window.ShowOnPageLoad;
            if (!shown) writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none");
            base.AddAttributesToRender(writer);
        }
        // A ContentUrl is shown in a frame before the content.
        protected override void RenderContents(HtmlTextWriter writer) {
            PopupWindowContent.RenderFrame(writer, this, ContentUrl, ContentUrlIFrameTitle);
            base.RenderContents(writer);
        }
    }
    public class ASPxPopupControlBase : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public bool AllowDragging { get; set; }
        public string ClientInstanceName { get; set; }
        public ITemplate FooterTemplate { get; set; }
        public string HeaderText { get; set; }
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        /// <summary>
        /// Left unset, this is false here, while DevExpress's popup control shows the close button
        /// by default.
        /// </summary>
        public bool ShowCloseButton { get; set; }
        public bool ShowFooter { get; set; }
        // The popup's content is its child controls.
        public DevExpress.Web.ASPxClasses.ContentControlCollection ContentCollection => (DevExpress.Web.ASPxClasses.ContentControlCollection)Controls;
        protected override ControlCollection CreateControlCollection() { return new DevExpress.Web.ASPxClasses.ContentControlCollection(this); }
        // The windows' contents, then the footer template's controls, follow the content.
        protected override void OnInit(System.EventArgs e) {
            base.OnInit(e);
            var popup = this as ASPxPopupControl;
            if (popup != null)
                for (int i = 0; i < popup.Windows.Count; i++) {
                    popup.Windows[i].Content.Index = i;
                    Controls.Add(popup.Windows[i].Content);
                }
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
        // A window's content is held by a control of its own, which the popup control adds to its children.
        internal readonly PopupWindowContent Content;
        public PopupWindow() { Content = new PopupWindowContent(this); }
        public DevExpress.Web.ASPxClasses.ContentControlCollection ContentCollection => (DevExpress.Web.ASPxClasses.ContentControlCollection)Content.Controls;
    }
    // One window of a popup control: a div (id <popup>_W<index>) with its header, a close link and its content;
    // hidden unless the window shows on page load.
    internal class PopupWindowContent : Control {
        private readonly PopupWindow window;
        internal int Index;
        public PopupWindowContent(PopupWindow window) { this.window = window; }
        protected override ControlCollection CreateControlCollection() { return new DevExpress.Web.ASPxClasses.ContentControlCollection(this); }
        protected override void Render(HtmlTextWriter writer) {
            writer.AddAttribute(HtmlTextWriterAttribute.Id, Parent.ClientID + "_W" + Index);
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "dxpcWindow");
            if (!window.ShowOnPageLoad) writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none");
            writer.RenderBeginTag(HtmlTextWriterTag.Div);
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "dxpcHeader");
            writer.RenderBeginTag(HtmlTextWriterTag.Div);
            writer.WriteEncodedText(window.HeaderText ?? string.Empty);
            // The header and close link are always written here, whatever ShowHeader or
            // ShowCloseButton hold, while in DevExpress those settings can hide them.
            writer.Write(" <a href=\"javascript:;\" class=\"dxpcCloseButton\" onclick=\"ASPx.closeWindow('{0}', {1})\">&times;</a>", Parent.ClientID, Index);
            writer.RenderEndTag();
            RenderFrame(writer, this, window.ContentUrl, window.HeaderText);
            RenderChildren(writer);
            writer.RenderEndTag();
        }
        // The page a ContentUrl names, in a frame.
        internal static void RenderFrame(HtmlTextWriter writer, Control owner, string url, string title) {
            if (string.IsNullOrEmpty(url)) return;
            writer.AddAttribute(HtmlTextWriterAttribute.Src, owner.ResolveClientUrl(url));
            if (title != null) writer.AddAttribute(HtmlTextWriterAttribute.Title, title);
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "dxpcIFrame");
            writer.RenderBeginTag(HtmlTextWriterTag.Iframe);
            writer.RenderEndTag();
        }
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
