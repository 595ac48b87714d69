using System;

namespace CalleRio
{
    public partial class UsePayPal : System.Web.UI.Page
    {
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabel1;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton btnCloseWindow;
        protected global::System.Web.UI.HtmlControls.HtmlForm form1;

        protected void btnCloseWindow_Click(object sender, EventArgs e)
        {
        }
    }
}
