// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.XtraReports.Web.DocumentViewer {
    public class DocumentViewerReportToolbarStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public Unit ToolbarComboBoxExtraWidth { get; set; }
    }
    public class DocumentViewerSplitterStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public Unit RightPaneMinWidth { get; set; }
        public Unit ToolbarPaneHeight { get; set; }
    }
}
