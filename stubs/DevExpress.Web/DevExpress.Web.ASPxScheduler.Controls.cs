// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxScheduler.Controls {
    public class MonthEdit : DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase {
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
    }
    public class RecurrenceTypeEdit : DevExpress.Web.ASPxEditors.ASPxEdit {
        public Unit TextSpacing { get; set; }
    }
    public class WeekDaysEdit : DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase {
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
    }
    public class WeekOfMonthEdit : DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase {
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
    }
}
