// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxNavBar {
    public class ASPxNavBar : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public bool AllowSelectItem { get; set; }
        public bool AutoCollapse { get; set; }
        public string ClientInstanceName { get; set; }
        public NavBarClientSideEvents ClientSideEvents { get; } = new NavBarClientSideEvents();
        public bool EnableClientSideAPI { get; set; }
        public GroupContentStyle GroupContentStyle { get; } = new GroupContentStyle();
        public GroupHeaderStyle GroupHeaderStyle { get; } = new GroupHeaderStyle();
        public GroupHeaderStyle GroupHeaderStyleCollapsed { get; } = new GroupHeaderStyle();
        public System.Web.UI.WebControls.Unit GroupSpacing { get; set; }
        public NavBarGroupCollection Groups { get; } = new NavBarGroupCollection();
        public global::DevExpress.Web.ASPxClasses.ItemImageProperties ItemImage { get; } = new global::DevExpress.Web.ASPxClasses.ItemImageProperties();
        public global::DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public global::DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public global::DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new global::DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public string SpriteCssFilePath { get; set; }
    }
    public class GroupContentStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public global::DevExpress.Web.ASPxClasses.BackgroundImage BackgroundImage { get; } = new global::DevExpress.Web.ASPxClasses.BackgroundImage();
    }
    public class GroupHeaderStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public global::DevExpress.Web.ASPxClasses.BackgroundImage BackgroundImage { get; } = new global::DevExpress.Web.ASPxClasses.BackgroundImage();
        public global::DevExpress.Web.ASPxClasses.AppearanceSelectedStyle HoverStyle { get; } = new global::DevExpress.Web.ASPxClasses.AppearanceSelectedStyle();
    }
    public class NavBarClientSideEvents {
        public string ItemClick { get; set; }
    }
    public class NavBarGroup {
        public bool Expanded { get; set; }
        public GroupHeaderStyle HeaderStyle { get; } = new GroupHeaderStyle();
        public NavBarItemCollection Items { get; } = new NavBarItemCollection();
        public string Text { get; set; }
        public bool Visible { get; set; }
    }
    public class NavBarGroupCollection : global::DevExpress.Web.ASPxClasses.Collection<DevExpress.Web.ASPxNavBar.NavBarGroup> {
    }
    public class NavBarItem {
        public string Text { get; set; }
    }
    public class NavBarItemCollection : global::DevExpress.Web.ASPxClasses.Collection<DevExpress.Web.ASPxNavBar.NavBarItem> {
    }
}
