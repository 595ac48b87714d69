/*
 * Lists the signed-in member's bookings and lets the member cancel one or pay for an unpaid one.
 * The grid's criteria are rebuilt on each load and when the check box changes. Each row's buttons
 * get client script carrying the row key, which comes back as "action|number" to the callback. The
 * callback acts only on a booking that matches both that number and the member in
 * Session["TortaTra"], then deletes it or builds a PayPal order through basket.
 */
using System;
using System.Globalization;
using System.Linq;
using System.Web.UI;
using System.Web.UI.WebControls;
using DevExpress.Data.Filtering;
using DevExpress.Web.ASPxEditors;
using DevExpress.Web.ASPxGridView;
using DevExpress.Xpo;

namespace CalleRio
{
    public partial class MyReservations : System.Web.UI.Page
    {
        /// <summary>
        /// ASP.NET binds these protected fields to the page's controls with the same IDs.
        /// </summary>
        protected global::DevExpress.Web.ASPxGridView.ASPxGridView gridViewMyReservations;
        protected global::DevExpress.Xpo.XpoDataSource XpoDataSourceMyReservations;
        protected global::DevExpress.Web.ASPxHiddenField.ASPxHiddenField hfBNumber;
        protected global::DevExpress.Web.ASPxEditors.ASPxCheckBox checkBoxShowAll;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelCancel;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton btnCloseCancelWindow;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton btnCancelReservation;
        protected global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl PopupControlContentControl3;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel aspxlblConfirmed;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton aspxBtnConfirmationClose;
        protected global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl Popup;
        protected global::DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel ASPxCallbackPanel1;

        // The member's bookings, as the grid's XpoDataSource (TypeName CalleRio.MyReservations+UserBookings) lists them.
        [Persistent("Bookings")]
        public class UserBookings : XPObject
        {
            public UserBookings(Session session) : base(session) { }

            public int BookingNumber { get; set; }
            public int ID { get; set; }
            public string MembNumber { get; set; }
            public bool IsPaid { get; set; }
            public DateTime PlayDay { get; set; }
            public DateTime PlayTime { get; set; }
            public DateTime PlayDateTime { get; set; }
            public DateTime DateMade { get; set; }
            public int BookingLength { get; set; }
            public int CourtID { get; set; }
            public string CourtName { get; set; }
            public string Player2Name { get; set; }
            public string Player3Name { get; set; }
            public string Player4Name { get; set; }
            public bool Confirmed { get; set; }
            public string eCode { get; set; }
        }

        // The member's reservations: upcoming ones, and expired ones too when the check box asks for them.
        protected void Page_Load(object sender, EventArgs e)
        {
            ShowReservations();
        }

        protected void checkBoxShowAll_CheckedChanged(object sender, EventArgs e)
        {
            ShowReservations();
        }

        void ShowReservations()
        {
            // Clearing first matters because Page_Load and CheckedChanged can both run on one
            // postback; without it parameters would pile up past the criteria's placeholders.
            XpoDataSourceMyReservations.CriteriaParameters.Clear();
            XpoDataSourceMyReservations.CriteriaParameters.Add(new SessionParameter("MembNumber", "TortaTra"));
            XpoDataSourceMyReservations.Criteria = "[MembNumber] = ?";
            if (!checkBoxShowAll.Checked)
            {
                XpoDataSourceMyReservations.Criteria += " And [PlayDateTime] >= ?";
                // Parameters fill the ? marks in order, so this one follows MembNumber; the time
                // is written and read back in the current culture.
                XpoDataSourceMyReservations.CriteriaParameters.Add(new Parameter("Now", TypeCode.DateTime, DateTime.Now.ToString(CultureInfo.CurrentCulture)));
            }
        }

        // Each row's Cancel button asks to confirm the cancellation of its booking (the client's CancelBooking).
        protected void btnCancelBooking_Init(object sender, EventArgs e)
        {
            var button = (ASPxButton)sender;
            var row = (GridViewDataItemTemplateContainer)button.NamingContainer;
            // The row key is embedded in quotes in the script, so the client passes it back as
            // text.
            button.ClientSideEvents.Click = "function(s, e) { CancelBooking('" + row.KeyValue + "'); }";
        }

        // An unpaid booking's Pay Now button asks for its PayPal order.
        protected void btnPayNow_Init(object sender, EventArgs e)
        {
            var button = (ASPxButton)sender;
            var row = (GridViewDataItemTemplateContainer)button.NamingContainer;
            // Paid rows hide the button, so only unpaid bookings can start a PayPal order.
            button.Visible = !(bool)DataBinder.Eval(row.DataItem, "IsPaid");
            button.ClientSideEvents.Click = "function(s, e) { callbackPanel.PerformCallback('btnPayNowClick|" + row.KeyValue + "'); }";
        }

        protected void ASPxCallbackPanel1_Callback(object sender, DevExpress.Web.ASPxClasses.CallbackEventArgsBase e)
        {
            // The parameter must be "action|number"; without a second part or with a non-number,
            // indexing or Convert.ToInt32 throws.
            string[] parameters = e.Parameter.Split('|');
            // Matching the member number too means a booking number that belongs to another member
            // finds nothing.
            var booking = new XPCollection<UserBookings>(new UnitOfWork { },
                new BinaryOperator("BookingNumber", Convert.ToInt32(parameters[1])) & new BinaryOperator("MembNumber", Session["TortaTra"]));
            // No match ends the callback without showing any popup.
            if (booking.Count == 0)
                return;

            if (parameters[0] == "btnCancelReservationClick")
            {
                booking[0].Delete();
                // Delete only marks the object in the unit of work; the commit removes the row.
                booking.Session.CommitTransaction();
                Popup.Windows.FindByName("Confirmation").ShowOnPageLoad = true;
            }

            if (parameters[0] == "btnPayNowClick")
            {
                var order = new basket();
                // Prices the booking at CourtHourlyRate times minutes over 60, so a rate of 30 for
                // 90 minutes gives 45.
                order.AddBooking(booking[0].BookingNumber, booking[0].CourtName, booking[0].PlayDateTime, booking[0].BookingLength);
                order.CheckOut("MyReservations.aspx");
                Session["BookingNumber"] = booking[0].BookingNumber;
                // Encoding is off so the link renders and opens UsePayPal.aspx in the PayByPayPal
                // window.
                aspxlblConfirmed.EncodeHtml = false;
                aspxlblConfirmed.Text = "Your order is ready: <a href=\"UsePayPal.aspx\" target=\"PayByPayPal\">pay it with PayPal</a>.";
                Popup.Windows.FindByName("Confirmation").ShowOnPageLoad = true;
            }
        }
    }
}
