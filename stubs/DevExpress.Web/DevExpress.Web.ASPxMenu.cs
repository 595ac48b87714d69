// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxMenu {
    public class ASPxMenu : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public AutoSeparatorMode AutoSeparators { get; set; }
        public global::DevExpress.Web.ASPxClasses.BorderWrapper Border { get; } = new global::DevExpress.Web.ASPxClasses.BorderWrapper();
        public BorderBetweenItemAndSubMenuMode BorderBetweenItemAndSubMenu { get; set; }
        public System.Web.UI.WebControls.Unit GutterImageSpacing { get; set; }
        public bool ItemAutoWidth { get; set; }
        public System.Web.UI.WebControls.Unit ItemSpacing { get; set; }
        public MenuItemStyle ItemStyle { get; } = new MenuItemStyle();
        public ItemSubMenuOffset ItemSubMenuOffset { get; } = new ItemSubMenuOffset();
        public global::DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public global::DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new global::DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public ItemSubMenuOffset RootItemSubMenuOffset { get; } = new ItemSubMenuOffset();
        public System.Drawing.Color SeparatorColor { get; set; }
        public System.Web.UI.WebControls.Unit SeparatorHeight { get; set; }
        public System.Web.UI.WebControls.Unit SeparatorWidth { get; set; }
        public global::DevExpress.Utils.DefaultBoolean ShowPopOutImages { get; set; }
        public bool ShowSubMenuShadow { get; set; }
        public string SpriteCssFilePath { get; set; }
        public MenuItemStyle SubMenuItemStyle { get; } = new MenuItemStyle();
        public MenuStyle SubMenuStyle { get; } = new MenuStyle();
    }
    public class ASPxPopupMenu : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public MenuItemStyle ItemStyle { get; } = new MenuItemStyle();
        public ItemSubMenuOffset ItemSubMenuOffset { get; } = new ItemSubMenuOffset();
        public global::DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public global::DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public global::DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new global::DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public ItemSubMenuOffset RootItemSubMenuOffset { get; } = new ItemSubMenuOffset();
        public global::DevExpress.Utils.DefaultBoolean ShowPopOutImages { get; set; }
        public bool ShowSubMenuShadow { get; set; }
        public string SpriteCssFilePath { get; set; }
        public MenuItemStyle SubMenuItemStyle { get; } = new MenuItemStyle();
    }
    public enum AutoSeparatorMode { All, None, RootOnly }
    public enum BorderBetweenItemAndSubMenuMode { HideAll }
    public class ItemSubMenuOffset {
        public int FirstItemX { get; set; }
        public short FirstItemY { get; set; }
        public int LastItemX { get; set; }
        public short LastItemY { get; set; }
        public int X { get; set; }
        public short Y { get; set; }
    }
    public class MenuItemStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public System.Web.UI.WebControls.Unit DropDownButtonSpacing { get; set; }
        public System.Web.UI.WebControls.Unit PopOutImageSpacing { get; set; }
        public System.Web.UI.WebControls.Unit ToolbarDropDownButtonSpacing { get; set; }
        public System.Web.UI.WebControls.Unit ToolbarPopOutImageSpacing { get; set; }
        public global::DevExpress.Utils.DefaultBoolean Wrap { get; set; }
    }
    public class MenuStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public System.Web.UI.WebControls.Unit GutterWidth { get; set; }
        public System.Web.UI.WebControls.Unit ItemSpacing { get; set; }
        public System.Drawing.Color SeparatorColor { get; set; }
        public System.Web.UI.WebControls.Unit SeparatorHeight { get; set; }
        public global::DevExpress.Web.ASPxClasses.Paddings SeparatorPaddings { get; } = new global::DevExpress.Web.ASPxClasses.Paddings();
        public System.Web.UI.WebControls.Unit SeparatorWidth { get; set; }
    }
}
