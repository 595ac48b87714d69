// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).

namespace DevExpress.Web.ASPxCallbackPanel {
    public class ASPxCallbackPanel : global::DevExpress.Web.ASPxPanel.ASPxPanelContainerBase {
        public event global::DevExpress.Web.ASPxClasses.CallbackEventHandlerBase Callback;
        public string ClientInstanceName { get; set; }
        public global::DevExpress.Web.ASPxClasses.CallbackClientSideEvents ClientSideEvents { get; } = new global::DevExpress.Web.ASPxClasses.CallbackClientSideEvents();
        public bool HideContentOnCallback { get; set; }
        public string ImageFolder { get; set; }
        public System.Collections.Generic.Dictionary<string, object> JSProperties { get; } = new System.Collections.Generic.Dictionary<string, object>();
        public global::DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new global::DevExpress.Web.ASPxClasses.ImageProperties();
        public global::DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public global::DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new global::DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public string LoadingPanelText { get; set; }
        public bool ShowLoadingPanelImage { get; set; }
        public string SpriteCssFilePath { get; set; }
    }
}
