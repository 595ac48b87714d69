namespace ASP
{
    // The site's application class: every page's ApplicationInstance is one.
    public class global_asax : System.Web.HttpApplication
    {
    }
}
