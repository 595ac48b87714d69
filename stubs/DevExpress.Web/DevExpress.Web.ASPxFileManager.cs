// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxFileManager {
    /// <summary>
    /// Imitates the file manager control as a tree of settings, image and style objects, each
    /// created once and exposed read-only; the class adds no file listing, upload or rendering code
    /// of its own.
    /// </summary>
    public class ASPxFileManager : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public FileManagerImages Images { get; } = new FileManagerImages();
        public FileManagerDetailsViewImages ImagesDetailsView { get; } = new FileManagerDetailsViewImages();
        public FileManagerSettingsFileList SettingsFileList { get; } = new FileManagerSettingsFileList();
        public FileManagerSettingsFolders SettingsFolders { get; } = new FileManagerSettingsFolders();
        public FileManagerSettingsUpload SettingsUpload { get; } = new FileManagerSettingsUpload();
        public FileManagerStyles Styles { get; } = new FileManagerStyles();
        public FileManagerDetailsViewStyles StylesDetailsView { get; } = new FileManagerDetailsViewStyles();
    }
    public class FileManagerDetailsViewImages : DevExpress.Web.ASPxGridView.GridViewImages {
    }
    public class FileManagerDetailsViewStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public FileManagerGridViewCommandColumnStyle CommandColumn { get; } = new FileManagerGridViewCommandColumnStyle();
    }
    public class FileManagerFileListDetailsViewSettings {
        public Unit ThumbnailSize { get; set; }
    }
    public class FileManagerGridViewCommandColumnStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class FileManagerImages : DevExpress.Web.ASPxClasses.ImagesBase {
        public DevExpress.Web.ASPxClasses.ImageProperties FolderContainerNodeLoadingPanel { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
    }
    public class FileManagerPanelStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class FileManagerSettingsFileList {
        public FileManagerFileListDetailsViewSettings DetailsViewSettings { get; } = new FileManagerFileListDetailsViewSettings();
    }
    public class FileManagerSettingsFolders {
        public bool ShowTreeLines { get; set; }
    }
    public class FileManagerSettingsUpload {
        public string NullText { get; set; }
    }
    public class FileManagerStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanel { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public FileManagerToolbarStyle Toolbar { get; } = new FileManagerToolbarStyle();
        public FileManagerPanelStyle UploadPanel { get; } = new FileManagerPanelStyle();
    }
    public class FileManagerToolbarStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
}
