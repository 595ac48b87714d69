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
