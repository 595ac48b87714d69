using System;

namespace CalleRio
{
    public partial class PayPalReturn : System.Web.UI.Page
    {
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabel1;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton ASPxButtonCloseWindow;
        protected global::DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel ASPxRoundPanel1;
        protected global::System.Web.UI.HtmlControls.HtmlForm form1;

        // PayPal sends the member back here: the order in the session, paid or not.
        protected void Page_Load(object sender, EventArgs e)
        {
            basket order = basket.Current;
            ASPxLabel1.Text = order != null && order.IsPaid()
                ? "Thank you, your payment has been received."
                : "Your payment has not been completed.";
        }

        protected void ASPxButtonCloseWindow_Click(object sender, EventArgs e)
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
