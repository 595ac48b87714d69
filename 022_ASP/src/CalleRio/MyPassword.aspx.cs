/*
 * Changes the signed-in member's password through ASP.NET Membership and reports the outcome in a
 * popup. The callback first checks that the two new entries match, then asks the membership user
 * to change the password, and puts one HTML-encoded message into the popup's first content.
 */
using System;
using System.Web;
using System.Web.Security;

namespace CalleRio
{
    public partial class MyPassword : System.Web.UI.Page
    {
        /// <summary>
        /// ASP.NET binds these protected fields to the page's controls with the same IDs.
        /// </summary>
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

        // Changes the signed-in member's password; the page's popup tells how it went.
        protected void ASPxCallbackPanel1_Callback(object sender, DevExpress.Web.ASPxClasses.CallbackEventArgsBase e)
        {
            string message;
            MembershipUser user = Membership.GetUser();
            // The mismatch check runs before ChangePassword, so mismatched entries never reach the
            // membership store.
            if (ASPxTextBoxNewPassword.Text != ASPxTextBoxNewPasswordAgain.Text)
                message = "The new passwords don't match.";
            else
            {
                try
                {
                    // A false result is reported as a wrong current password.
                    message = user.ChangePassword(ASPxTextBoxCurrentPassword.Text, ASPxTextBoxNewPassword.Text)
                        ? "Your password has been changed." : "Your current password is not correct.";
                }
                catch (ArgumentException ex)
                {
                    // The provider's message for a rejected new password is appended to the text
                    // shown.
                    message = "The new password is not valid: " + ex.Message;
                }
            }
            ASPxPopupControl1.HeaderText = "Update Password";
            // The message is HTML-encoded because it can carry the provider's exception text.
            ASPxPopupControl1.ContentCollection[0].Controls.Add(new System.Web.UI.LiteralControl(HttpUtility.HtmlEncode(message)));
            ASPxPopupControl1.ShowOnPageLoad = true;
        }
    }
}
