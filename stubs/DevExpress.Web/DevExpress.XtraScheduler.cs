// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Drawing;
namespace DevExpress.XtraScheduler {
    public class SchedulerColorSchema {
        public Color Cell { get; set; }
        public Color CellBorder { get; set; }
        public Color CellBorderDark { get; set; }
        public Color CellLight { get; set; }
        public Color CellLightBorder { get; set; }
        public Color CellLightBorderDark { get; set; }
    }
    public class SchedulerColorSchemaCollection : DevExpress.Web.ASPxClasses.Collection<DevExpress.XtraScheduler.SchedulerColorSchema> {
    }
}
