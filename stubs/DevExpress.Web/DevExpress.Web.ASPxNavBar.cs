// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxNavBar {
    public class ASPxNavBar : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public bool AllowSelectItem { get; set; }
        public bool AutoCollapse { get; set; }
        public string ClientInstanceName { get; set; }
        public NavBarClientSideEvents ClientSideEvents { get; } = new NavBarClientSideEvents();
        public bool EnableClientSideAPI { get; set; }
        public GroupContentStyle GroupContentStyle { get; } = new GroupContentStyle();
        public GroupHeaderStyle GroupHeaderStyle { get; } = new GroupHeaderStyle();
        public GroupHeaderStyle GroupHeaderStyleCollapsed { get; } = new GroupHeaderStyle();
        public Unit GroupSpacing { get; set; }
        public NavBarGroupCollection Groups { get; } = new NavBarGroupCollection();
        public DevExpress.Web.ASPxClasses.ItemImageProperties ItemImage { get; } = new DevExpress.Web.ASPxClasses.ItemImageProperties();
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public string SpriteCssFilePath { get; set; }
        // Each visible group: its header, then its items as links.
        protected override void RenderContents(System.Web.UI.HtmlTextWriter writer) {
            // Unlike the real ASPxNavBar, this stub writes only bare header divs and anchor links.
            // It applies none of the styles, images or sprite paths set above and emits no client
            // script, so ClientSideEvents.ItemClick, AutoCollapse and AllowSelectItem change
            // nothing here.
            for (int g = 0; g < Groups.Count; g++) {
                NavBarGroup group = Groups[g];
                if (!group.Visible) continue;
                writer.AddAttribute(System.Web.UI.HtmlTextWriterAttribute.Class, "dxnbGroupHeader");
                writer.RenderBeginTag(System.Web.UI.HtmlTextWriterTag.Div);
                writer.WriteEncodedText(group.Text ?? group.Name);
                writer.RenderEndTag();
                // Items are written whether or not the group's Expanded is set, so a collapsed
                // group still shows its items here, while the real control hides them.
                foreach (NavBarItem item in group.Items) {
                    writer.AddAttribute(System.Web.UI.HtmlTextWriterAttribute.Href, item.NavigateUrl == null ? "javascript:void(0)" : ResolveClientUrl(item.NavigateUrl));
                    writer.AddAttribute("data-group", group.Name ?? "");
                    writer.AddAttribute("data-name", item.Name ?? "");
                    writer.AddStyleAttribute(System.Web.UI.HtmlTextWriterStyle.Display, "block");
                    writer.RenderBeginTag(System.Web.UI.HtmlTextWriterTag.A);
                    writer.WriteEncodedText(item.Text);
                    writer.RenderEndTag();
                }
            }
        }
    }
    public class GroupContentStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public DevExpress.Web.ASPxClasses.BackgroundImage BackgroundImage { get; } = new DevExpress.Web.ASPxClasses.BackgroundImage();
    }
    public class GroupHeaderStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public DevExpress.Web.ASPxClasses.BackgroundImage BackgroundImage { get; } = new DevExpress.Web.ASPxClasses.BackgroundImage();
        public DevExpress.Web.ASPxClasses.AppearanceSelectedStyle HoverStyle { get; } = new DevExpress.Web.ASPxClasses.AppearanceSelectedStyle();
    }
    public class NavBarClientSideEvents {
        public string ItemClick { get; set; }
    }
    public class NavBarGroup {
        public bool Expanded { get; set; }
        public GroupHeaderStyle HeaderStyle { get; } = new GroupHeaderStyle();
        public NavBarItemCollection Items { get; } = new NavBarItemCollection();
        public string Name { get; set; }
        public string Text { get; set; }
        public bool Visible { get; set; } = true;
    }
    public class NavBarGroupCollection : DevExpress.Web.ASPxClasses.Collection<DevExpress.Web.ASPxNavBar.NavBarGroup> {
    }
    public class NavBarItem {
        public string Name { get; set; }
        public string NavigateUrl { get; set; }
        public string Text { get; set; }
    }
    public class NavBarItemCollection : DevExpress.Web.ASPxClasses.Collection<DevExpress.Web.ASPxNavBar.NavBarItem> {
    }
}
