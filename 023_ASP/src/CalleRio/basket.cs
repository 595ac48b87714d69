using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Configuration;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Web;
using System.Xml;
using System.Xml.Serialization;

namespace CalleRio
{
    // The order a member pays through PayPal; MyMembershipDetails keeps it in the session as XML.
    public class basket
    {
        public List<basketItem> Items { get; set; } = new List<basketItem>();
        public bool Pending { get; set; }
        public string Token { get; set; }
        public string CheckoutUrl { get; set; }

        public void AddItem(string id, string description, int quantity, decimal amount)
        {
            Items.Add(new basketItem { ID = id, Description = description, Quantity = quantity, Amount = amount });
        }

        // A court booking, at the hourly rate of appSettings CourtHourlyRate.
        public void AddBooking(int number, string court, DateTime start, int minutes)
        {
            AddItem(number.ToString(), court + ", " + start.ToString("f", CultureInfo.InvariantCulture) + ", " + minutes + " minutes",
                1, decimal.Parse(ConfigurationManager.AppSettings["CourtHourlyRate"], CultureInfo.InvariantCulture) * minutes / 60);
        }

        public decimal Total()
        {
            return Items.Sum(i => i.Amount * i.Quantity);
        }

        // The order kept in the session (currentOrder) as XML, as UsePayPal.aspx and PayPalReturn.aspx read it; null when there is none.
        public static basket Current
        {
            get
            {
                object order = HttpContext.Current.Session["currentOrder"];
                return order == null ? null : XmlRestoreFrom<basket>(new XmlTextReader(new StringReader(order.ToString())));
            }
            set
            {
                var text = new StringWriter();
                value.XmlPersistTo(new XmlTextWriter(text));
                HttpContext.Current.Session["currentOrder"] = text.ToString();
            }
        }

        // Hands the order to PayPal, which sends the member back to PayPalReturn.aspx and notifies the page named,
        // and keeps it in the session.
        public void CheckOut(string page)
        {
            HttpRequest request = HttpContext.Current.Request;
            string root = request.Url.GetLeftPart(UriPartial.Authority) + request.ApplicationPath.TrimEnd('/');
            ProcessPayPal(root + "/PayPalReturn.aspx", root + "/PayPalReturn.aspx", root + "/" + page, true);
            Current = this;
        }

        // The card gateway (appSettings CardGatewayUrl) is asked to charge a card; it answers RESULT and TRANSACTIONID.
        public static NameValueCollection ChargeCard(decimal amount, string number, string name, string month, string year, string cvv)
        {
            return Post("CardGatewayUrl", new NameValueCollection { { "METHOD", "Charge" }, { "CARDNUMBER", number }, { "NAME", name },
                { "EXPMONTH", month }, { "EXPYEAR", year }, { "CVV", cvv }, { "AMOUNT", amount.ToString("0.00", CultureInfo.InvariantCulture) } });
        }

        // Hands the order to PayPal (appSettings PayPalUrl), which answers its token; with redirect, the checkout page
        // the member is sent to (UsePayPal.aspx does) to pay it.
        public void ProcessPayPal(string returnUrl, string cancelUrl, string notifyUrl, bool redirect)
        {
            NameValueCollection answer = PayPal("SetExpressCheckout",
                "AMT", Total().ToString("0.00", CultureInfo.InvariantCulture),
                "DESC", string.Join(", ", Items.Select(i => i.Description)),
                "RETURNURL", returnUrl, "CANCELURL", cancelUrl, "NOTIFYURL", notifyUrl);
            Token = answer["TOKEN"];
            if (redirect) CheckoutUrl = ConfigurationManager.AppSettings["PayPalUrl"] + "?token=" + HttpUtility.UrlEncode(Token);
        }

        // Whether PayPal has the order paid.
        public bool IsPaid()
        {
            return Token != null && PayPal("GetExpressCheckoutDetails", "TOKEN", Token)["PAYMENTSTATUS"] == "Completed";
        }

        static NameValueCollection PayPal(string method, params string[] pairs)
        {
            var values = new NameValueCollection { { "METHOD", method } };
            for (int i = 0; i < pairs.Length; i += 2) values[pairs[i]] = pairs[i + 1];
            return Post("PayPalUrl", values);
        }

        // A billing service at the address an appSettings key names: the values posted, its name=value answer.
        static NameValueCollection Post(string addressSetting, NameValueCollection values)
        {
            using (var client = new WebClient())
                return HttpUtility.ParseQueryString(Encoding.UTF8.GetString(client.UploadValues(ConfigurationManager.AppSettings[addressSetting], values)));
        }

        public void XmlPersistTo(XmlWriter writer)
        {
            new XmlSerializer(typeof(basket)).Serialize(writer, this);
        }

        public static T XmlRestoreFrom<T>(XmlReader reader)
        {
            return (T)new XmlSerializer(typeof(T)).Deserialize(reader);
        }
    }

    public class basketItem
    {
        public string ID { get; set; }
        public string Description { get; set; }
        public int Quantity { get; set; }
        public decimal Amount { get; set; }
    }
}
