/*
 * Drives the account pages of a site that the RunningSite fixture starts once and shares with
 * every test in this class. Each test makes its own user name, so accounts from other tests in the
 * same database do not clash. The helpers post the fields that each page's callback reads, then
 * pick results out of the returned HTML with regular expressions. NewMember reads the completion
 * page with the cookies from account creation, and the lost-details test reads the mail files the
 * site drops in its pickup folder.
 */
using System;
using System.IO;
using System.Linq;
using System.Net;
using System.Text.RegularExpressions;
using Xunit;

namespace Site.Tests
{
    // The account pages through the running site: create an account, sign in, change the password, lost details.
    public class SignInTests : IClassFixture<RunningSite>
    {
        const string Password = RunningSite.Password;
        readonly RunningSite site;

        public SignInTests(RunningSite site) { this.site = site; }

        /// <summary>
        /// "u" plus the first 12 hex digits of a new GUID gives a 13-character name, so each call
        /// yields a different name in practice.
        /// </summary>
        static string NewUserName() => "u" + Guid.NewGuid().ToString("N").Substring(0, 12);

        static string Form(params string[] pairs) => RunningSite.Form(pairs);

        /// <summary>
        /// Captures the text between the opening tag of the element with this id and the next
        /// '&lt;', trimmed. For example, &lt;span id="testLabel" class="x"&gt; taken &lt;/span&gt;
        /// gives "taken". A missing element gives "", because a failed match has empty groups.
        /// </summary>
        static string Element(string text, string id) => Regex.Match(text, "id=\"" + id + "\"[^>]*>([^<]*)<").Groups[1].Value.Trim();

        // CreateUser.aspx's callback; answers the text of testLabel and the cookies (session) of the visit.
        (string Label, CookieContainer Cookies) CreateAccount(string userName, string password = Password, string again = Password)
        {
            // A fresh container per account holds the session cookie of the creation visit, which
            // NewMember then reuses.
            var cookies = new CookieContainer();
            return (Element(site.CreateAccount(cookies, userName, password, again), "testLabel"), cookies);
        }

        // Creates an account and answers the membership number the completion page shows.
        string NewMember(string userName)
        {
            var (label, cookies) = CreateAccount(userName);
            // An empty testLabel means the callback reported no refusal. The completion page is
            // only read after this.
            Assert.Equal("", label);
            // Uses the same cookies as the creation visit and captures the word characters inside
            // the bold tag. If the page does not show a number, this gives "".
            return Regex.Match(site.Request("NewUserAppCompleted.aspx", cookies: cookies).Text, @"membership number is <b>(\w+)</b>").Groups[1].Value;
        }

        string SignIn(CookieContainer cookies, string userName, string password) => site.SignIn(cookies, userName, password);

        // MyPassword.aspx's callback; answers the page.
        string ChangePassword(CookieContainer cookies, string current, string password, string again)
        {
            // Posts as a callback of ASPxCallbackPanel1. The cookies must already hold a sign-in
            // made through SignIn.
            return site.Request("MyPassword.aspx", cookies: cookies, form: Form("__EVENTTARGET", "ctl00$mainContent$ASPxCallbackPanel1",
                "__EVENTARGUMENT", "0", "ctl00$mainContent$ASPxTextBoxCurrentPassword", current,
                "ctl00$mainContent$ASPxTextBoxNewPassword", password, "ctl00$mainContent$ASPxTextBoxNewPasswordAgain", again)).Text;
        }

        // LostPassword.aspx's callback; answers the page.
        string RequestDetails(string membershipNumber)
        {
            // Sends no cookies: the lost-details page is used without signing in.
            return site.Request("LostPassword.aspx", form: Form("__EVENTTARGET", "cbPanel", "__EVENTARGUMENT", "", "tbMembNumber", membershipNumber)).Text;
        }

        [Fact]
        public void ANewMemberCanSignIn()
        {
            string userName = NewUserName();
            // The membership number shown must consist of digits only.
            Assert.Matches(@"^\d+$", NewMember(userName));

            string page = SignIn(new CookieContainer(), userName, Password);

            Assert.Contains("Logged in as: " + userName, page);
        }

        [Fact]
        public void TheHelpWindowFramesTheNewUserHelpPage()
        {
            string page = site.Request("CreateUser.aspx").Text;

            // The popup's header text and the iframe's src must appear in this order in the
            // markup. The framed page is then fetched on its own.
            Assert.Matches(@"id=""ASPxPopupControl1_W0""[^>]*>\s*<div class=""dxpcHeader"">\s*New User Help <a [^>]*>[^<]*</a>\s*</div><iframe src=""newUserHelp.html""", page);
            var help = site.Request("newUserHelp.html");
            Assert.Equal(HttpStatusCode.OK, help.Status);
            Assert.Contains("membership number", help.Text);
        }

        [Fact]
        public void CreatingAnAccountRefusesDifferingPasswordsATooShortOneAndATakenUserName()
        {
            string userName = NewUserName();
            NewMember(userName);

            // The label text is HTML-encoded, so the apostrophe arrives as &#39;. The first two
            // refusals use new names, so only the passwords can cause them.
            Assert.Contains("passwords don&#39;t match", CreateAccount(NewUserName(), Password, "secret#2").Label);
            // "a#1" has three characters, too few to be accepted.
            Assert.Contains("needs at least", CreateAccount(NewUserName(), "a#1", "a#1").Label);
            Assert.Contains("user name is taken", CreateAccount(userName).Label);
        }

        [Fact]
        public void AMemberChangesThePasswordAndSignsInWithIt()
        {
            string userName = NewUserName();
            NewMember(userName);
            var cookies = new CookieContainer();
            SignIn(cookies, userName, Password);

            Assert.Contains("Your password has been changed.", ChangePassword(cookies, Password, "better#2", "better#2"));
            // Fresh containers make each sign-in stand alone, so the old password must now fail.
            Assert.DoesNotContain("Logged in as: " + userName, SignIn(new CookieContainer(), userName, Password));
            Assert.Contains("Logged in as: " + userName, SignIn(new CookieContainer(), userName, "better#2"));
        }

        [Fact]
        public void AWrongCurrentPasswordIsRefused()
        {
            string userName = NewUserName();
            NewMember(userName);
            var cookies = new CookieContainer();
            SignIn(cookies, userName, Password);

            Assert.Contains("current password is not correct", ChangePassword(cookies, "wrong#1", "better#2", "better#2"));
            // The refused change left the original password in force.
            Assert.Contains("Logged in as: " + userName, SignIn(new CookieContainer(), userName, Password));
        }

        [Fact]
        public void TheLostDetailsAreMailed()
        {
            string userName = NewUserName();
            string number = NewMember(userName);

            string page = RequestDetails(number);

            // The button reads "Continue" after a known number, and "Request Details" in the
            // unknown-number test below.
            Assert.Equal("Continue", Element(page, "btnSubmit"));
            // The mail folder is shared with other tests, so exactly one file must name this user.
            // Single throws on zero or on several.
            string mail = Directory.GetFiles(site.MailFolder).Select(File.ReadAllText).Single(m => m.Contains("Username: " + userName));
            Assert.Contains("To: " + userName + "@example.com", mail);
            Assert.Contains("Password: " + Password, mail);
        }

        [Fact]
        public void AnUnknownMembershipNumberIsSaidSo()
        {
            // 999999 is expected to belong to no member.
            string page = RequestDetails("999999");

            Assert.Contains("There is no member with the number 999999", page);
            Assert.Equal("Request Details", Element(page, "btnSubmit"));
        }
    }
}
