using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace Site.Tests
{
    // The web site as start-site.sh serves it (from the last build), on a free port of 127.0.0.1.
    public sealed class RunningSite : IDisposable
    {
        readonly string root = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../.."));
        readonly string run;
        public readonly string Address;
        // The site's database folder (App_Data).
        public string DataDirectory => Path.Combine(run, "site", "App_Data");

        // The billing stand-in's switch: an order (its token) paid, or a card approved.
        public void SetPaid(string tokenOrCard)
        {
            Directory.CreateDirectory(Path.Combine(DataDirectory, "Billing"));
            File.WriteAllText(Path.Combine(DataDirectory, "Billing", tokenOrCard), "");
        }

        public const string Password = "secret#1";

        public static string Form(params string[] pairs) =>
            string.Join("&", Enumerable.Range(0, pairs.Length / 2).Select(i => Uri.EscapeDataString(pairs[2 * i]) + "=" + Uri.EscapeDataString(pairs[2 * i + 1])));

        public static string Hidden(string text, string name) => Regex.Match(text, "name=\"" + name + "\" id=\"" + name + "\" value=\"([^\"]*)\"").Groups[1].Value;

        // A query on the site's database, with its parameters as name, value pairs.
        public object Scalar(string sql, params object[] parameters)
        {
            using (var connection = new SqliteConnection("Data Source=" + Path.Combine(DataDirectory, "TortaTra.vdb4")))
            using (var command = new SqliteCommand(sql, connection))
            {
                connection.Open();
                for (int i = 0; i < parameters.Length; i += 2) command.Parameters.AddWithValue((string)parameters[i], parameters[i + 1]);
                return command.ExecuteScalar();
            }
        }

        // CreateUser.aspx's callback: answers the page.
        public string CreateAccount(CookieContainer cookies, string userName, string password = Password, string again = Password) =>
            Request("CreateUser.aspx", cookies: cookies, form: Form("__EVENTTARGET", "cbPanel", "__EVENTARGUMENT", "0",
                "ASPxTextBoxLastName", "Rio", "ASPxTextBoxFirstName", "Calle", "ASPxTextBoxUserName", userName,
                "ASPxTextBoxContactNumber", "555 0100", "ASPxTextBoxEmailAddress", userName + "@example.com",
                "ASPxTextBoxPassword1", password, "ASPxTextBoxPassword2", again)).Text;

        // Signs in through UserLogin.aspx's Login control; answers the page it lands on.
        public string SignIn(CookieContainer cookies, string userName, string password)
        {
            string page = Request("UserLogin.aspx", cookies: cookies).Text;
            return Request("UserLogin.aspx", cookies: cookies, form: Form("__VIEWSTATE", Hidden(page, "__VIEWSTATE"),
                "__EVENTVALIDATION", Hidden(page, "__EVENTVALIDATION"), "ctl00$mainContent$Login1$UserName", userName,
                "ctl00$mainContent$Login1$Password", password, "ctl00$mainContent$Login1$LoginButton", "Log In")).Text;
        }

        // A new member, signed in: the cookies of the visit and the membership number.
        public (CookieContainer Cookies, string Number) NewMember()
        {
            string userName = "m" + Guid.NewGuid().ToString("N").Substring(0, 12);
            var cookies = new CookieContainer();
            CreateAccount(cookies, userName);
            SignIn(cookies, userName, Password);
            return (cookies, (string)Scalar("SELECT MembNumber FROM Members WHERE UserName = @u", "@u", userName));
        }

        public RunningSite()
        {
            var listener = new TcpListener(IPAddress.Loopback, 0);
            listener.Start();
            int port = ((IPEndPoint)listener.LocalEndpoint).Port;
            listener.Stop();
            run = Path.Combine(Path.GetTempPath(), "site-tests-" + port);
            Address = "http://127.0.0.1:" + port + "/";
            Script("start", port);
        }

        void Script(string mode, int port)
        {
            var start = new ProcessStartInfo("bash", "start-site.sh " + mode) { WorkingDirectory = root, UseShellExecute = false };
            start.EnvironmentVariables["SITE_PORT"] = port.ToString();
            start.EnvironmentVariables["SITE_RUN"] = run;
            start.EnvironmentVariables["SKIP_BUILD"] = "1";
            using (var p = Process.Start(start)) p.WaitForExit();
        }

        // Requests a page (following redirects) and answers its status, its text and the TortaTra cookie it sets.
        // With a cookie container, the cookies the site sets (sign-in, session) go with the next requests.
        public (HttpStatusCode Status, string Text, string Cookie) Request(string path, string cookie = null, string form = null, CookieContainer cookies = null)
        {
            var request = (HttpWebRequest)WebRequest.Create(Address + path);
            request.CookieContainer = cookies;
            if (cookie != null) request.Headers[HttpRequestHeader.Cookie] = cookie;
            if (form != null)
            {
                request.Method = "POST";
                request.ContentType = "application/x-www-form-urlencoded";
                byte[] body = Encoding.UTF8.GetBytes(form);
                using (var s = request.GetRequestStream()) s.Write(body, 0, body.Length);
            }
            HttpWebResponse response;
            try { response = (HttpWebResponse)request.GetResponse(); }
            catch (WebException e) when (e.Response != null) { response = (HttpWebResponse)e.Response; }
            using (response)
            using (var reader = new StreamReader(response.GetResponseStream()))
                return (response.StatusCode, reader.ReadToEnd(), response.Headers[HttpResponseHeader.SetCookie]);
        }

        // Where the site's mail goes (web.config's pickup directory).
        public string MailFolder => Path.Combine(run, "mail");

        public void Dispose()
        {
            Script("stop", 0);
            Directory.Delete(run, true);
        }
    }
}
