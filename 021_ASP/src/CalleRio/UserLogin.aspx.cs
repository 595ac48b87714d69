using System;
using System.Configuration;

namespace CalleRio
{
    // The sign-in page (UserLogin.aspx): ASP.NET's Login control over the membership provider.
    public partial class UserLogin : System.Web.UI.Page
    {
        protected global::System.Web.UI.WebControls.Login Login1;

        // The session keeps the member's number and whether the club runs events (ClubEvents "E"), which the other pages read.
        protected void Login1_LoggedIn(object sender, EventArgs e)
        {
            Session["ClubEvents"] = ConfigurationManager.AppSettings["ClubEvents"];
            using (var connection = SiteDatabase.Open())
                Session["TortaTra"] = Convert.ToString(SiteDatabase.Command(connection, "SELECT MembNumber FROM Members WHERE UserName = @UserName",
                    "@UserName", Login1.UserName).ExecuteScalar());
        }
    }
}
