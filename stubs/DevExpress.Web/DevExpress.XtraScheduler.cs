// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.XtraScheduler {
    public class SchedulerColorSchema {
        public System.Drawing.Color Cell { get; set; }
        public System.Drawing.Color CellBorder { get; set; }
        public System.Drawing.Color CellBorderDark { get; set; }
        public System.Drawing.Color CellLight { get; set; }
        public System.Drawing.Color CellLightBorder { get; set; }
        public System.Drawing.Color CellLightBorderDark { get; set; }
    }
    public class SchedulerColorSchemaCollection : global::DevExpress.Web.ASPxClasses.Collection<DevExpress.XtraScheduler.SchedulerColorSchema> {
    }
}
