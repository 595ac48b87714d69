// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Drawing;
using System.Web.UI;
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxClasses {
    public class AppearanceSelectedStyle : AppearanceStyle {
        public BackgroundImage BackgroundImage { get; } = new BackgroundImage();
        public Border BorderBottom { get; } = new Border();
    }
    public class AppearanceStyle : AppearanceStyleBase {
        public Unit ImageSpacing { get; set; }
        public Paddings Paddings { get; } = new Paddings();
        public Unit Spacing { get; set; }
    }
    public class AppearanceStyleBase : Style {
        public BorderWrapper Border { get; } = new BorderWrapper();
        public string Cursor { get; set; }
        public HorizontalAlign HorizontalAlign { get; set; }
        public VerticalAlign VerticalAlign { get; set; }
    }
    public class ASPxWebControl : WebControl, DevExpress.Web.ASPxClasses.Internal.ISkinOwner {
        public string CssFilePath { get; set; }
        public string CssPostfix { get; set; }
        /// <summary>
        /// Nothing in this stub applies DisabledStyle. In the real suite, a disabled control
        /// renders with this style.
        /// </summary>
        public DisabledStyle DisabledStyle { get; } = new DisabledStyle();
        /// <summary>
        /// This stub ignores EnableDefaultAppearance. The real suite uses it to switch a control's
        /// built-in default styling on or off.
        /// </summary>
        public bool EnableDefaultAppearance { get; set; }
        /// <summary>
        /// Nothing in this stub reads Theme. In the real suite, a control with Theme set takes that
        /// theme's style sheets and images.
        /// </summary>
        public string Theme { get; set; }
        protected override HtmlTextWriterTag TagKey => HtmlTextWriterTag.Div;
        // The compiled pages call this after ApplyStyleSheetSkin; the stand-in keeps no style sheet theme of its own.
        public void ApplyStyleSheetThemeInternal() { }
        // The class that carries the skin: "dx" + the control's name, then "_" + CssPostfix when a skin set one.
        public string SkinCssClass {
            get {
                string name = GetType().Name;
                name = "dx" + (name.StartsWith("ASPx") ? name.Substring(4) : name);
                return string.IsNullOrEmpty(CssPostfix) ? name : name + "_" + CssPostfix;
            }
        }
        protected virtual string DisplayText => null;
        protected override void AddAttributesToRender(HtmlTextWriter writer) {
            if (ID != null || ClientScript.HasClientObject(this)) writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID);
            writer.AddAttribute(HtmlTextWriterAttribute.Class, (CssClass + " " + SkinCssClass).Trim());
            var style = new Style();
            style.CopyFrom(ControlStyle);
            style.CssClass = string.Empty;
            style.AddAttributesToRender(writer, this);
            if (HasAttributes) Attributes.AddAttributes(writer);
        }
        protected override void RenderContents(HtmlTextWriter writer) {
            if (!string.IsNullOrEmpty(DisplayText)) writer.WriteEncodedText(DisplayText);
            base.RenderContents(writer);
        }
        protected override void OnPreRender(System.EventArgs e) {
            base.OnPreRender(e);
            ClientScript.Register(this);
        }
        protected override void Render(HtmlTextWriter writer) {
            base.Render(writer);
            ClientScript.RenderInit(this, writer);
        }
    }
    public class BackgroundImage {
        public string HorizontalPosition { get; set; }
        public string ImageUrl { get; set; }
        public BackgroundImageRepeat Repeat { get; set; }
        public string VerticalPosition { get; set; }
    }
    public enum BackgroundImageRepeat { NoRepeat, RepeatX }
    public class BackToTopStyle : AppearanceStyle {
    }
    public class Border {
        public Color BorderColor { get; set; }
        public BorderStyle BorderStyle { get; set; }
        public Unit BorderWidth { get; set; }
    }
    public class BorderWrapper {
        public Color BorderColor { get; set; }
        public BorderStyle BorderStyle { get; set; }
        public Unit BorderWidth { get; set; }
    }
    public class CallbackClientSideEvents {
        public string EndCallback { get; set; }
    }
    public class CallbackEventArgsBase : System.EventArgs {
        public string Parameter { get; set; }
    }
    public delegate void CallbackEventHandlerBase(object sender, CallbackEventArgsBase e);
    public class CheckedButtonImageProperties : ImageProperties {
    }
    public enum CloseAction { CloseButton, None }
    public class ContentControlCollection : ControlCollection {
        public ContentControlCollection(Control owner) : base(owner) { }
    }
    public class DisabledStyle : AppearanceStyle {
    }
    public enum ErrorTextPosition { Left, Top }
    public enum ImagePosition { Bottom, Left, Right, Top }
    public class ImageProperties : ImagePropertiesBase {
        public string AlternateText { get; set; }
        public ImageSpriteProperties SpriteProperties { get; } = new ImageSpriteProperties();
    }
    public class ImagePropertiesBase {
        public Unit Height { get; set; }
        public string Url { get; set; }
        public Unit Width { get; set; }
    }
    public class ImagesBase {
        public ImageProperties LoadingPanel { get; } = new ImageProperties();
        public string SpriteCssFilePath { get; set; }
    }
    public class ImageSpriteProperties {
        public string CssClass { get; set; }
        public string DisabledCssClass { get; set; }
    }
    public class InternalCheckBoxImageProperties : ImageProperties {
    }
    public class ItemImageProperties : ImagePropertiesBase {
        public ItemImageSpriteProperties SpriteProperties { get; } = new ItemImageSpriteProperties();
    }
    public class ItemImageSpriteProperties {
        public string CssClass { get; set; }
    }
    public class LinkStyle : AppearanceStyle {
        public Color Color { get; set; }
    }
    public class LoadingPanelStyle : AppearanceStyle {
    }
    public class Margins {
        public Unit MarginLeft { get; set; }
        public Unit MarginRight { get; set; }
    }
    public class Paddings {
        public Unit Padding { get; set; }
        public Unit PaddingBottom { get; set; }
        public Unit PaddingLeft { get; set; }
        public Unit PaddingRight { get; set; }
        public Unit PaddingTop { get; set; }
    }
    public enum PopupHorizontalAlign { OutsideRight, WindowCenter }
    public enum PopupVerticalAlign { TopSides, WindowCenter }
    public class SettingsLoadingPanel {
        public ImagePosition ImagePosition { get; set; }
        public string Text { get; set; }
    }
    public class StateManagedCollectionBase : System.Collections.CollectionBase {
    }
    public class StylesBase {
        public string CssFilePath { get; set; }
        public string CssPostfix { get; set; }
        private readonly Internal.ISkinOwner owner;
        public StylesBase() { }
        public StylesBase(Internal.ISkinOwner owner) { this.owner = owner; }
        protected LoadingPanelStyle LoadingPanelInternal { get; } = new LoadingPanelStyle();
        protected LoadingDivStyle LoadingDivInternal { get; } = new LoadingDivStyle();
        protected virtual string GetCssClassNamePrefix() { return "dx"; }
        // The CSS class of one part of the owner: prefix + part, then "_" + the postfix these styles or their owner carry.
        public string GetCssClassName(string part) {
            string postfix = string.IsNullOrEmpty(CssPostfix) ? owner?.CssPostfix : CssPostfix;
            string name = GetCssClassNamePrefix() + part;
            return string.IsNullOrEmpty(postfix) ? name : name + "_" + postfix;
        }
    }
    public enum ValueToolTipPosition { None }
    public class LoadingDivStyle : AppearanceStyle {
    }
    public class Collection<T> : StateManagedCollectionBase {
        public T this[int index] => (T)List[index];
        public void Add(T item) { List.Add(item); }
    }
}
