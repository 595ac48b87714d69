/*
 * Lets a signed-in member see which courts of a facility are free on a chosen day, request a
 * booking, pay for it by PayPal or card, and view a receipt. Page_Init fills the facility tabs,
 * the start-time and length lists and the court list; Page_Load shows or hides the request panel
 * and loads the member's saved card form on the first request. ASPxCallbackPanel1_Callback
 * dispatches commands sent as pipe-separated text. Page_PreRender then rebuilds the
 * WebBookingsOnline table from Bookings and binds the grid to it. The courts array, which
 * FillCourts fills, is read by the grid, the cell painter and MakeBooking, and
 * Session["BookingNumber"] ties a written booking to its payment and its receipt.
 */
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Configuration;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Web;
using DevExpress.Web.ASPxEditors;

namespace CalleRio
{
    public partial class Default : System.Web.UI.Page
    {
        /// <summary>
        /// The page's controls, declared under the IDs the markup gives them; ASP.NET assigns each
        /// field when it builds the page's control tree.
        /// </summary>
        protected global::System.Web.UI.WebControls.HiddenField HiddenField1;
        protected global::System.Web.UI.WebControls.SqlDataSource SqlDataSource1;
        protected global::System.Web.UI.WebControls.ObjectDataSource ObjectDataSourceCourts;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblconfirmBookingDate;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel confirmBookingDate2;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblconfirmGroupName;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel confirmGroupName;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblconfirmCourtName;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel confirmCourtName2;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblconfirmStartTime;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel confirmStartTime2;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblconfirmBookingLength;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel confirmBookingLength2;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton btConfirmCancel;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton btConfirmOK;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblCardName;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbCardName;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblCardNumber;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbCardNumber;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblCardExpMonth;
        protected global::DevExpress.Web.ASPxEditors.ASPxComboBox cbCardMonth;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblCardExpYear4;
        protected global::DevExpress.Web.ASPxEditors.ASPxComboBox cbCardYear;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblCardCVV;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbCardCVV;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel StreetAddress;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbStreetAddress;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblCity;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbCity;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblState;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbState;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblPostCode;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTB4PlayersLName2;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTB4PlayersNumber2;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTB4PlayersFName3;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTB4PlayersLName3;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTB4PlayersNumber3;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTB4PlayersFName4;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTB4PlayersLName4;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTB4PlayersNumber4;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton ASPxButton4PlayersClear;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton ASPxButtonRequestBooking;
        protected global::DevExpress.Web.ASPxPanel.ASPxPanel ASPxPanelBookingRequest;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton ASPxButtonPayByPayPal;
        protected global::DevExpress.XtraReports.Web.ReportToolbar ReportToolbar1;
        protected global::DevExpress.XtraReports.Web.ReportViewer ReportViewer1;
        protected global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl PopupControlContentControl6;
        protected global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl ASPxPopupControlPaymentSelector;
        protected global::DevExpress.Web.ASPxTimer.ASPxTimer ASPxTimer1;
        protected global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl PopupControlContentControl1;
        protected global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl ASPxPopupControlConfirmBookingRequest;
        protected global::DevExpress.Web.ASPxPanel.PanelContent PanelContent2;
        protected global::DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel ASPxCallbackPanel1;
        protected global::DevExpress.Web.ASPxGridView.ASPxGridView ASPxGridView1;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel aspxlblBookingsOffline;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelToRequest;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelCourt;
        protected global::DevExpress.Web.ASPxEditors.ASPxComboBox ASPxComboBoxCourt;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLbl;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLblHireDate;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelStartTime;
        protected global::DevExpress.Web.ASPxEditors.ASPxComboBox ASPxComboBoxStartTime;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelLength;
        protected global::DevExpress.Web.ASPxEditors.ASPxComboBox ASPxComboBoxHowLong;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabel4Players;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabel4PlayersFName;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabel4PlayersLName;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabel4PlayersNumber;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox ASPxTB4PlayersFName2;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbPostCode;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblCountry;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbCountry;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblEmail;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbEmailAddress;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblPhone;
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbContactNumber;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton btCancelCCDetails;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton btSubmitCCDetails;
        protected global::DevExpress.Web.ASPxEditors.ASPxButton btnSaveChanges;
        protected global::DevExpress.Web.ASPxPanel.ASPxPanel PopupCCDetailsPanel;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelFacilities;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelViewDate;
        protected global::DevExpress.Web.ASPxEditors.ASPxDateEdit ASPxDateEditViewDate;
        protected global::DevExpress.Web.ASPxTabControl.ASPxTabControl groupsTabControl;

        // The day is shown in periods of this many minutes (the grid holds up to 96 of them: a whole day).
        const int PeriodMinutes = 15;
        /// <summary>
        /// Booking lengths in minutes offered in the how-long list; Page_Init preselects the first,
        /// 30.
        /// </summary>
        static readonly int[] Lengths = { 30, 60, 90, 120 };

        /// <summary>
        /// Kept in the hidden field so the chosen facility travels with every postback and
        /// callback; Page_Init and ShowFacility set it.
        /// </summary>
        string Facility => HiddenField1.Value;
        /// <summary>
        /// The chosen day with its time of day cut off, so Day.Add(time) gives an exact period
        /// start.
        /// </summary>
        DateTime Day => ASPxDateEditViewDate.Date.Date;
        /// <summary>
        /// Null when the session holds no string under "TortaTra"; a null member is refused a
        /// booking, and the card form is neither saved nor loaded.
        /// </summary>
        string Member => Session["TortaTra"] as string;
        /// <summary>
        /// Opening and Closing are parsed from app settings on every read, with the invariant
        /// culture (for example "08:00"); a missing or malformed setting throws when first used.
        /// </summary>
        static TimeSpan Opening => TimeSpan.Parse(ConfigurationManager.AppSettings["OpeningTime"], CultureInfo.InvariantCulture);
        static TimeSpan Closing => TimeSpan.Parse(ConfigurationManager.AppSettings["ClosingTime"], CultureInfo.InvariantCulture);
        /// <summary>
        /// Only the exact lowercase text "true" turns reservations on; any other value, or no
        /// setting, turns them off.
        /// </summary>
        static bool ReservationsEnabled => ConfigurationManager.AppSettings["ReservationsEnabled"] == "true";

        // The request panel's lists are filled before the posted choices are read: the facility and the day come from
        // the form (HiddenField1, the date edit), the menu's ?facility= or the first facility, and today.
        protected void Page_Init(object sender, EventArgs e)
        {
            // A posted hidden-field value wins over ?facility=, which wins over the first
            // facility, so a facility chosen by callback survives the next postback.
            HiddenField1.Value = Request.Form[HiddenField1.UniqueID] ?? Request.QueryString["facility"] ?? Facilities[0];
            // On postbacks the posted date is loaded after Init and replaces today.
            ASPxDateEditViewDate.Date = DateTime.Today;
            foreach (string facility in Facilities)
                groupsTabControl.Tabs.Add(new DevExpress.Web.ASPxTabControl.Tab { Name = facility, Text = facility });
            // One start time per 15-minute period from opening up to, but not including, closing:
            // with 08:00 and 10:00 that is 08:00, 08:15 … 09:45, eight items. The value is 24-hour
            // "hh:mm", which MakeBooking parses back; the text is 12-hour.
            for (TimeSpan time = Opening; time < Closing; time += TimeSpan.FromMinutes(PeriodMinutes))
                ASPxComboBoxStartTime.Items.Add(new ListEditItem { Text = TimeText(time), ValueString = time.ToString(@"hh\:mm") });
            foreach (int minutes in Lengths)
                ASPxComboBoxHowLong.Items.Add(new ListEditItem { Text = minutes + " minutes", ValueString = minutes.ToString() });
            ASPxComboBoxHowLong.SelectedIndex = 0;
            // Needs the facility set above, since FillCourts filters courts by it.
            FillCourts();
        }

        protected void Page_Load(object sender, EventArgs e)
        {
            aspxlblBookingsOffline.Visible = !ReservationsEnabled;
            // Reset on each request so a red error from an earlier callback does not stay red; a
            // failing callback sets it red again.
            ASPxLabelToRequest.ForeColor = Color.Empty;
            ASPxPanelBookingRequest.Visible = ReservationsEnabled;
            // Refills the court list for the facility and syncs the tab and the facility label
            // with it.
            ShowFacility(Facility);
            // Only on the first request, so card fields the member has edited are not overwritten
            // by the stored ones on postback.
            if (!IsPostBack) LoadCardDetails();
        }

        // After the callbacks: the grid shows the chosen facility and day.
        protected void Page_PreRender(object sender, EventArgs e)
        {
            // Runs after every callback handler, so a booking written during this request already
            // shows in the grid.
            ShowAvailability();
        }

        // The report is dropped once the page has rendered it.
        protected void ReportViewer1_Unload(object sender, EventArgs e)
        {
            // The report made by ShowReceipt is disposed and cleared, so the next request starts
            // without one.
            if (ReportViewer1.Report != null) ReportViewer1.Report.Dispose();
            ReportViewer1.Report = null;
        }

        protected void ASPxCallbackPanel1_Callback(object sender, DevExpress.Web.ASPxClasses.CallbackEventArgsBase e)
        {
            // The first segment names the command and the rest are its arguments:
            // "makeBooking|3|60" gives court ID "3" and length "60". A command sent with too few
            // segments throws on the index.
            string[] parameters = e.Parameter.Split('|');
            switch (parameters[0])
            {
                case "facilityChanged":
                    ShowFacility(parameters[1]);
                    // The label takes the last segment, so with only two segments it repeats the
                    // facility name.
                    ASPxLabelFacilities.Text = parameters[parameters.Length - 1];
                    break;
                case "makeBooking":
                    MakeBooking(parameters[1], parameters[2]);
                    break;
                case "payPalSelected":
                    // Turns the timer on; each check that finds the order still unpaid turns it on
                    // again.
                    ASPxTimer1.Enabled = true;
                    break;
                case "checkIfPayPalCompleted":
                    basket order = basket.Current;
                    // The payment reference, "PayPal " plus the order's token, is stored as eCode
                    // by Paid.
                    if (order != null && order.IsPaid()) Paid("PayPal " + order.Token);
                    else ASPxTimer1.Enabled = true;
                    break;
                case "getCreditCardPayment":
                    basket toPay = basket.Current;
                    // With no current basket an empty collection stands in, so RESULT is null and
                    // the payment is treated as declined.
                    NameValueCollection answer = toPay == null ? new NameValueCollection()
                        : basket.ChargeCard(toPay.Total(), tbCardNumber.Text, tbCardName.Text, (string)cbCardMonth.Value, (string)cbCardYear.Value, tbCardCVV.Text);
                    // Only the exact text "Approved" counts; any other result sends the member
                    // back to choose a payment method.
                    if (answer["RESULT"] == "Approved") Paid("Card " + answer["TRANSACTIONID"]);
                    else
                    {
                        ASPxLabelToRequest.Text = "Your card was declined. Please select another payment method.";
                        ASPxLabelToRequest.ForeColor = Color.Red;
                        ShowWindow("SelectPaymentMethod");
                    }
                    break;
                case "updateCreditCardDetails":
                    // Saves the form, then shows the card window again with the saved values.
                    SaveCardDetails();
                    ShowWindow("windowGetCreditCardDetails");
                    break;
                case "showReceipt":
                    ShowReceipt();
                    break;
            }
        }

        // The grid's own callbacks show the availability again (as every request does before it renders).
        protected void ASPxGridView1_CustomCallback(object sender, DevExpress.Web.ASPxGridView.ASPxGridViewCustomCallbackEventArgs e)
        {
        }

        // A free court cell is green and, clicked, puts its court and start time in the request panel; a booked one is red.
        protected void ASPxGridView1_HtmlDataCellPrepared(object sender, DevExpress.Web.ASPxGridView.ASPxGridViewTableDataCellEventArgs e)
        {
            // Only columns whose field name begins "Court" are court columns; the time column is
            // left as it is.
            if (!e.DataColumn.FieldName.StartsWith("Court")) return;
            // "Court3" gives Substring(5) = "3", so index 2 into courts, the third court in
            // display order.
            int court = int.Parse(e.DataColumn.FieldName.Substring(5)) - 1;
            // ShowAvailability writes "" for a free period and "Booked" for a taken one, so empty,
            // null or DBNull cells mean free.
            if (e.CellValue == null || e.CellValue == DBNull.Value || (string)e.CellValue == "")
            {
                e.Cell.BackColor = Color.LightGreen;
                e.Cell.Text = "Available";
                // The click sets the client court combo to the CourtID and the start combo to
                // "HH:mm", the same form as the start list's values, so the click picks an
                // existing item.
                e.Cell.Attributes["onclick"] = string.Format("cbCourtRequested.SetValue('{0}'); cbStartTime.SetValue('{1}');",
                    courts[court]["CourtID"], Convert.ToDateTime(e.GetValue("STime")).ToString("HH:mm"));
            }
            else
                e.Cell.BackColor = Color.LightCoral;
        }

        /// <summary>
        /// Split on commas with no trimming; a facility's place in this list plus one is its
        /// GroupID.
        /// </summary>
        static string[] Facilities => ConfigurationManager.AppSettings["Facilities"].Split(',');

        static string TimeText(TimeSpan time)
        {
            // 13:30 gives "01:30 PM"; the invariant culture keeps AM/PM the same on every server.
            return DateTime.Today.Add(time).ToString("hh:mm tt", CultureInfo.InvariantCulture);
        }

        // The facility's courts (GroupID: the facility's place in the Facilities setting) that members may book online,
        // in their order, as the court list and the grid's columns show them.
        DataRow[] courts;

        void FillCourts()
        {
            // Array.IndexOf gives -1 for a facility not in the setting, so then only courts with
            // GroupID 0 match. Courts must also be active and open to online booking, and they are
            // sorted by DisplayOrder.
            courts = new tortaTraDataSet1TableAdapters.CourtsTableAdapter().GetData().Rows.Cast<DataRow>()
                .Where(c => Convert.ToInt32(c["GroupID"]) == Array.IndexOf(Facilities, Facility) + 1 && Convert.ToBoolean(c["Active"]) && Convert.ToBoolean(c["OnlineBooking"]))
                .OrderBy(c => Convert.ToInt32(c["DisplayOrder"])).ToArray();
            // The chosen court is kept and put back after the list is rebuilt, so refilling on
            // each request keeps the member's choice.
            object chosen = ASPxComboBoxCourt.Value;
            ASPxComboBoxCourt.Items.Clear();
            foreach (DataRow court in courts)
                ASPxComboBoxCourt.Items.Add(new ListEditItem { Text = (string)court["CourtName"], ValueString = court["CourtID"].ToString() });
            ASPxComboBoxCourt.Value = chosen;
        }

        void ShowFacility(string facility)
        {
            HiddenField1.Value = facility;
            ASPxLabelFacilities.Text = facility;
            // IndexOf gives -1 for a facility not in the setting.
            groupsTabControl.ActiveTabIndex = Array.IndexOf(Facilities, facility);
            FillCourts();
        }

        // WebBookingsOnline holds the shown day: one row per period, in each court's column "Booked" where a booking
        // takes the court.
        void ShowAvailability()
        {
            ASPxLabelViewDate.Text = Day.ToString("D");
            ASPxLblHireDate.Text = Day.ToString("D");
            var bookings = Bookings(Day);
            using (var connection = SiteDatabase.Open())
            {
                // The table holds one day at a time: it is emptied and refilled for the shown day
                // on each render.
                SiteDatabase.Command(connection, "DELETE FROM [WebBookingsOnline]").ExecuteNonQuery();
                int period = 0;
                for (TimeSpan time = Opening; time < Closing; time += TimeSpan.FromMinutes(PeriodMinutes))
                {
                    // ID and BookingPeriod both carry the period number, counting from 1 at
                    // opening time.
                    var values = new List<object> { "@ID", ++period, "@BookingPeriod", period, "@STime", Day.Add(time) };
                    // The grid has eight fixed court columns; a column with no court behind it is
                    // always "".
                    for (int i = 0; i < 8; i++)
                        values.AddRange(new object[] { "@Court" + (i + 1), i < courts.Length && bookings.Any(b =>
                            Convert.ToInt32(b["CourtID"]) == Convert.ToInt32(courts[i]["CourtID"]) && Overlaps(b, Day.Add(time), PeriodMinutes)) ? "Booked" : "" });
                    SiteDatabase.Command(connection, "INSERT INTO [WebBookingsOnline] ([ID], [BookingPeriod], [STime], [Court1], [Court2], [Court3], " +
                        "[Court4], [Court5], [Court6], [Court7], [Court8]) VALUES (@ID, @BookingPeriod, @STime, @Court1, @Court2, @Court3, @Court4, " +
                        "@Court5, @Court6, @Court7, @Court8)", values.ToArray()).ExecuteNonQuery();
                }
            }
            for (int i = 0; i < 8; i++)
            {
                // First throws if the grid has no column with that field name, so all eight Court
                // columns must stay in the markup.
                var column = ASPxGridView1.Columns.Cast<DevExpress.Web.ASPxGridView.GridViewColumn>().First(c => c.FieldName == "Court" + (i + 1));
                // Columns past the facility's court count are hidden; the rest take their court's
                // name as caption.
                column.Visible = i < courts.Length;
                if (i < courts.Length) column.Caption = (string)courts[i]["CourtName"];
            }
            ASPxGridView1.DataBind();
        }

        static List<DataRow> Bookings(DateTime day)
        {
            var table = new DataTable();
            using (var connection = SiteDatabase.Open())
                table.Load(SiteDatabase.Command(connection, "SELECT * FROM [Bookings]").ExecuteReader());
            // Every booking is read, then kept only if its PlayDateTime falls on the given day.
            return table.Rows.Cast<DataRow>().Where(b => Convert.ToDateTime(b["PlayDateTime"]).Date == day).ToList();
        }

        static bool Overlaps(DataRow booking, DateTime start, int minutes)
        {
            DateTime bookingStart = Convert.ToDateTime(booking["PlayDateTime"]);
            // Overlap of half-open intervals, so touching ends do not clash: a 10:00 booking of 60
            // minutes against 11:00 for 15 gives 10:00 < 11:15 true but 11:00 < 11:00 false, so no
            // overlap.
            return bookingStart < start.AddMinutes(minutes) && start < bookingStart.AddMinutes(Convert.ToInt32(booking["BookingLength"]));
        }

        // The confirmed request: refused when reservations are off, nobody is signed in, a player's membership number is
        // missing, it runs past closing or it overlaps a booking of the court; else written, and the payment is asked for.
        void MakeBooking(string courtId, string length)
        {
            // The ID from the callback is matched as text against each court's CourtID; null when
            // the court is not among this facility's courts.
            DataRow court = courts.FirstOrDefault(c => c["CourtID"].ToString() == courtId);
            int minutes;
            string message = null;
            var players = new[] {
                new[] { ASPxTB4PlayersFName2.Text, ASPxTB4PlayersLName2.Text, ASPxTB4PlayersNumber2.Text },
                new[] { ASPxTB4PlayersFName3.Text, ASPxTB4PlayersLName3.Text, ASPxTB4PlayersNumber3.Text },
                new[] { ASPxTB4PlayersFName4.Text, ASPxTB4PlayersLName4.Text, ASPxTB4PlayersNumber4.Text } };
            if (!ReservationsEnabled) message = aspxlblBookingsOffline.Text;
            else if (Member == null) message = "Please log in to request a booking.";
            else if (court == null || ASPxComboBoxStartTime.Value == null || !int.TryParse(length, out minutes))
                message = ASPxLabelToRequest.Text;
            else if (players.Any(p => (!string.IsNullOrWhiteSpace(p[0]) || !string.IsNullOrWhiteSpace(p[1])) && string.IsNullOrWhiteSpace(p[2])))
                message = ASPxLabel4Players.Text;
            else
            {
                // The start value is the "hh:mm" text from the start list, added to the shown day.
                DateTime start = Day.Add(TimeSpan.Parse((string)ASPxComboBoxStartTime.Value, CultureInfo.InvariantCulture));
                // With closing at 22:00, a 21:30 start of 60 minutes ends 22:30 and is refused;
                // one of 30 minutes ends exactly at 22:00 and is accepted.
                if (start.AddMinutes(minutes) > Day.Add(Closing))
                    message = "The booking would run past closing time (" + TimeText(Closing) + ").";
                else if (Bookings(Day).Any(b => Convert.ToInt32(b["CourtID"]) == Convert.ToInt32(court["CourtID"]) && Overlaps(b, start, minutes)))
                    message = court["CourtName"] + " is already booked at that time. Please choose another time or court.";
                else
                    WriteBooking(court, start, minutes, players);
            }
            // On success no message is set; WriteBooking has already set the label text in its
            // normal colour.
            if (message != null)
            {
                ASPxLabelToRequest.Text = message;
                ASPxLabelToRequest.ForeColor = Color.Red;
            }
        }

        void WriteBooking(DataRow court, DateTime start, int minutes, string[][] players)
        {
            int number;
            using (var connection = SiteDatabase.Open())
            {
                // The next number is the highest so far plus one, or 1 when Bookings is empty; it
                // is read on the same connection the insert then uses.
                number = Convert.ToInt32(SiteDatabase.Command(connection, "SELECT COALESCE(MAX([BookingNumber]), 0) + 1 FROM [Bookings]").ExecuteScalar());
                // The booking is written unpaid and unconfirmed; Paid sets both flags once payment
                // succeeds.
                SiteDatabase.Command(connection, "INSERT INTO [Bookings] ([BookingNumber], [MembNumber], [CourtID], [CourtName], [PlayDay], " +
                    "[PlayTime], [PlayDateTime], [BookingLength], [DateMade], [P2Number], [P3Number], [P4Number], [Player2Name], [Player3Name], " +
                    "[Player4Name], [IsPaid], [Confirmed]) VALUES (@BookingNumber, @MembNumber, @CourtID, @CourtName, @PlayDay, @PlayTime, " +
                    "@PlayDateTime, @BookingLength, @DateMade, @P2Number, @P3Number, @P4Number, @Player2Name, @Player3Name, @Player4Name, @IsPaid, @Confirmed)",
                    "@BookingNumber", number, "@MembNumber", Member, "@CourtID", court["CourtID"], "@CourtName", court["CourtName"],
                    "@PlayDay", start.Date, "@PlayTime", start, "@PlayDateTime", start, "@BookingLength", minutes, "@DateMade", DateTime.Now,
                    "@P2Number", Number(players[0]), "@P3Number", Number(players[1]), "@P4Number", Number(players[2]),
                    "@Player2Name", PlayerName(players[0]), "@Player3Name", PlayerName(players[1]), "@Player4Name", PlayerName(players[2]),
                    "@IsPaid", false, "@Confirmed", false).ExecuteNonQuery();
            }
            // Paid and ShowReceipt find this booking through the session number.
            Session["BookingNumber"] = number;
            // The order that PayPal or the card gateway is asked to pay.
            var order = new basket();
            // The order holds this booking's number, court, start and length.
            order.AddBooking(number, (string)court["CourtName"], start, minutes);
            order.CheckOut("Default.aspx");
            ASPxLabelToRequest.Text = "Your booking has been made. Please pay for it to confirm it.";
            // Opens the payment choice window that the PayPal and card commands follow.
            ShowWindow("SelectPaymentMethod");
        }

        static string PlayerName(string[] player)
        {
            // "Ann" and "" give "Ann"; two blanks give "", stored as null.
            string name = (player[0] + " " + player[1]).Trim();
            return name == "" ? null : name;
        }

        static string Number(string[] player)
        {
            // A blank number is stored as null; others are trimmed.
            return string.IsNullOrWhiteSpace(player[2]) ? null : player[2].Trim();
        }

        void ShowWindow(string name)
        {
            // The name must match a window of the payment popup, and that window is shown when the
            // response renders.
            ASPxPopupControlPaymentSelector.Windows.FindByName(name).ShowOnPageLoad = true;
        }

        void Paid(string payment)
        {
            using (var connection = SiteDatabase.Open())
                SiteDatabase.Command(connection, "UPDATE [Bookings] SET [IsPaid] = @IsPaid, [Confirmed] = @Confirmed, [eCode] = @eCode WHERE [BookingNumber] = @BookingNumber",
                    "@IsPaid", true, "@Confirmed", true, "@eCode", payment, "@BookingNumber", Session["BookingNumber"]).ExecuteNonQuery();
            ShowWindow("BookingSuccessWindow");
        }

        // The member's card form, kept for the next payment (CardDetails).
        ASPxTextBox[] CardFields => new[] { tbCardName, tbCardNumber, tbStreetAddress, tbCity, tbState, tbPostCode, tbCountry, tbEmailAddress, tbContactNumber };
        /// <summary>
        /// The columns are in the same order as CardFields, so index i pairs the text box with the
        /// column; LoadCardDetails relies on that order.
        /// </summary>
        const string CardColumns = "[CardName], [CardNumber], [StreetAddress], [City], [State], [PostCode], [Country], [EmailAddress], [ContactNumber]";

        void SaveCardDetails()
        {
            // With no member signed in nothing is saved.
            if (Member == null) return;
            var values = new List<object> { "@MembNumber", Member, "@ExpMonth", cbCardMonth.Value, "@ExpYear", cbCardYear.Value };
            // Each field's text becomes @p0 … @p8 in CardFields order, matching CardColumns in the
            // insert.
            for (int i = 0; i < CardFields.Length; i++) values.AddRange(new object[] { "@p" + i, CardFields[i].Text });
            using (var connection = SiteDatabase.Open())
            {
                // Delete then insert, so each member keeps a single row of card details.
                SiteDatabase.Command(connection, "DELETE FROM [CardDetails] WHERE [MembNumber] = @MembNumber", "@MembNumber", Member).ExecuteNonQuery();
                SiteDatabase.Command(connection, "INSERT INTO [CardDetails] ([MembNumber], [ExpMonth], [ExpYear], " + CardColumns + ") VALUES " +
                    "(@MembNumber, @ExpMonth, @ExpYear, @p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)", values.ToArray()).ExecuteNonQuery();
            }
        }

        void LoadCardDetails()
        {
            // With no member signed in the form keeps its empty values.
            if (Member == null) return;
            var table = new DataTable();
            using (var connection = SiteDatabase.Open())
                table.Load(SiteDatabase.Command(connection, "SELECT * FROM [CardDetails] WHERE [MembNumber] = @MembNumber", "@MembNumber", Member).ExecuteReader());
            if (table.Rows.Count == 0) return;
            // "[CardName], [CardNumber], …" gives "CardName", "CardNumber", …, one bare name per
            // CardFields entry.
            string[] columns = CardColumns.Split(',').Select(c => c.Trim(' ', '[', ']')).ToArray();
            // DBNull, or any non-string value, becomes null through the as cast.
            for (int i = 0; i < CardFields.Length; i++) CardFields[i].Text = table.Rows[0][columns[i]] as string;
            cbCardMonth.Value = table.Rows[0]["ExpMonth"];
            cbCardYear.Value = table.Rows[0]["ExpYear"];
        }

        // The receipt of the last booking: its fields and its payment.
        void ShowReceipt()
        {
            var table = new DataTable();
            using (var connection = SiteDatabase.Open())
                table.Load(SiteDatabase.Command(connection, "SELECT * FROM [Bookings] WHERE [BookingNumber] = @BookingNumber",
                    "@BookingNumber", Session["BookingNumber"]).ExecuteReader());
            // With no booking for the session's number, no receipt is shown.
            if (table.Rows.Count == 0) return;
            // The receipt is built from the booking row and the current basket;
            // ReportViewer1_Unload disposes it after rendering.
            ReportViewer1.Report = new OnlineReceipt(table.Rows[0], basket.Current);
            ShowWindow("Receipt");
        }
    }
}
