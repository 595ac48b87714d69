namespace ASP
{
    // The site's application class: every page's ApplicationInstance is one.
    public class global_asax : System.Web.HttpApplication
    {
        // The persistent objects (MCData, MyReservations.UserBookings) live in the site's database.
        protected void Application_Start(object sender, System.EventArgs e)
        {
            var database = System.Configuration.ConfigurationManager.ConnectionStrings["VDBConnectionString2"];
            global::DevExpress.Xpo.XpoDefault.ConnectionString = "XpoProvider=" + database.ProviderName + ";" + database.ConnectionString;
        }

        // Every page takes the visitor's theme before it initializes.
        protected void Application_PreRequestHandlerExecute(object sender, System.EventArgs e)
        {
            var page = Context.Handler as System.Web.UI.Page;
            if (page != null) page.PreInit += (s, a) => global::CalleRio.MasterPage.ApplyTheme(page);
        }
    }
}
