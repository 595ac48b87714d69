/*
 * Shows the privacy policy by reading App_Data/PrivacyPolicy.htm on every load into the page's
 * label.
 */
using System;
using System.IO;

namespace CalleRio
{
    public partial class PrivacyPolicy : System.Web.UI.Page
    {
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblPrivacyPolicy;

        protected void Page_Load(object sender, EventArgs e)
        {
            lblPrivacyPolicy.Text = File.ReadAllText(Server.MapPath("~/App_Data/PrivacyPolicy.htm"));
        }
    }
}
