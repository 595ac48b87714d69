/*
 * Resets a lost login by member number. It finds the user name stored against the trimmed number
 * in Members, loads that membership user, and mails the user name and password to the address on
 * the account. When either lookup fails, only an explanatory message is set and nothing is sent.
 */
using System;
using System.Net.Mail;
using System.Web.Security;

namespace CalleRio
{
    public partial class LostPassword : System.Web.UI.Page
    {
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabel1;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbMembNumber;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton btnSubmit;
        protected global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl PopupControlContentControl1;
        protected global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl ASPxPopupControl1;
        protected global::DevExpress.Web.ASPxPanel.PanelContent PanelContent1;
        protected global::DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel cbPanel;
        protected global::DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel ASPxRoundPanel1;
        protected global::System.Web.UI.HtmlControls.HtmlForm form1;

        // Mails the member's user name and password; the button then reads "Continue", which the page's script
        // takes to the sign-in page.
        protected void cbPanel_Callback(object sender, DevExpress.Web.ASPxClasses.CallbackEventArgsBase e)
        {
            string userName;
            // "as string" turns both a missing row and a DBNull into null, and the next line
            // treats null the same way as an empty name.
            using (var connection = SiteDatabase.Open())
                userName = SiteDatabase.Command(connection, "SELECT UserName FROM Members WHERE MembNumber = @MembNumber",
                    "@MembNumber", tbMembNumber.Text.Trim()).ExecuteScalar() as string;
            // An empty or null name skips the membership lookup and falls through to the not-found
            // message.
            MembershipUser user = string.IsNullOrEmpty(userName) ? null : Membership.GetUser(userName);
            if (user == null)
            {
                // The message echoes the number exactly as typed, without trimming.
                ASPxLabel1.Text = "There is no member with the number " + tbMembNumber.Text + ". Please check it and try again.";
                return;
            }
            var message = new MailMessage();
            message.To.Add(user.Email);
            message.Subject = "Your login details";
            // GetPassword only works when the membership provider allows password retrieval.
            // Otherwise it throws and no mail is sent.
            message.Body = "Username: " + user.UserName + "\r\nPassword: " + user.GetPassword();
            SiteMail.Client().Send(message);
            ASPxLabel1.Text = "Your username and password have been emailed to you.";
            btnSubmit.Text = "Continue";
        }
    }
}
