using System;

namespace CalleRio
{
    public partial class AccountDetails : System.Web.UI.Page
    {
        protected void ASPxCallbackPanel1_Callback(object sender, DevExpress.Web.ASPxClasses.CallbackEventArgsBase e)
        {
        }

        protected void ReportViewer1_Unload(object sender, EventArgs e)
        {
        }
    }
}
