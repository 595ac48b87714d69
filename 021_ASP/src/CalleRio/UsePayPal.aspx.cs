using System;
using System.Web;

namespace CalleRio
{
    public partial class UsePayPal : System.Web.UI.Page
    {
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabel1;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton btnCloseWindow;
        protected global::System.Web.UI.HtmlControls.HtmlForm form1;

        // Sends the member to PayPal's checkout page for the order in the session (basket.ProcessPayPal made it).
        protected void Page_Load(object sender, EventArgs e)
        {
            basket order = basket.Current;
            if (order != null && order.CheckoutUrl != null) Response.Redirect(order.CheckoutUrl);
        }

        protected void btnCloseWindow_Click(object sender, EventArgs e)
        {
            ClientScript.RegisterStartupScript(GetType(), "close", "CloseWindow();", true);
        }

        // The page's script calls it when the window closes.
        [System.Web.Services.WebMethod(EnableSession = true)]
        public static void AbandonSession()
        {
            HttpContext.Current.Session.Abandon();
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
