// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Drawing;
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxScheduler {
    public class ASPxDateNavigator : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public DateNavigatorProperties Properties { get; } = new DateNavigatorProperties();
        public string SpriteCssFilePath { get; set; }
    }
    /// <summary>
    /// This stub has no appointment storage, resources or active view, unlike DevExpress's
    /// scheduler, which renders appointments in the chosen view.
    /// </summary>
    public class ASPxScheduler : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public ASPxSchedulerImages Images { get; } = new ASPxSchedulerImages();
        public DevExpress.Web.ASPxClasses.SettingsLoadingPanel OptionsLoadingPanel { get; } = new DevExpress.Web.ASPxClasses.SettingsLoadingPanel();
        public DevExpress.XtraScheduler.SchedulerColorSchemaCollection ResourceColorSchemas { get; } = new DevExpress.XtraScheduler.SchedulerColorSchemaCollection();
        public ASPxSchedulerStyles Styles { get; } = new ASPxSchedulerStyles();
        public SchedulerViewRepository Views { get; } = new SchedulerViewRepository();
    }
    public class ASPxSchedulerImages : DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class ASPxSchedulerPopupForm : DevExpress.Web.ASPxClasses.ASPxWebControl {
    }
    public class ASPxSchedulerPopupMenu : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public bool ShowSubMenuShadow { get; set; }
        public string SpriteCssFilePath { get; set; }
    }
    public class ASPxSchedulerStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public SchedulerEditorStyles FormEditors { get; } = new SchedulerEditorStyles();
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanel { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public SchedulerMenuStyles Menu { get; } = new SchedulerMenuStyles();
        public PopupFormStyles PopupForm { get; } = new PopupFormStyles();
        public ResourceNavigatorStyles ResourceNavigator { get; } = new ResourceNavigatorStyles();
        public Color SelectionColor { get; set; }
        public ViewNavigatorStyles ViewNavigator { get; } = new ViewNavigatorStyles();
        public ViewSelectorStyles ViewSelector { get; } = new ViewSelectorStyles();
    }
    public class CellBodyStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class DateNavigatorProperties : DevExpress.Web.ASPxEditors.CalendarProperties {
    }
    public class DayView {
        public DayViewStyles DayViewStyles { get; } = new DayViewStyles();
    }
    public class DayViewStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public CellBodyStyle TimeCellBody { get; } = new CellBodyStyle();
    }
    public class MonthView {
        public MonthViewStyles MonthViewStyles { get; } = new MonthViewStyles();
    }
    public class MonthViewStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public CellBodyStyle DateCellBody { get; } = new CellBodyStyle();
    }
    public class PopupFormStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle Content { get; } = new DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle();
    }
    public class ResourceNavigatorStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public Unit ButtonSpacing { get; set; }
    }
    public class SchedulerEditorStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public short ButtonEditCellSpacing { get; set; }
        public DevExpress.Web.ASPxEditors.CalendarFastNavStyle CalendarFastNav { get; } = new DevExpress.Web.ASPxEditors.CalendarFastNavStyle();
        public DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle CalendarFastNavFooter { get; } = new DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle();
        public DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle CalendarFooter { get; } = new DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle();
        public DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle CalendarHeader { get; } = new DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle();
        public DevExpress.Web.ASPxClasses.AppearanceStyleBase RadioButtonList { get; } = new DevExpress.Web.ASPxClasses.AppearanceStyleBase();
    }
    public class SchedulerMenuStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public DevExpress.Web.ASPxMenu.MenuItemStyle Item { get; } = new DevExpress.Web.ASPxMenu.MenuItemStyle();
        public DevExpress.Web.ASPxMenu.MenuStyle Style { get; } = new DevExpress.Web.ASPxMenu.MenuStyle();
        public DevExpress.Web.ASPxMenu.MenuStyle SubMenu { get; } = new DevExpress.Web.ASPxMenu.MenuStyle();
        public DevExpress.Web.ASPxMenu.MenuItemStyle SubMenuItem { get; } = new DevExpress.Web.ASPxMenu.MenuItemStyle();
    }
    /// <summary>
    /// Each view here holds only its styles, while DevExpress's views also carry their own
    /// settings.
    /// </summary>
    public class SchedulerViewRepository {
        public DayView DayView { get; } = new DayView();
        public MonthView MonthView { get; } = new MonthView();
        public TimelineView TimelineView { get; } = new TimelineView();
        public WeekView WeekView { get; } = new WeekView();
        public WorkWeekView WorkWeekView { get; } = new WorkWeekView();
    }
    public class TimelineView {
        public TimelineViewStyles TimelineViewStyles { get; } = new TimelineViewStyles();
    }
    public class TimelineViewStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public CellBodyStyle TimelineCellBody { get; } = new CellBodyStyle();
    }
    public class ViewNavigatorStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public Unit ButtonSpacing { get; set; }
    }
    public class ViewSelectorStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public Unit ButtonSpacing { get; set; }
    }
    public class WeekView {
        public WeekViewStyles WeekViewStyles { get; } = new WeekViewStyles();
    }
    public class WeekViewStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public CellBodyStyle DateCellBody { get; } = new CellBodyStyle();
    }
    public class WorkWeekView {
        public WorkWeekViewStyles WorkWeekViewStyles { get; } = new WorkWeekViewStyles();
    }
    public class WorkWeekViewStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public CellBodyStyle TimeCellBody { get; } = new CellBodyStyle();
    }
}
