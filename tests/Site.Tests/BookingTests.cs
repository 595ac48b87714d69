/*
 * Helpers build the posted form and read results back from the returned HTML or the database.
 * Callback posts to the callback panel for the Tennis facility on a given day. Book adds the
 * makeBooking argument and the court, start time and length boxes. Cell and WindowShown pick parts
 * out of the page, while Bookings and Paid query the rows. Each test uses its own day from 7 to 12
 * January 2030, so bookings made by one test do not show up in another.
 */
using System;
using System.IO;
using System.Linq;
using System.Net;
using System.Text.RegularExpressions;
using Xunit;

namespace Site.Tests
{
    // Court bookings on Default.aspx through the running site: availability, booking requests, payment, receipt.
    // Each test works on a day of its own; the courts and the bookings it starts from are put in the database directly.
    public class BookingTests : IClassFixture<RunningSite>
    {
        readonly RunningSite site;
        readonly int courtA, courtB;

        /// <summary>
        /// xUnit builds a new instance for each test, so Court runs every time. It inserts a court
        /// only when the name is missing, and the ids are 101 and 102.
        /// </summary>
        public BookingTests(RunningSite site)
        {
            this.site = site;
            courtA = Court("Court A", 1);
            courtB = Court("Court B", 2);
        }

        object Scalar(string sql, params object[] parameters) => site.Scalar(sql, parameters);

        // A tennis court (the first facility), put in once.
        int Court(string name, int number)
        {
            // The lookup is by name, but the id returned is always 100 plus the number. For
            // example, Court("Court B", 2) gives 102.
            if (Scalar("SELECT CourtID FROM Courts WHERE CourtName = @n", "@n", name) == null)
                Scalar("INSERT INTO Courts (ID, CourtID, CourtName, Active, GroupID, OnlineBooking, DisplayOrder) VALUES (@c, @c, @n, 1, 1, 1, @c)",
                    "@n", name, "@c", 100 + number);
            return 100 + number;
        }

        static string Form(params string[] pairs) => RunningSite.Form(pairs);

        // A new member, signed in: the cookies of the visit.
        CookieContainer Member() => site.NewMember().Cookies;

        // Default.aspx's callback panel for the tennis courts on a day, with the request panel's fields.
        string Callback(CookieContainer cookies, string argument, DateTime day, params string[] fields)
        {
            // Targeting the callback panel makes the site handle the post as that panel's
            // callback. The hidden field picks the facility, and the date goes in as yyyy-MM-dd.
            var form = new[] { "__EVENTTARGET", "ctl00$mainContent$ASPxCallbackPanel1", "__EVENTARGUMENT", argument,
                "ctl00$mainContent$HiddenField1", "Tennis", "ctl00$mainContent$ASPxDateEditViewDate", day.ToString("yyyy-MM-dd") };
            // Fields come as name and value pairs. Items at even indexes get the content prefix,
            // so ("tbCity", "Rio Vista") posts ctl00$mainContent$tbCity=Rio Vista.
            return site.Request("Default.aspx", cookies: cookies, form: Form(form.Concat(fields.Select((f, i) => i % 2 == 0 ? "ctl00$mainContent$" + f : f)).ToArray())).Text;
        }

        string Book(CookieContainer cookies, DateTime day, int court, string start, int minutes, params string[] fields)
        {
            // Book(member, day, 101, "10:00", 60) sends the argument "makeBooking|101|60". The
            // fixed list holds three pairs, so any extra fields keep their name and value parity.
            return Callback(cookies, "makeBooking|" + court + "|" + minutes, day, new[] { "ASPxComboBoxCourt", court.ToString(), "ASPxComboBoxStartTime", start,
                "ASPxComboBoxHowLong", minutes.ToString() }.Concat(fields).ToArray());
        }

        // The grid's cell for a time and a court column (1 = Court A).
        static string Cell(string page, string time, int column) =>
            Regex.Match(page, "<td>" + time + "</td>" + string.Concat(Enumerable.Repeat("<td[^>]*>[^<]*</td>", column - 1)) + "<td[^>]*>([^<]*)</td>").Groups[1].Value;

        /// <summary>
        /// True when the page holds the payment selector's window of that index with the class
        /// exactly dxpcWindow.
        /// </summary>
        static bool WindowShown(string page, int index) =>
            Regex.IsMatch(page, "id=\"ctl00_mainContent_ASPxPopupControlPaymentSelector_W" + index + "\" class=\"dxpcWindow\">");

        /// <summary>
        /// Matches the day as a text prefix of PlayDateTime. The cast unboxes, so COUNT(*) must
        /// come back as a 64-bit integer.
        /// </summary>
        long Bookings(int court, DateTime day) =>
            (long)Scalar("SELECT COUNT(*) FROM Bookings WHERE CourtID = @c AND PlayDateTime LIKE @d", "@c", court, "@d", day.ToString("yyyy-MM-dd") + "%");

        /// <summary>
        /// Reads IsPaid from the first of court A's bookings on that day.
        /// </summary>
        bool Paid(DateTime day) =>
            Convert.ToBoolean(Scalar("SELECT IsPaid FROM Bookings WHERE CourtID = @c AND PlayDateTime LIKE @d", "@c", courtA, "@d", day.ToString("yyyy-MM-dd") + "%"));

        [Fact]
        public void AvailabilityShowsTheCourtsBookingsForTheFacilityAndDay()
        {
            var day = new DateTime(2030, 1, 7);
            // A 60-minute booking at 9:00 on court B, written straight into the table.
            Scalar("INSERT INTO Bookings (ID, BookingNumber, MembNumber, CourtID, CourtName, PlayDay, PlayTime, PlayDateTime, BookingLength, DateMade) " +
                "VALUES (1000, 1000, '1', @court, 'Court B', @day, @start, @start, 60, @day)", "@day", day, "@start", day.AddHours(9), "@court", courtB);

            // No cookies are sent, so the grid is fetched without signing in.
            string page = Callback(null, "dateSelected", day);

            Assert.Contains("<th>Court A</th><th>Court B</th>", page);
            Assert.Equal("Available", Cell(page, "09:00 AM", 1));
            Assert.Equal("Booked", Cell(page, "09:00 AM", 2));
            // The 60-minute booking from 9:00 covers the 09:45 slot but not 10:00.
            Assert.Equal("Booked", Cell(page, "09:45 AM", 2));
            Assert.Equal("Available", Cell(page, "10:00 AM", 2));
            // The next day's 9:00 slot is free, so the grid shows only the chosen day.
            Assert.Equal("Available", Cell(Callback(null, "dateSelected", day.AddDays(1)), "09:00 AM", 2));
        }

        [Fact]
        public void EveryControlThePageScriptInitialisesHasItsElement()
        {
            string page = site.Request("Default.aspx").Text;

            // Takes the second argument of each ASPx.init call whose first argument is null or a
            // quoted word.
            var ids = Regex.Matches(page, @"ASPx\.init\((?:null|""\w+""), ""(\w+)""").Cast<Match>().Select(m => m.Groups[1].Value).ToList();
            // Makes sure the pattern did match, by finding btnPayByCC's control among the ids.
            Assert.Contains(ids, id => page.Contains("ASPx.init(\"btnPayByCC\", \"" + id + "\""));
            Assert.All(ids, id => Assert.Contains("id=\"" + id + "\"", page));
        }

        [Fact]
        public void ABookingOnAFreeSlotIsWrittenAndShowsAsBooked()
        {
            var day = new DateTime(2030, 1, 8);
            var member = Member();

            // Booking 10:00 for 60 minutes fills the slots up to 10:45 and leaves 11:00 free.
            string page = Book(member, day, courtA, "10:00", 60);

            Assert.Equal(1, Bookings(courtA, day));
            Assert.Equal("Booked", Cell(page, "10:45 AM", 1));
            Assert.Equal("Available", Cell(page, "11:00 AM", 1));
            Assert.True(WindowShown(page, 0));
        }

        [Fact]
        public void ABookingThatClashesIsRefused()
        {
            var day = new DateTime(2030, 1, 9);
            var member = Member();
            Book(member, day, courtA, "10:00", 60);

            // 10:30 falls inside the first booking's 10:00 to 11:00, so the second request is
            // refused.
            string page = Book(member, day, courtA, "10:30", 60);

            Assert.Contains("Court A is already booked at that time.", page);
            Assert.Equal(1, Bookings(courtA, day));
            // The same time on court B is accepted, so a clash is checked per court.
            Book(member, day, courtB, "10:30", 60);
            Assert.Equal(1, Bookings(courtB, day));
        }

        /// <summary>
        /// 21:30 plus 60 minutes ends at 22:30, past the 22:00 closing time. The second case names
        /// only an additional player's first name, so the player details are incomplete.
        /// </summary>
        [Theory]
        [InlineData("21:30", "The booking would run past closing time (10:00 PM).")]
        [InlineData("09:00", "Please complete the following information for all additional players:", "ASPxTB4PlayersFName2", "Ann")]
        public void ARequestTheRulesForbidIsRefused(string start, string message, params string[] fields)
        {
            var day = new DateTime(2030, 1, 10);

            string page = Book(Member(), day, courtA, start, 60, fields);

            // The message is escaped because it holds regex characters such as brackets and full
            // stops.
            Assert.Matches("id=\"ctl00_mainContent_ASPxLabelToRequest\"[^>]*>" + Regex.Escape(message) + "<", page);
            Assert.Equal(0, Bookings(courtA, day));
        }

        [Fact]
        public void SavedCardDetailsFillTheCardFormNextTime()
        {
            var member = Member();

            Callback(member, "updateCreditCardDetails", new DateTime(2030, 1, 12), "tbCardName", "C Rio", "tbCity", "Rio Vista", "cbCardYear", "2023");

            // A fresh GET of the page shows that the saved details were stored for the member.
            string page = site.Request("Default.aspx", cookies: member).Text;
            Assert.Matches("name=\"ctl00\\$mainContent\\$tbCardName\" value=\"C Rio\"", page);
            Assert.Matches("name=\"ctl00\\$mainContent\\$tbCity\" value=\"Rio Vista\"", page);
            Assert.Contains("<option value=\"2023\" selected=\"selected\">", page);
        }

        [Fact]
        public void PaymentIsUnpaidUntilTheTestSetsItPaidAndTheReceiptShowsTheBooking()
        {
            var day = new DateTime(2030, 1, 11);
            var member = Member();
            // 08:00 for 90 minutes; the receipt below shows that length and $30.00.
            Book(member, day, courtA, "08:00", 90);
            string checkout = site.Request("UsePayPal.aspx", cookies: member).Text;
            // The token from the checkout page identifies the payment that SetPaid marks as paid.
            string token = Regex.Match(checkout, @"token=([\w-]+)").Groups[1].Value;
            Assert.Contains("not paid", checkout);

            Assert.False(WindowShown(Callback(member, "checkIfPayPalCompleted", day), 1));
            // A card payment with this number is declined and leaves the booking unpaid.
            Assert.Contains("Your card was declined.", Callback(member, "getCreditCardPayment", day, "tbCardNumber", "4111111111111111"));
            Assert.False(Paid(day));

            site.SetPaid(token);
            // Once the token is paid, the check shows the payment selector's window 1 and marks
            // the booking paid.
            Assert.True(WindowShown(Callback(member, "checkIfPayPalCompleted", day), 1));
            Assert.True(Paid(day));

            string receipt = Callback(member, "showReceipt", day);
            Assert.Contains("<tr><th>Court</th><td>Court A</td></tr>", receipt);
            Assert.Contains("<tr><th>Length (minutes)</th><td>90</td></tr>", receipt);
            Assert.Contains("<tr><th>Amount</th><td>$30.00</td></tr>", receipt);
            Assert.Contains("<tr><th>Paid</th><td>Yes</td></tr>", receipt);
        }
    }
}
