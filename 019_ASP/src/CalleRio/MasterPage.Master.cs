/*
 * Builds the frame shared by every page: club name, address, sign-in line and a facilities menu,
 * all from app settings, plus a theme picker kept in the TortaTra cookie. The application class
 * calls ApplyTheme in each page's PreInit. ApplyTheme reads the raw posted cbSkins value, because
 * the combo's change event fires only after Load, which is too late to set a theme. That event
 * handler then writes the cookie, so later requests find the choice there.
 */
using System;
using System.Configuration;
using System.Linq;
using System.Web;

namespace CalleRio
{
    public partial class MasterPage : System.Web.UI.MasterPage
    {
        protected global::System.Web.UI.WebControls.ContentPlaceHolder head;
        protected global::System.Web.UI.ScriptManager ScriptManager1;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelClubName;
        protected global::DevExpress.Web.ASPxNavBar.ASPxNavBar ASPxNavBarMain;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabel1;
        protected global::System.Web.UI.WebControls.LoginStatus LoginStatus1;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblSelectTheme;
        protected global::DevExpress.Web.ASPxEditors.ASPxComboBox cbSkins;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelClubAddress;
        protected global::System.Web.UI.WebControls.ContentPlaceHolder mainContent;
        protected global::TimeoutControl TimeoutControl1;
        protected global::System.Web.UI.HtmlControls.HtmlForm form1;

        // The site's themes (App_Themes), as the theme picker lists them.
        static readonly string[] Themes = { "Aqua", "BlackGlass", "DevEx", "Glass", "iOS", "Metropolis", "MetropolisBlue",
            "Moderno", "Office2003Blue", "Office2003Olive", "Office2003Silver", "Office2010Black", "Office2010Blue",
            "Office2010Silver", "PlasticBlue", "RedWine", "SoftOrange", "Youthful" };

        // Sets a page's theme before it initializes: the one picked in cbSkins on this postback, else the one the
        // TortaTra cookie keeps (Theme=<name>|Culture=...).
        public static void ApplyTheme(System.Web.UI.Page page)
        {
            var form = page.Request.Form;
            // Matches any form key ending in cbSkins, whatever prefix the master adds to the
            // posted name; null keys are skipped, the first match wins, and no match leaves picked
            // null.
            string picked = form.AllKeys.Where(k => k != null && k.EndsWith("cbSkins")).Select(k => form[k]).FirstOrDefault();
            // Only null falls back to the cookie; an empty posted value stays "" and sets no
            // theme.
            string theme = picked ?? CookieSetting(page.Request.Cookies["TortaTra"], "Theme");
            // The check is case-sensitive, so "glass" or an unlisted cookie value leaves
            // page.Theme as it was.
            if (Themes.Contains(theme)) page.Theme = theme;
        }

        static string CookieSetting(HttpCookie cookie, string name)
        {
            // With value "Theme=Glass|Culture=en-US" and name "Theme", the piece "Theme=Glass"
            // matches and "Glass" is returned; a null cookie or no matching piece gives null.
            return cookie?.Value.Split('|').Where(s => s.StartsWith(name + "=")).Select(s => s.Substring(name.Length + 1)).FirstOrDefault();
        }

        protected void Page_Init(object sender, EventArgs e)
        {
            foreach (string theme in Themes)
                cbSkins.Items.Add(new DevExpress.Web.ASPxEditors.ListEditItem { Text = theme, ValueString = theme });
            // Items are added in Themes order, which cbSkins_SelectedIndexChanged relies on;
            // IndexOf gives -1 when the cookie holds no listed theme.
            cbSkins.SelectedIndex = Array.IndexOf(Themes, CookieSetting(Request.Cookies["TortaTra"], "Theme"));
        }

        protected void Page_Load(object sender, EventArgs e)
        {
            ASPxLabelClubName.Text = ConfigurationManager.AppSettings["ClubName"];
            ASPxLabelClubAddress.Text = ConfigurationManager.AppSettings["ClubAddress"];
            if (Page.User.Identity.IsAuthenticated) ASPxLabel1.Text = "Logged in as: " + Page.User.Identity.Name;
            // Reuses the nav bar's first group, which must already exist; Clear drops its old
            // items before the list is rebuilt.
            var facilities = ASPxNavBarMain.Groups[0];
            facilities.Name = facilities.Text = "Facilities";
            facilities.Items.Clear();
            // Split keeps spaces and empty entries, so "Pool, Gym" gives "Pool" and " Gym", whose
            // link ends facility=+Gym.
            foreach (string facility in ConfigurationManager.AppSettings["Facilities"].Split(','))
                facilities.Items.Add(new DevExpress.Web.ASPxNavBar.NavBarItem { Name = facility, Text = facility,
                    NavigateUrl = "~/Default.aspx?facility=" + HttpUtility.UrlEncode(facility) });
        }

        protected void cbSkins_SelectedIndexChanged(object sender, EventArgs e)
        {
            // Index 3 maps to "Glass", giving "Theme=Glass|Culture=en-US"; the culture part is
            // fixed.
            var cookie = new HttpCookie("TortaTra", "Theme=" + Themes[cbSkins.SelectedIndex] + "|Culture=en-US");
            // Without Expires the cookie would last only for the browser session.
            cookie.Expires = DateTime.Now.AddDays(365);
            Response.Cookies.Add(cookie);
        }
    }
}
