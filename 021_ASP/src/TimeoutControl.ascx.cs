using System;

public partial class TimeoutControl : System.Web.UI.UserControl
{
    protected global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl PopupControlContentControl1;
    protected global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl TimeoutPopup;
    protected global::DevExpress.Web.ASPxGlobalEvents.ASPxGlobalEvents GlobalEvents;
    protected global::DevExpress.Web.ASPxCallback.ASPxCallback KeepAliveHelper;
}
