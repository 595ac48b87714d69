// Stand-in written from the project's callers: the site's report CalleRio.OnlineReceipt derives
// from XtraReport, and the report viewer (ReportName "CalleRio.OnlineReceipt") creates it.
namespace DevExpress.XtraReports.UI
{
    public class XtraReport : System.ComponentModel.Component
    {
    }
}
