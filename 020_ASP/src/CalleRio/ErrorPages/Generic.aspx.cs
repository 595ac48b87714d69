/*
 * Fallback error page: every load sets the response status to 500, so clients see a server
 * failure.
 */
using System;

namespace CalleRio.ErrorPages
{
    public partial class Generic : System.Web.UI.Page
    {
        protected global::System.Web.UI.HtmlControls.HtmlForm form1;

        protected void Page_Load(object sender, EventArgs e)
        {
            Response.StatusCode = 500;
        }
    }
}
