/*
 * Shows the signed-in member's account and takes payments toward it. The grid and the balance both
 * filter on the account number held in Session["TortaTra"]. A callback panel runs the payment in
 * steps chosen by its parameter: pick a method, hand a PayPal order to basket, or charge a card
 * through basket.ChargeCard. A card payment is saved as a negative transaction, the balance is
 * summed again, and the OnlineReceipt it produces is disposed when the viewer unloads.
 */
using System;
using System.Collections.Specialized;
using System.Globalization;
using System.Linq;
using System.Text.RegularExpressions;
using System.Web.UI.WebControls;
using DevExpress.Data.Filtering;
using DevExpress.Xpo;

namespace CalleRio
{
    public partial class AccountDetails : System.Web.UI.Page
    {
        // The member's account: its transactions (ACNumber is the member's number) and what is owed.
        protected void Page_Load(object sender, EventArgs e)
        {
            XpoDataSourceAcctTransactions.Criteria = "[ACNumber] = ?";
            // The SessionParameter supplies Session["TortaTra"] for the single ? in the criteria,
            // so the grid lists only this account's rows.
            XpoDataSourceAcctTransactions.CriteriaParameters.Add(new SessionParameter("ACNumber", "TortaTra"));
            ShowBalance();
        }

        void ShowBalance()
        {
            // Sums every transaction for the account; payments are stored negative, so a 20
            // payment against a 50 total shows 30, and an account with no rows shows 0.
            decimal balance = new XPCollection<MCData.acctTransactions>(new UnitOfWork { },
                new BinaryOperator("ACNumber", Session["TortaTra"])).Sum(t => t.Amount);
            ASPxLabelOSBalance.Text = "Your outstanding balance is " + balance.ToString("c") + ".";
        }

        protected void ASPxCallbackPanel1_Callback(object sender, DevExpress.Web.ASPxClasses.CallbackEventArgsBase e)
        {
            if (e.Parameter == "SelectPaymentMethod")
                ShowWindow("SelectPaymentMethod");
            else if (e.Parameter == "payPalSelected")
            {
                // the order goes to PayPal; the window opened by goToPayPal (UsePayPal.aspx) takes the member there
                decimal amount = Amount();
                // Under 1, including the 0 that Amount returns for unreadable text, the member is
                // sent back to the method chooser and no order is made.
                if (amount < 1)
                {
                    ShowWindow("SelectPaymentMethod");
                    return;
                }
                var order = new basket();
                order.AddItem((string)Session["TortaTra"], "Payment to account", 1, amount);
                // CheckOut gets a PayPal token, names AccountDetails.aspx as the notify page and
                // stores the order in the session where UsePayPal.aspx reads it.
                order.CheckOut("AccountDetails.aspx");
                ASPxLabelwindowPayWithPayPal1.EncodeHtml = false;
                ASPxLabelwindowPayWithPayPal1.Text = "Your payment of " + amount.ToString("c") +
                    " waits for you at <a href=\"UsePayPal.aspx\" target=\"PayByPayPal\">PayPal</a>.";
                ShowWindow("windowPayWithPayPal");
            }
            else if (e.Parameter == "chargeCreditCard")
                ShowWindow("windowGetCreditCardDetails");
            else if (e.Parameter == "getCreditCardPayment")
            {
                decimal amount = Amount();
                if (amount < 1)
                {
                    ShowWindow("SelectPaymentMethod");
                    return;
                }
                NameValueCollection answer = basket.ChargeCard(amount, tbCardNumber.Text, tbCardName.Text, (string)cbCardMonth.Value, (string)cbCardYear.Value, tbCardCVV.Text);
                // Anything but exactly "Approved", including a missing RESULT, shows the declined
                // window and records nothing.
                if (answer["RESULT"] != "Approved")
                {
                    ShowWindow("CCDeclined");
                    return;
                }
                var payment = new MCData.acctTransactions(new UnitOfWork { })
                {
                    TranDate = DateTime.Now,
                    ACNumber = (string)Session["TortaTra"],
                    Amount = -amount,
                    Category = "Payment",
                    Description = "Credit card payment " + answer["TRANSACTIONID"]
                };
                payment.Save();
                // The commit comes before ShowBalance, which queries through its own new unit of
                // work.
                payment.Session.CommitTransaction();
                ShowBalance();
                ReportViewer1.Report = new OnlineReceipt(payment);
                ShowWindow("Receipt");
            }
        }

        // The amount entered, its digits only (as the page's OnAmountValidation reads it).
        decimal Amount()
        {
            decimal amount;
            // Everything but digits and dots is stripped first, so "$1,250.00" parses as 1250.00,
            // while "1.2.3" fails and gives 0.
            return decimal.TryParse(Regex.Replace(tbAmount.Text ?? "", "[^0-9.]", ""), NumberStyles.Number, CultureInfo.InvariantCulture, out amount) ? amount : 0;
        }

        void ShowWindow(string name)
        {
            PaymentSelector.Windows.FindByName(name).ShowOnPageLoad = true;
        }

        // The report is dropped once the page has rendered it.
        protected void ReportViewer1_Unload(object sender, EventArgs e)
        {
            if (ReportViewer1.Report != null) ReportViewer1.Report.Dispose();
            ReportViewer1.Report = null;
        }
    }
}
