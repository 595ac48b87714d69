/*
 * Shows the refund policy by reading App_Data/RefundPolicy.htm on every load into the page's
 * label.
 */
using System;
using System.IO;

namespace CalleRio
{
    public partial class RefundPolicy : System.Web.UI.Page
    {
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblRefundPolicy;

        protected void Page_Load(object sender, EventArgs e)
        {
            lblRefundPolicy.Text = File.ReadAllText(Server.MapPath("~/App_Data/RefundPolicy.htm"));
        }
    }
}
