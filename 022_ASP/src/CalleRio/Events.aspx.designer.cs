namespace CalleRio
{
    public partial class Events
    {
        protected global::DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel ASPxCallbackPanel1;

        protected global::DevExpress.Web.ASPxPanel.PanelContent PanelContentMain;

        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLblEventsHeader;

        protected global::DevExpress.Web.ASPxGridView.ASPxGridView EventsGridview;

        protected global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl popupSubscribe;

        protected global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl PopupControlContentControl3;

        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelUnsubscribeWindow;

        protected global::DevExpress.Web.ASPxEditors.ASPxButton btnCloseUnSubscribedWindow;

        protected global::DevExpress.Web.ASPxEditors.ASPxButton btnUnSubscribe;

        protected global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl PopupControlContentControl1;

        protected global::DevExpress.Web.ASPxPanel.ASPxPanel ASPxPanel1;

        protected global::DevExpress.Web.ASPxPanel.PanelContent PanelContent1;

        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelSubscribeWindow;

        protected global::DevExpress.Web.ASPxEditors.ASPxButton ASPxButtonCloseSubscribeWindow;

        protected global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl PopupControlContentControl2;

        protected global::DevExpress.Web.ASPxPanel.ASPxPanel PopupSubscribePanel;

        protected global::DevExpress.Web.ASPxPanel.PanelContent PanelContent2;

        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelConfirmSubscribe;

        protected global::DevExpress.Web.ASPxEditors.ASPxButton ASPxButton1;

        protected global::DevExpress.Web.ASPxEditors.ASPxButton ASPxButton2;

        protected global::DevExpress.Xpo.XpoDataSource XpoDataSourceAttendees;

        protected global::DevExpress.Xpo.XpoDataSource XpoDataSourceEvents;
    }
}
