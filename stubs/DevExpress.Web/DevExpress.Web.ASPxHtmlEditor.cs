// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxHtmlEditor {
    public class ASPxHtmlEditor : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public HtmlEditorImages Images { get; } = new HtmlEditorImages();
        public HtmlEditorFileManagerImages ImagesFileManager { get; } = new HtmlEditorFileManagerImages();
        public global::DevExpress.Web.ASPxRoundPanel.RoundPanelParts PartsRoundPanel { get; } = new global::DevExpress.Web.ASPxRoundPanel.RoundPanelParts();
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
    public class HtmlEditorCommonViewAreaStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public global::DevExpress.Web.ASPxClasses.Border BorderBottom { get; } = new global::DevExpress.Web.ASPxClasses.Border();
    }
    public class HtmlEditorEditorStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public short ButtonEditCellSpacing { get; set; }
    }
    public class HtmlEditorFileManagerImages : global::DevExpress.Web.ASPxFileManager.FileManagerImages {
    }
    public class HtmlEditorFileManagerStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public global::DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanel { get; } = new global::DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public global::DevExpress.Web.ASPxFileManager.FileManagerToolbarStyle Toolbar { get; } = new global::DevExpress.Web.ASPxFileManager.FileManagerToolbarStyle();
        public global::DevExpress.Web.ASPxFileManager.FileManagerPanelStyle UploadPanel { get; } = new global::DevExpress.Web.ASPxFileManager.FileManagerPanelStyle();
    }
    public class HtmlEditorImages : global::DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class HtmlEditorStatusBarStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public System.Web.UI.WebControls.Unit TabSpacing { get; set; }
    }
    public class HtmlEditorStatusBarStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public HtmlEditorStatusBarStyle StatusBar { get; } = new HtmlEditorStatusBarStyle();
    }
    public class HtmlEditorStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public HtmlEditorCommonViewAreaStyle ViewArea { get; } = new HtmlEditorCommonViewAreaStyle();
    }
    public class ToolbarsStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public ToolbarStyle Toolbar { get; } = new ToolbarStyle();
    }
    public class ToolbarStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
        public System.Web.UI.WebControls.Unit ItemSpacing { get; set; }
    }
}
