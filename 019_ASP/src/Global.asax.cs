namespace ASP
{
    // The site's application class: every page's ApplicationInstance is one.
    public class global_asax : System.Web.HttpApplication
    {
        // Every page takes the visitor's theme before it initializes.
        protected void Application_PreRequestHandlerExecute(object sender, System.EventArgs e)
        {
            var page = Context.Handler as System.Web.UI.Page;
            if (page != null) page.PreInit += (s, a) => global::CalleRio.MasterPage.ApplyTheme(page);
        }
    }
}
