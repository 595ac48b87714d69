// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxDocking {
    public class ASPxDockPanel : global::DevExpress.Web.ASPxPopupControl.ASPxPopupControlBase {
        public bool EnableHotTrack { get; set; }
        public global::DevExpress.Web.ASPxPopupControl.PopupControlImages Images { get; } = new global::DevExpress.Web.ASPxPopupControl.PopupControlImages();
        public global::DevExpress.Web.ASPxPopupControl.PopupControlStyles Styles { get; } = new global::DevExpress.Web.ASPxPopupControl.PopupControlStyles();
    }
}
