/*
 * Checks pages of the shared running site with single requests and pattern matches on the HTML.
 * The tests cover the master page, theme choice made by form post and by cookie, a callback, and
 * not-found handling.
 */
using System.Net;
using Xunit;

namespace Site.Tests
{
    public class SiteTests : IClassFixture<RunningSite>
    {
        readonly RunningSite site;

        public SiteTests(RunningSite site) { this.site = site; }

        [Fact]
        public void APageRendersWithTheMasterPage()
        {
            // The discarded third value is the Set-Cookie header.
            var (status, text, _) = site.Request("PrivacyPolicy.aspx");

            Assert.Equal(HttpStatusCode.OK, status);
            Assert.Contains("lblPrivacyPolicy", text);
            Assert.Contains("Select a theme:", text);
            Assert.Contains("Logged in as:", text);
            // The facility link shows that the master page's menu was rendered around the page.
            Assert.Contains("href=\"Default.aspx?facility=Tennis\" data-group=\"Facilities\"", text);
        }

        /// <summary>
        /// One run per theme name. Each theme must style the page's controls, link its stylesheet
        /// and be written into the cookie.
        /// </summary>
        [Theory]
        [InlineData("Aqua")]
        [InlineData("BlackGlass")]
        [InlineData("DevEx")]
        [InlineData("Glass")]
        [InlineData("iOS")]
        [InlineData("Metropolis")]
        [InlineData("MetropolisBlue")]
        [InlineData("Moderno")]
        [InlineData("Office2003Blue")]
        [InlineData("Office2003Olive")]
        [InlineData("Office2003Silver")]
        [InlineData("Office2010Black")]
        [InlineData("Office2010Blue")]
        [InlineData("Office2010Silver")]
        [InlineData("PlasticBlue")]
        [InlineData("RedWine")]
        [InlineData("SoftOrange")]
        [InlineData("Youthful")]
        public void ChoosingAThemeStylesThePageAndIsKept(string theme)
        {
            // Posts the theme combo's value with an empty __EVENTTARGET and no view state.
            var (_, text, cookie) = site.Request("PrivacyPolicy.aspx", form: "__EVENTTARGET=&ctl00%24cbSkins=" + theme);

            // Controls carry a class ending in "_" and the theme name, for example class="x_Aqua".
            Assert.Matches("class=\"[^\"]*_" + theme + "\"", text);
            Assert.Matches("href=\"App_Themes/" + theme + "/[^\"]*\\.css\"", text);
            // The cookie keeps the theme as Theme=name followed by '|', the separator that also
            // appears in the cookie of the next test.
            Assert.Contains("TortaTra=Theme=" + theme + "|", cookie);
        }

        [Fact]
        public void TheCookieTheScriptWritesStylesEveryPage()
        {
            // The cookie goes as a raw header and includes an unknown key. The page sits in a
            // subfolder, so its stylesheet link starts with "../".
            var (_, text, _) = site.Request("ErrorPages/EP404PageNotFound.aspx", "TortaTra=Theme=RedWine|Culture=en-US|SomethingElse=somethingelse");

            Assert.Contains("href=\"../App_Themes/RedWine/Web/styles.css\"", text);
        }

        [Fact]
        public void AnUnknownThemeLeavesThePageUnstyled()
        {
            // An unknown theme still answers 200, and the label keeps the bare dxLabel class with
            // no theme suffix.
            var (status, text, _) = site.Request("PrivacyPolicy.aspx", "TortaTra=Theme=NoSuchTheme|Culture=en-US");

            Assert.Equal(HttpStatusCode.OK, status);
            Assert.Contains("class=\"dxLabel\"", text);
        }

        [Fact]
        public void ACallbackReachesItsHandler()
        {
            // The argument decodes to "facilityChanged|Squash|Squash Courts". The label must end
            // up showing its third part.
            var (_, text, _) = site.Request("Default.aspx",
                form: "__EVENTTARGET=ctl00%24mainContent%24ASPxCallbackPanel1&__EVENTARGUMENT=facilityChanged%7CSquash%7CSquash+Courts");

            Assert.Matches("id=\"ctl00_mainContent_ASPxLabelFacilities\"[^>]*>Squash Courts<", text);
        }

        [Fact]
        public void AnAddressTheCodeNamesForTheStartPageAnswersIt()
        {
            // Availability.aspx must answer 200 with the grid ctl00_mainContent_ASPxGridView1 in
            // it.
            var (status, text, _) = site.Request("Availability.aspx");

            Assert.Equal(HttpStatusCode.OK, status);
            Assert.Contains("id=\"ctl00_mainContent_ASPxGridView1\"", text);
        }

        [Fact]
        public void AnUnknownPageAnswersWithThe404Page()
        {
            // Only the text of the 404 page is asserted, not the status.
            var (_, text, _) = site.Request("NoSuchPage.aspx");

            Assert.Contains("the page you have requested could not be found", text);
        }
    }
}
