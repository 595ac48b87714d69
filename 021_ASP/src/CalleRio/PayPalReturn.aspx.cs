using System;

namespace CalleRio
{
    public partial class PayPalReturn : System.Web.UI.Page
    {
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabel1;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton ASPxButtonCloseWindow;
        protected global::DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel ASPxRoundPanel1;
        protected global::System.Web.UI.HtmlControls.HtmlForm form1;

        protected void ASPxButtonCloseWindow_Click(object sender, EventArgs e)
        {
        }
    }
}
