// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxTabControl {
    public class ASPxPageControl : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public ContentStyle ContentStyle { get; } = new ContentStyle();
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
        public string SpriteCssFilePath { get; set; }
        public TabAlign TabAlign { get; set; }
        public TabPosition TabPosition { get; set; }
        public Unit TabSpacing { get; set; }
        public TabStyle TabStyle { get; } = new TabStyle();
    }
    public class ASPxTabControl : ASPxTabControlBase {
        public bool AutoPostBack { get; set; }
        public string ClientInstanceName { get; set; }
        public TabControlClientSideEvents ClientSideEvents { get; } = new TabControlClientSideEvents();
        public bool ClientVisible { get; set; }
        public ContentStyle ContentStyle { get; } = new ContentStyle();
        public bool EnableClientSideAPI { get; set; }
        public DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
        public TabAlign TabAlign { get; set; }
        public TabPosition TabPosition { get; set; }
        public TabStyle TabStyle { get; } = new TabStyle();
        public int ActiveTabIndex { get; set; }
        public TabCollection Tabs { get; } = new TabCollection();
        // One link per tab; the active one carries the class dxtcActiveTab.
        protected override void RenderContents(System.Web.UI.HtmlTextWriter writer) {
            // AutoPostBack and ClientSideEvents.TabClick are never read here, so clicking a
            // rendered link does nothing. The library's tab control posts back or runs the
            // TabClick handler when a tab is clicked.
            for (int i = 0; i < Tabs.Count; i++) {
                writer.AddAttribute(System.Web.UI.HtmlTextWriterAttribute.Href, "javascript:;");
                writer.AddAttribute("data-tab", Tabs[i].Name);
                writer.AddAttribute(System.Web.UI.HtmlTextWriterAttribute.Class, i == ActiveTabIndex ? "dxtcTab dxtcActiveTab" : "dxtcTab");
                writer.RenderBeginTag(System.Web.UI.HtmlTextWriterTag.A);
                writer.WriteEncodedText(Tabs[i].Text);
                writer.RenderEndTag();
                writer.Write(" ");
            }
            base.RenderContents(writer);
        }
    }
    public class Tab {
        public string Name { get; set; }
        public string Text { get; set; }
    }
    public class TabCollection : DevExpress.Web.ASPxClasses.Collection<Tab> {
    }
    public class ASPxTabControlBase : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public string SpriteCssFilePath { get; set; }
        public Unit TabSpacing { get; set; }
    }
    public class ContentStyle : DevExpress.Web.ASPxClasses.AppearanceStyleBase {
        public DevExpress.Web.ASPxClasses.Border BorderTop { get; } = new DevExpress.Web.ASPxClasses.Border();
        public DevExpress.Web.ASPxClasses.Paddings Paddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
    }
    /// <summary>
    /// Center is the only value, so an unset TabAlign means Center here. The library defaults to
    /// Left and also offers Right and Justify.
    /// </summary>
    public enum TabAlign { Center }
    public class TabControlClientSideEvents {
        public string TabClick { get; set; }
    }
    /// <summary>
    /// Bottom is the only value, so an unset TabPosition means Bottom here. The library defaults to
    /// Top and also offers Left and Right.
    /// </summary>
    public enum TabPosition { Bottom }
    public class TabStyle : DevExpress.Web.ASPxClasses.AppearanceStyleBase {
    }
}
