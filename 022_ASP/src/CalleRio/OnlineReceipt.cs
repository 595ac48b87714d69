namespace CalleRio
{
    // The booking and payment receipt the report viewers show (ReportName "CalleRio.OnlineReceipt").
    public class OnlineReceipt : DevExpress.XtraReports.UI.XtraReport
    {
    }
}
