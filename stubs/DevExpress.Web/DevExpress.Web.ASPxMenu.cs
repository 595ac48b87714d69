// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Drawing;
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxMenu {
    public class ASPxMenu : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public AutoSeparatorMode AutoSeparators { get; set; }
        public DevExpress.Web.ASPxClasses.BorderWrapper Border { get; } = new DevExpress.Web.ASPxClasses.BorderWrapper();
        public BorderBetweenItemAndSubMenuMode BorderBetweenItemAndSubMenu { get; set; }
        public Unit GutterImageSpacing { get; set; }
        public bool ItemAutoWidth { get; set; }
        public Unit ItemSpacing { get; set; }
        public MenuItemStyle ItemStyle { get; } = new MenuItemStyle();
        public ItemSubMenuOffset ItemSubMenuOffset { get; } = new ItemSubMenuOffset();
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public ItemSubMenuOffset RootItemSubMenuOffset { get; } = new ItemSubMenuOffset();
        public Color SeparatorColor { get; set; }
        public Unit SeparatorHeight { get; set; }
        public Unit SeparatorWidth { get; set; }
        public DevExpress.Utils.DefaultBoolean ShowPopOutImages { get; set; }
        public bool ShowSubMenuShadow { get; set; }
        public string SpriteCssFilePath { get; set; }
        public MenuItemStyle SubMenuItemStyle { get; } = new MenuItemStyle();
        public MenuStyle SubMenuStyle { get; } = new MenuStyle();
    }
    public class ASPxPopupMenu : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public MenuItemStyle ItemStyle { get; } = new MenuItemStyle();
        public ItemSubMenuOffset ItemSubMenuOffset { get; } = new ItemSubMenuOffset();
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public ItemSubMenuOffset RootItemSubMenuOffset { get; } = new ItemSubMenuOffset();
        public DevExpress.Utils.DefaultBoolean ShowPopOutImages { get; set; }
        public bool ShowSubMenuShadow { get; set; }
        public string SpriteCssFilePath { get; set; }
        public MenuItemStyle SubMenuItemStyle { get; } = new MenuItemStyle();
    }
    public enum AutoSeparatorMode { All, None, RootOnly }
    /// <summary>
    /// Only HideAll is declared here; the library's BorderBetweenItemAndSubMenuMode also has modes
    /// that show the border on all items or hide it only for root items.
    /// </summary>
    public enum BorderBetweenItemAndSubMenuMode { HideAll }
    public class ItemSubMenuOffset {
        public int FirstItemX { get; set; }
        public short FirstItemY { get; set; }
        public int LastItemX { get; set; }
        public short LastItemY { get; set; }
        public int X { get; set; }
        public short Y { get; set; }
    }
    public class MenuItemStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public Unit DropDownButtonSpacing { get; set; }
        public Unit PopOutImageSpacing { get; set; }
        public Unit ToolbarDropDownButtonSpacing { get; set; }
        public Unit ToolbarPopOutImageSpacing { get; set; }
        public DevExpress.Utils.DefaultBoolean Wrap { get; set; }
    }
    public class MenuStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public Unit GutterWidth { get; set; }
        public Unit ItemSpacing { get; set; }
        public Color SeparatorColor { get; set; }
        public Unit SeparatorHeight { get; set; }
        public DevExpress.Web.ASPxClasses.Paddings SeparatorPaddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
        public Unit SeparatorWidth { get; set; }
    }
}
