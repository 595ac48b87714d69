using System;

namespace CalleRio
{
    public partial class MyPassword : System.Web.UI.Page
    {
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelOldPassword;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTextBoxCurrentPassword;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelNewPassword;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTextBoxNewPassword;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelNewPasswordAgain;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTextBoxNewPasswordAgain;
        protected global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl ASPxPopupControl1;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton ASPxButton1;
        protected global::DevExpress.Web.ASPxPanel.PanelContent PanelContent1;
        protected global::DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel ASPxCallbackPanel1;

        protected void ASPxCallbackPanel1_Callback(object sender, DevExpress.Web.ASPxClasses.CallbackEventArgsBase e)
        {
        }
    }
}
