// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.XtraReports.Web.DocumentViewer {
    public class DocumentViewerReportToolbarStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public System.Web.UI.WebControls.Unit ToolbarComboBoxExtraWidth { get; set; }
    }
    public class DocumentViewerSplitterStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public System.Web.UI.WebControls.Unit RightPaneMinWidth { get; set; }
        public System.Web.UI.WebControls.Unit ToolbarPaneHeight { get; set; }
    }
}
