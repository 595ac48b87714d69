// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
namespace DevExpress.Web.ASPxDocking {
    public class ASPxDockPanel : DevExpress.Web.ASPxPopupControl.ASPxPopupControlBase {
        public bool EnableHotTrack { get; set; }
        public DevExpress.Web.ASPxPopupControl.PopupControlImages Images { get; } = new DevExpress.Web.ASPxPopupControl.PopupControlImages();
        public DevExpress.Web.ASPxPopupControl.PopupControlStyles Styles { get; } = new DevExpress.Web.ASPxPopupControl.PopupControlStyles();
    }
}
