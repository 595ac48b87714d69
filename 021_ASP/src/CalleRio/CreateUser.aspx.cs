/*
 * Handles the new-member form's callback. It checks that the two password boxes agree, asks
 * ASP.NET membership to create the login, and then adds a Members row numbered one past the
 * highest existing MemberID. It puts that member number in the session under NewMembNumber. Each
 * failure writes a message to testLabel and returns before the database is touched. The last two
 * methods hide TemplateControl's resource methods so that the page builds without reading a real
 * string resource.
 */
using System;
using System.Web.Security;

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

        // Creates the account through the membership provider and the member's row; testLabel stays empty on success,
        // and the page's script then moves on to NewUserAppCompleted.aspx.
        protected void cbPanel_Callback(object sender, DevExpress.Web.ASPxClasses.CallbackEventArgsBase e)
        {
            // An empty label is the success signal, so a message left by an earlier callback must
            // be cleared first.
            testLabel.Text = "";
            // The comparison is ordinal and case-sensitive, and it runs before CreateUser, so a
            // mismatch never creates an account.
            if (ASPxTextBoxPassword1.Text != ASPxTextBoxPassword2.Text)
            {
                testLabel.Text = "The passwords don't match.";
                return;
            }
            MembershipCreateStatus status;
            // There is no password question or answer, and isApproved is true, so the new login
            // can sign in at once. Failures come back in status rather than as exceptions.
            Membership.CreateUser(ASPxTextBoxUserName.Text, ASPxTextBoxPassword1.Text, ASPxTextBoxEmailAddress.Text, null, null, true, out status);
            switch (status)
            {
                case MembershipCreateStatus.Success:
                    break;
                case MembershipCreateStatus.DuplicateUserName:
                    testLabel.Text = "That user name is taken; please choose another.";
                    return;
                case MembershipCreateStatus.InvalidPassword:
                    // The text is built from the provider's settings. A minimum of 7 characters
                    // with 1 non-alphanumeric gives "The password needs at least 7 characters, 1
                    // of them neither letters nor digits." When the non-alphanumeric minimum is 0,
                    // the text ends after "characters.".
                    testLabel.Text = "The password needs at least " + Membership.MinRequiredPasswordLength + " characters" + (Membership.MinRequiredNonAlphanumericCharacters > 0
                        ? ", " + Membership.MinRequiredNonAlphanumericCharacters + " of them neither letters nor digits." : ".");
                    return;
                default:
                    // Any other status, such as an invalid e-mail, is shown by its enum name
                    // inside the brackets.
                    testLabel.Text = "The account could not be created (" + status + ").";
                    return;
            }
            // Only the Success case reaches this point, so the membership login already exists
            // when the Members row is written.
            using (var connection = SiteDatabase.Open())
            {
                // A single INSERT…SELECT takes the new MemberID from the table's current maximum
                // plus one, using 0 when the table is empty, so the first member gets 1.
                // MembNumber holds the same value as text: a maximum of 41 gives MemberID 42 and
                // MembNumber "42".
                SiteDatabase.Command(connection, "INSERT INTO Members (MemberID, MembNumber, FirstName, LastName, UserName, ContactNumber, EmailAddress) " +
                    "SELECT COALESCE(MAX(MemberID), 0) + 1, CAST(COALESCE(MAX(MemberID), 0) + 1 AS NVARCHAR(20)), @FirstName, @LastName, @UserName, @ContactNumber, @EmailAddress FROM Members",
                    "@FirstName", ASPxTextBoxFirstName.Text, "@LastName", ASPxTextBoxLastName.Text, "@UserName", ASPxTextBoxUserName.Text,
                    "@ContactNumber", ASPxTextBoxContactNumber.Text, "@EmailAddress", ASPxTextBoxEmailAddress.Text).ExecuteNonQuery();
                // The number is read back by user name. Convert.ToString turns a missing row
                // (null) or a DBNull into an empty string rather than throwing.
                Session["NewMembNumber"] = Convert.ToString(SiteDatabase.Command(connection, "SELECT MembNumber FROM Members WHERE UserName = @UserName",
                    "@UserName", ASPxTextBoxUserName.Text).ExecuteScalar());
            }
        }

        // The compiled page reads its string resource but writes nothing from it; TemplateControl's reader fails on Mono.
        protected new object ReadStringResource()
        {
            // None of the resource is written by this page, so an empty buffer is enough.
            return new byte[0];
        }

        /// <summary>
        /// Does nothing, because there is no resource here for a pointer to refer to.
        /// </summary>
        protected new void SetStringResourcePointer(object stringResourcePointer, int maxResourceOffset)
        {
        }
    }
}
