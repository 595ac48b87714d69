// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxScheduler {
    public class ASPxDateNavigator : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public DateNavigatorProperties Properties { get; } = new DateNavigatorProperties();
        public string SpriteCssFilePath { get; set; }
    }
    public class ASPxScheduler : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public ASPxSchedulerImages Images { get; } = new ASPxSchedulerImages();
        public global::DevExpress.Web.ASPxClasses.SettingsLoadingPanel OptionsLoadingPanel { get; } = new global::DevExpress.Web.ASPxClasses.SettingsLoadingPanel();
        public global::DevExpress.XtraScheduler.SchedulerColorSchemaCollection ResourceColorSchemas { get; } = new global::DevExpress.XtraScheduler.SchedulerColorSchemaCollection();
        public ASPxSchedulerStyles Styles { get; } = new ASPxSchedulerStyles();
        public SchedulerViewRepository Views { get; } = new SchedulerViewRepository();
    }
    public class ASPxSchedulerImages : global::DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class ASPxSchedulerPopupForm : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
    }
    public class ASPxSchedulerPopupMenu : global::DevExpress.Web.ASPxClasses.ASPxWebControl {
        public bool ShowSubMenuShadow { get; set; }
        public string SpriteCssFilePath { get; set; }
    }
    public class ASPxSchedulerStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public SchedulerEditorStyles FormEditors { get; } = new SchedulerEditorStyles();
        public global::DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanel { get; } = new global::DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public SchedulerMenuStyles Menu { get; } = new SchedulerMenuStyles();
        public PopupFormStyles PopupForm { get; } = new PopupFormStyles();
        public ResourceNavigatorStyles ResourceNavigator { get; } = new ResourceNavigatorStyles();
        public System.Drawing.Color SelectionColor { get; set; }
        public ViewNavigatorStyles ViewNavigator { get; } = new ViewNavigatorStyles();
        public ViewSelectorStyles ViewSelector { get; } = new ViewSelectorStyles();
    }
    public class CellBodyStyle : global::DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class DateNavigatorProperties : global::DevExpress.Web.ASPxEditors.CalendarProperties {
    }
    public class DayView {
        public DayViewStyles DayViewStyles { get; } = new DayViewStyles();
    }
    public class DayViewStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public CellBodyStyle TimeCellBody { get; } = new CellBodyStyle();
    }
    public class MonthView {
        public MonthViewStyles MonthViewStyles { get; } = new MonthViewStyles();
    }
    public class MonthViewStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public CellBodyStyle DateCellBody { get; } = new CellBodyStyle();
    }
    public class PopupFormStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public global::DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle Content { get; } = new global::DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle();
    }
    public class ResourceNavigatorStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public System.Web.UI.WebControls.Unit ButtonSpacing { get; set; }
    }
    public class SchedulerEditorStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public short ButtonEditCellSpacing { get; set; }
        public global::DevExpress.Web.ASPxEditors.CalendarFastNavStyle CalendarFastNav { get; } = new global::DevExpress.Web.ASPxEditors.CalendarFastNavStyle();
        public global::DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle CalendarFastNavFooter { get; } = new global::DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle();
        public global::DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle CalendarFooter { get; } = new global::DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle();
        public global::DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle CalendarHeader { get; } = new global::DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle();
        public global::DevExpress.Web.ASPxClasses.AppearanceStyleBase RadioButtonList { get; } = new global::DevExpress.Web.ASPxClasses.AppearanceStyleBase();
    }
    public class SchedulerMenuStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public global::DevExpress.Web.ASPxMenu.MenuItemStyle Item { get; } = new global::DevExpress.Web.ASPxMenu.MenuItemStyle();
        public global::DevExpress.Web.ASPxMenu.MenuStyle Style { get; } = new global::DevExpress.Web.ASPxMenu.MenuStyle();
        public global::DevExpress.Web.ASPxMenu.MenuStyle SubMenu { get; } = new global::DevExpress.Web.ASPxMenu.MenuStyle();
        public global::DevExpress.Web.ASPxMenu.MenuItemStyle SubMenuItem { get; } = new global::DevExpress.Web.ASPxMenu.MenuItemStyle();
    }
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
    public class TimelineViewStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public CellBodyStyle TimelineCellBody { get; } = new CellBodyStyle();
    }
    public class ViewNavigatorStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public System.Web.UI.WebControls.Unit ButtonSpacing { get; set; }
    }
    public class ViewSelectorStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public System.Web.UI.WebControls.Unit ButtonSpacing { get; set; }
    }
    public class WeekView {
        public WeekViewStyles WeekViewStyles { get; } = new WeekViewStyles();
    }
    public class WeekViewStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public CellBodyStyle DateCellBody { get; } = new CellBodyStyle();
    }
    public class WorkWeekView {
        public WorkWeekViewStyles WorkWeekViewStyles { get; } = new WorkWeekViewStyles();
    }
    public class WorkWeekViewStyles : global::DevExpress.Web.ASPxClasses.StylesBase {
        public CellBodyStyle TimeCellBody { get; } = new CellBodyStyle();
    }
}
