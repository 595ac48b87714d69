// Stand-in written from the project's callers: the site's report CalleRio.OnlineReceipt derives
// from XtraReport, and the report viewer (ReportName "CalleRio.OnlineReceipt") creates it.
// A report here is its list of fields (parameters: a caption and a value); the web viewer shows them as HTML.
namespace DevExpress.XtraReports.UI
{
    public class XtraReport : System.ComponentModel.Component
    {
        public DevExpress.XtraReports.Parameters.ParameterCollection Parameters { get; } = new DevExpress.XtraReports.Parameters.ParameterCollection();
    }
}
namespace DevExpress.XtraReports.Parameters
{
    public class Parameter
    {
        public string Name { get; set; }
        public string Description { get; set; }
        public object Value { get; set; }
    }

    public class ParameterCollection : System.Collections.ObjectModel.KeyedCollection<string, Parameter>
    {
        protected override string GetKeyForItem(Parameter item) { return item.Name; }
    }
}
