using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Configuration;
using System.Globalization;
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

        // Hands the order to PayPal (appSettings PayPalUrl), which answers its token; with redirect, the checkout page
        // the member is sent to (UsePayPal.aspx does) to pay it.
        public void ProcessPayPal(string returnUrl, string cancelUrl, string notifyUrl, bool redirect)
        {
            NameValueCollection answer = PayPal("SetExpressCheckout",
                "AMT", Items.Sum(i => i.Amount * i.Quantity).ToString("0.00", CultureInfo.InvariantCulture),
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
            using (var client = new WebClient())
                return HttpUtility.ParseQueryString(Encoding.UTF8.GetString(client.UploadValues(ConfigurationManager.AppSettings["PayPalUrl"], values)));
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
