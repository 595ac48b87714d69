// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
namespace DevExpress.Web.ASPxTreeView {
    /// <summary>
    /// No Nodes collection is declared here, unlike the library's tree view.
    /// </summary>
    public class ASPxTreeView : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public TreeViewImages Images { get; } = new TreeViewImages();
        public bool ShowTreeLines { get; set; }
        public TreeViewStyles Styles { get; } = new TreeViewStyles();
    }
    public class TreeViewImages : DevExpress.Web.ASPxClasses.ImagesBase {
        public DevExpress.Web.ASPxClasses.ImageProperties NodeLoadingPanel { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
    }
    public class TreeViewStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanel { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
    }
}
