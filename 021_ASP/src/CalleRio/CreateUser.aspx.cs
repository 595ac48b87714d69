using System;

namespace CalleRio
{
    public partial class CreateUser : System.Web.UI.Page
    {
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelLastName;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTextBoxLastName;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelFirstName;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTextBoxFirstName;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelUserName;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTextBoxUserName;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelContactNumber;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTextBoxContactNumber;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelEmailAddress;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTextBoxEmailAddress;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelPassword1;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTextBoxPassword1;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelPassword2;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTextBoxPassword2;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel testLabel;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton btnCreateAccount;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton btnHelp;
        protected global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl PopupControlContentControl1;
        protected global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl ASPxPopupControl1;
        protected global::DevExpress.Web.ASPxPanel.PanelContent PanelContent1;
        protected global::DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel cbPanel;
        protected global::DevExpress.Web.ASPxPanel.PanelContent panelNewUserDetails;
        protected global::DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel NewUserRoundPanel;
        protected global::System.Web.UI.HtmlControls.HtmlForm form1;

        protected void cbPanel_Callback(object sender, DevExpress.Web.ASPxClasses.CallbackEventArgsBase e)
        {
        }

        // The compiled page reads its string resource but writes nothing from it; TemplateControl's reader fails on Mono.
        protected new object ReadStringResource()
        {
            return new byte[0];
        }

        protected new void SetStringResourcePointer(object stringResourcePointer, int maxResourceOffset)
        {
        }
    }
}
