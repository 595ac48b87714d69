// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxHtmlEditor {
    public class ASPxHtmlEditor : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public HtmlEditorImages Images { get; } = new HtmlEditorImages();
        public HtmlEditorFileManagerImages ImagesFileManager { get; } = new HtmlEditorFileManagerImages();
        public DevExpress.Web.ASPxRoundPanel.RoundPanelParts PartsRoundPanel { get; } = new DevExpress.Web.ASPxRoundPanel.RoundPanelParts();
        public ASPxHtmlEditorLoadingPanelSettings SettingsLoadingPanel { get; } = new ASPxHtmlEditorLoadingPanelSettings();
        public HtmlEditorStyles Styles { get; } = new HtmlEditorStyles();
        public HtmlEditorEditorStyles StylesEditors { get; } = new HtmlEditorEditorStyles();
        public HtmlEditorFileManagerStyles StylesFileManager { get; } = new HtmlEditorFileManagerStyles();
        public HtmlEditorStatusBarStyles StylesStatusBar { get; } = new HtmlEditorStatusBarStyles();
        public ToolbarsStyles StylesToolbars { get; } = new ToolbarsStyles();
    }
    public class ASPxHtmlEditorLoadingPanelSettings {
        public string Text { get; set; }
    }
    public class HtmlEditorCommonViewAreaStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public DevExpress.Web.ASPxClasses.Border BorderBottom { get; } = new DevExpress.Web.ASPxClasses.Border();
    }
    public class HtmlEditorEditorStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public short ButtonEditCellSpacing { get; set; }
    }
    public class HtmlEditorFileManagerImages : DevExpress.Web.ASPxFileManager.FileManagerImages {
    }
    public class HtmlEditorFileManagerStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanel { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public DevExpress.Web.ASPxFileManager.FileManagerToolbarStyle Toolbar { get; } = new DevExpress.Web.ASPxFileManager.FileManagerToolbarStyle();
        public DevExpress.Web.ASPxFileManager.FileManagerPanelStyle UploadPanel { get; } = new DevExpress.Web.ASPxFileManager.FileManagerPanelStyle();
    }
    /// <summary>
    /// The body is empty in this stub. The suite's HtmlEditorImages carries the editor's own image
    /// properties, such as those for toolbar and dialog icons, so a theme that sets any of them
    /// will not compile against this stub. Its only members here are those inherited from
    /// ImagesBase.
    /// </summary>
    public class HtmlEditorImages : DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class HtmlEditorStatusBarStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public Unit TabSpacing { get; set; }
    }
    public class HtmlEditorStatusBarStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public HtmlEditorStatusBarStyle StatusBar { get; } = new HtmlEditorStatusBarStyle();
    }
    public class HtmlEditorStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public HtmlEditorCommonViewAreaStyle ViewArea { get; } = new HtmlEditorCommonViewAreaStyle();
    }
    public class ToolbarsStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public ToolbarStyle Toolbar { get; } = new ToolbarStyle();
    }
    public class ToolbarStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public Unit ItemSpacing { get; set; }
    }
}
