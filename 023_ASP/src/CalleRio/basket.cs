using System;
using System.Collections.Generic;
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

        public void AddItem(string id, string description, int quantity, decimal amount)
        {
            Items.Add(new basketItem { ID = id, Description = description, Quantity = quantity, Amount = amount });
        }

        public void ProcessPayPal(string returnUrl, string cancelUrl, string notifyUrl, bool redirect)
        {
            throw new NotImplementedException();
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
