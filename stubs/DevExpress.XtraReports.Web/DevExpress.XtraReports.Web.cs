// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.XtraReports.Web {
    public class ASPxDocumentViewer : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public string SpriteCssFilePath { get; set; }
        public DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles StylesSplitter { get; } = new DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles();
        public DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerReportToolbarStyles StylesToolbar { get; } = new DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerReportToolbarStyles();
    }
    public class ListElement {
        public string Text { get; set; }
        public string Value { get; set; }
    }
    public class ListElementCollection : DevExpress.Web.ASPxClasses.Collection<DevExpress.XtraReports.Web.ListElement> {
    }
    public class ReportDocumentMap : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public DevExpress.Web.ASPxTreeView.TreeViewImages Images { get; } = new DevExpress.Web.ASPxTreeView.TreeViewImages();
        public ReportDocumentMapStyles Styles { get; } = new ReportDocumentMapStyles();
    }
    public class ReportDocumentMapStyles : DevExpress.Web.ASPxClasses.StylesBase {
    }
    public class ReportParametersPanel : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public string SpriteCssFilePath { get; set; }
    }
    public class ReportToolbar : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public ReportToolbarImages Images { get; } = new ReportToolbarImages();
        public ReportToolbarItemCollection Items { get; } = new ReportToolbarItemCollection();
        public ReportViewer ReportViewer { get; set; }
        public bool ShowDefaultButtons { get; set; }
        public ReportToolbarStyles Styles { get; } = new ReportToolbarStyles();
    }
    public class ReportToolbarButton : ReportToolbarItem {
        public bool Enabled { get; set; }
        public string ToolTip { get; set; }
    }
    public class ReportToolbarComboBox : ReportToolbarItem {
        public ListElementCollection Elements { get; } = new ListElementCollection();
        public Unit Width { get; set; }
    }
    public class ReportToolbarComboBoxStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public short CellSpacing { get; set; }
    }
    public class ReportToolbarImages : DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class ReportToolbarItem {
        public ReportToolbarItemKind ItemKind { get; set; }
    }
    public class ReportToolbarItemCollection : DevExpress.Web.ASPxClasses.Collection<DevExpress.XtraReports.Web.ReportToolbarItem> {
    }
    public enum ReportToolbarItemKind { FirstPage, LastPage, NextPage, PageCount, PageNumber, PreviousPage, PrintPage, PrintReport, SaveFormat, SaveToDisk, SaveToWindow, Search }
    public class ReportToolbarLabel : ReportToolbarItem {
        public string Text { get; set; }
    }
    public class ReportToolbarLabelStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public DevExpress.Web.ASPxClasses.Margins Margins { get; } = new DevExpress.Web.ASPxClasses.Margins();
    }
    public class ReportToolbarSeparator : ReportToolbarItem {
    }
    public class ReportToolbarStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public ReportToolbarComboBoxStyle ComboBoxStyle { get; } = new ReportToolbarComboBoxStyle();
        public ReportToolbarLabelStyle LabelStyle { get; } = new ReportToolbarLabelStyle();
    }
    public class ReportToolbarTextBox : ReportToolbarItem {
        public bool IsReadOnly { get; set; }
    }
    public class ReportViewer : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public string LoadingPanelText { get; set; }
        public string ReportName { get; set; }
        public string SpriteCssFilePath { get; set; }
        public DevExpress.XtraReports.UI.XtraReport Report { get; set; }
        // The report's fields, one row each: caption and value.
        protected override void RenderContents(System.Web.UI.HtmlTextWriter writer) {
            // The library's viewer renders the report's document pages, whereas this stub writes
            // only the parameter table, and nothing at all while Report is null.
            if (Report == null) return;
            writer.Write("<table class=\"dxrvReport\">");
            foreach (DevExpress.XtraReports.Parameters.Parameter field in Report.Parameters)
                writer.Write("<tr><th>{0}</th><td>{1}</td></tr>", System.Web.HttpUtility.HtmlEncode(field.Description ?? field.Name), System.Web.HttpUtility.HtmlEncode(System.Convert.ToString(field.Value)));
            writer.Write("</table>");
        }
    }
}
