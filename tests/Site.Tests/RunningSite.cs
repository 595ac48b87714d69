using System;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;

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
