// Stand-in for the billing services the site calls: PayPal (express checkout) and the credit-card gateway.
// They answer name=value pairs at the addresses web.config's appSettings PayPalUrl and CardGatewayUrl name,
// which point at this machine (the site serves these handlers). Nothing is ever paid here: an order stays
// unpaid and a card is declined unless a test itself writes a file named after the order's token or the card
// number into the site's private App_Data/Billing folder (no web request can set it).
using System;
using System.Collections.Concurrent;
using System.Collections.Specialized;
using System.Linq;
using System.IO;
using System.Web;
using System.Web.Hosting;

namespace Billing
{
    public abstract class Service : IHttpHandler
    {
        public bool IsReusable => true;

        public void ProcessRequest(HttpContext context)
        {
            NameValueCollection request = context.Request.HttpMethod == "POST" ? context.Request.Form : context.Request.QueryString;
            string page = request["METHOD"] == null ? Page(request) : null;
            if (page != null)
            {
                context.Response.ContentType = "text/html";
                context.Response.Write(page);
                return;
            }
            NameValueCollection answer = Answer(request);
            context.Response.ContentType = "text/plain";
            context.Response.Write(string.Join("&", answer.AllKeys.Select(k => k + "=" + HttpUtility.UrlEncode(answer[k]))));
        }

        protected abstract NameValueCollection Answer(NameValueCollection request);

        // What a browser sent here is shown.
        protected virtual string Page(NameValueCollection query) { return null; }

        // Set only by a test's own call: a file App_Data/Billing/<token or card number>.
        protected static bool SetByTest(string name)
        {
            return name.Length > 0 && File.Exists(Path.Combine(HostingEnvironment.MapPath("~/App_Data/Billing"), Path.GetFileName(name)));
        }
    }

    // PayPal: SetExpressCheckout (AMT, DESC, RETURNURL, CANCELURL) gives a TOKEN for the order;
    // GetExpressCheckoutDetails (TOKEN) tells its PAYMENTSTATUS; a browser sent here with ?token= is told the order's state.
    public class PayPal : Service
    {
        class Order { public string Amount, Description, ReturnUrl; public bool Paid; }
        static readonly ConcurrentDictionary<string, Order> orders = new ConcurrentDictionary<string, Order>();

        protected override NameValueCollection Answer(NameValueCollection request)
        {
            var answer = new NameValueCollection();
            Order order;
            switch (request["METHOD"])
            {
                case "SetExpressCheckout":
                    string token = "EC-" + Guid.NewGuid().ToString("N");
                    orders[token] = new Order { Amount = request["AMT"], Description = request["DESC"], ReturnUrl = request["RETURNURL"] };
                    answer["ACK"] = "Success";
                    answer["TOKEN"] = token;
                    break;
                case "GetExpressCheckoutDetails":
                    if (!orders.TryGetValue(request["TOKEN"] ?? "", out order)) { answer["ACK"] = "Failure"; break; }
                    if (SetByTest(request["TOKEN"])) order.Paid = true;
                    answer["ACK"] = "Success";
                    answer["TOKEN"] = request["TOKEN"];
                    answer["AMT"] = order.Amount;
                    answer["PAYMENTSTATUS"] = order.Paid ? "Completed" : "Unpaid";
                    break;
                default:
                    answer["ACK"] = "Failure";
                    break;
            }
            return answer;
        }

        // The checkout page the member is sent to: the order and its state, and the way back to the site.
        protected override string Page(NameValueCollection query)
        {
            Order order;
            if (!orders.TryGetValue(query["token"] ?? "", out order)) return "<html><body><p>PayPal stand-in: no such order.</p></body></html>";
            if (SetByTest(query["token"])) order.Paid = true;
            return string.Format("<html><body><p>PayPal stand-in: {0}, ${1}: {2}.</p><p><a href=\"{3}\">Return to the site</a></p></body></html>",
                HttpUtility.HtmlEncode(order.Description), HttpUtility.HtmlEncode(order.Amount),
                order.Paid ? "paid" : "not paid (this stand-in takes no payment)",
                HttpUtility.HtmlAttributeEncode(order.ReturnUrl + "?token=" + HttpUtility.UrlEncode(query["token"])));
        }
    }

    // The card gateway: Charge (CARDNUMBER, AMOUNT) answers RESULT=Declined unless the card was approved.
    public class CardGateway : Service
    {
        protected override NameValueCollection Answer(NameValueCollection request)
        {
            var answer = new NameValueCollection();
            string card = request["CARDNUMBER"] ?? "";
            bool ok = SetByTest(card);
            answer["RESULT"] = ok ? "Approved" : "Declined";
            if (ok && request["METHOD"] == "Charge") answer["TRANSACTIONID"] = Guid.NewGuid().ToString("N");
            return answer;
        }
    }
}
