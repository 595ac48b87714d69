// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxScheduler.Controls {
    public class MonthEdit : global::DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase {
        public global::DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
    }
    public class RecurrenceTypeEdit : global::DevExpress.Web.ASPxEditors.ASPxEdit {
        public System.Web.UI.WebControls.Unit TextSpacing { get; set; }
    }
    public class WeekDaysEdit : global::DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase {
        public global::DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
    }
    public class WeekOfMonthEdit : global::DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase {
        public global::DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
    }
}
