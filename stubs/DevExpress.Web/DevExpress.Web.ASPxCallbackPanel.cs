// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
namespace DevExpress.Web.ASPxCallbackPanel {
    public class ASPxCallbackPanel : DevExpress.Web.ASPxPanel.ASPxPanelContainerBase, System.Web.UI.IPostBackEventHandler {
        // A client PerformCallback posts the form back with the panel as the event target and its argument.
        public void RaisePostBackEvent(string eventArgument) {
            Callback?.Invoke(this, new DevExpress.Web.ASPxClasses.CallbackEventArgsBase { Parameter = eventArgument });
        }
        public event DevExpress.Web.ASPxClasses.CallbackEventHandlerBase Callback;
        public string ClientInstanceName { get; set; }
        public DevExpress.Web.ASPxClasses.CallbackClientSideEvents ClientSideEvents { get; } = new DevExpress.Web.ASPxClasses.CallbackClientSideEvents();
        public bool HideContentOnCallback { get; set; }
        public string ImageFolder { get; set; }
        public System.Collections.Generic.Dictionary<string, object> JSProperties { get; } = new System.Collections.Generic.Dictionary<string, object>();
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public string LoadingPanelText { get; set; }
        public bool ShowLoadingPanelImage { get; set; }
        public string SpriteCssFilePath { get; set; }
    }
}
