/*
 * Builds a receipt report whose data is a set of named report parameters, each with a caption and
 * value. One constructor fills them from a booking row and an optional basket, the other from an
 * account payment; both go through Add.
 */
using System.Data;
using System.Linq;
using DevExpress.XtraReports.Parameters;

namespace CalleRio
{
    // The booking and payment receipt the report viewers show (ReportName "CalleRio.OnlineReceipt").
    public class OnlineReceipt : DevExpress.XtraReports.UI.XtraReport
    {
        public OnlineReceipt(DataRow booking, basket order)
        {
            Add("BookingNumber", "Booking Number", booking["BookingNumber"]);
            Add("CourtName", "Court", booking["CourtName"]);
            Add("PlayDateTime", "Date and Time", System.Convert.ToDateTime(booking["PlayDateTime"]).ToString("f"));
            Add("BookingLength", "Length (minutes)", booking["BookingLength"]);
            // DBNull players are dropped, so with only Player2Name set the value is just that one
            // name, and with none it is empty.
            Add("Players", "Other Players", string.Join(", ", new[] { booking["Player2Name"], booking["Player3Name"], booking["Player4Name"] }
                .Where(p => p != System.DBNull.Value)));
            // A null order gives a null amount; otherwise the first item's amount, such as 12.5,
            // shows as "$12.50".
            Add("Amount", "Amount", order == null ? null : "$" + order.Items[0].Amount.ToString("0.00", System.Globalization.CultureInfo.InvariantCulture));
            Add("IsPaid", "Paid", System.Convert.ToBoolean(booking["IsPaid"]) ? "Yes" : "No");
            Add("Payment", "Payment", booking["eCode"]);
        }

        // A payment to the member's account (AccountDetails).
        public OnlineReceipt(MCData.acctTransactions payment)
        {
            Add("TranDate", "Date", payment.TranDate.ToString("f"));
            Add("ACNumber", "Account", payment.ACNumber);
            Add("Amount", "Amount Paid", (-payment.Amount).ToString("c"));
            Add("Description", "Payment", payment.Description);
        }

        void Add(string name, string caption, object value)
        {
            Parameters.Add(new Parameter { Name = name, Description = caption, Value = value });
        }
    }
}
