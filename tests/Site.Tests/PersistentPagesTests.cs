/*
 * Helpers post to each page as a signed-in member and read results back from the HTML or the
 * database. Booking writes a 60-minute booking on court id 1 under the next free booking number.
 * Callback and WindowShown work for any page and popup. PayByCard fills AccountDetails' card form.
 * The tests cover listing and cancelling reservations, handing a reservation to PayPal, the
 * account view with declined and approved card payments, and subscribing to events.
 */
using System;
using System.IO;
using System.Linq;
using System.Net;
using System.Text.RegularExpressions;
using Xunit;

namespace Site.Tests
{
    // The pages on the persistent objects (MyReservations, AccountDetails, Events) through the running site, for a
    // signed-in member; the rows they start from are put in the database directly.
    public class PersistentPagesTests : IClassFixture<RunningSite>
    {
        readonly RunningSite site;

        /// <summary>
        /// IClassFixture gives every test in the class the same RunningSite instance.
        /// </summary>
        public PersistentPagesTests(RunningSite site) { this.site = site; }

        object Scalar(string sql, params object[] parameters) => site.Scalar(sql, parameters);

        static string Form(params string[] pairs) => RunningSite.Form(pairs);

        // A new member, signed in: the cookies of the visit and the membership number.
        (CookieContainer Cookies, string Number) Member() => site.NewMember();

        // A page's callback panel, with the page's fields (names without the content prefix).
        string Callback(CookieContainer cookies, string page, string argument, params string[] fields) =>
            site.Request(page, cookies: cookies, form: Form(new[] { "__EVENTTARGET", "ctl00$mainContent$ASPxCallbackPanel1", "__EVENTARGUMENT", argument }
                .Concat(fields.Select((f, i) => i % 2 == 0 ? "ctl00$mainContent$" + f : f)).ToArray())).Text;

        static bool WindowShown(string page, string popup, int index) =>
            Regex.IsMatch(page, "id=\"ctl00_mainContent_" + popup + "_W" + index + "\" class=\"dxpcWindow\">");

        int Booking(string member, string court, DateTime start)
        {
            // COALESCE makes the first number 1 on an empty table.
            int number = Convert.ToInt32(Scalar("SELECT COALESCE(MAX(BookingNumber), 0) + 1 FROM Bookings"));
            // PlayDay takes the date part of the start, and DateMade is set equal to the start.
            Scalar("INSERT INTO Bookings (BookingNumber, MembNumber, CourtID, CourtName, PlayDay, PlayTime, PlayDateTime, BookingLength, DateMade) " +
                "VALUES (@n, @m, 1, @c, @day, @start, @start, 60, @start)", "@n", number, "@m", member, "@c", court, "@day", start.Date, "@start", start);
            return number;
        }

        [Fact]
        public void AMemberListsTheirReservationsAndCancelsOne()
        {
            var (cookies, number) = Member();
            // One booking 3 days ahead and one 3 days past for this member, and one upcoming
            // booking for another member.
            int upcoming = Booking(number, "Upcoming Court", DateTime.Now.AddDays(3));
            Booking(number, "Expired Court", DateTime.Now.AddDays(-3));
            int others = Booking("someone else", "Other Court", DateTime.Now.AddDays(3));

            string page = site.Request("MyReservations.aspx", cookies: cookies).Text;
            Assert.Contains("Upcoming Court", page);
            Assert.DoesNotContain("Expired Court", page);
            Assert.DoesNotContain("Other Court", page);
            Assert.Contains("CancelBooking(\\u0027" + upcoming + "\\u0027)", page);

            // Posting the show-all box as "on" with an empty event target lists past bookings too.
            Assert.Contains("Expired Court", site.Request("MyReservations.aspx", cookies: cookies,
                form: Form("__EVENTTARGET", "", "ctl00$mainContent$checkBoxShowAll", "on")).Text);

            // Cancelling shows the Popup's window 1, drops the row from the page and deletes the
            // booking from the database.
            page = Callback(cookies, "MyReservations.aspx", "btnCancelReservationClick|" + upcoming);
            Assert.True(WindowShown(page, "Popup", 1));
            Assert.DoesNotContain("Upcoming Court", page);
            Assert.Null(Scalar("SELECT ID FROM Bookings WHERE BookingNumber = @n", "@n", upcoming));

            // another member's booking is not theirs to cancel
            Callback(cookies, "MyReservations.aspx", "btnCancelReservationClick|" + others);
            Assert.NotNull(Scalar("SELECT ID FROM Bookings WHERE BookingNumber = @n", "@n", others));
        }

        [Fact]
        public void PayNowHandsTheReservationsOrderToPayPal()
        {
            var (cookies, number) = Member();
            // A 60-minute booking 5 days ahead appears on the PayPal checkout as $20.00, not paid.
            int booking = Booking(number, "Court To Pay", DateTime.Now.AddDays(5));

            Assert.True(WindowShown(Callback(cookies, "MyReservations.aspx", "btnPayNowClick|" + booking), "Popup", 1));
            string checkout = site.Request("UsePayPal.aspx", cookies: cookies).Text;

            Assert.Contains("Court To Pay", checkout);
            Assert.Contains("$20.00: not paid", checkout);
        }

        /// <summary>
        /// The amount is posted as given, with or without a dollar sign. The expiry date is
        /// 06/2014.
        /// </summary>
        string PayByCard(CookieContainer cookies, string amount, string card) =>
            Callback(cookies, "AccountDetails.aspx", "getCreditCardPayment", "tbAmount", amount, "tbCardName", "Calle Rio", "tbCardNumber", card,
                "cbCardMonth", "06", "cbCardYear", "2014", "tbCardCVV", "123");

        [Fact]
        public void AMemberSeesTheirAccountAndACardPaymentIsDeclined()
        {
            var (cookies, number) = Member();
            // A 45.50 fee for this member and a 99 fee for someone else. Only the first is listed
            // and counted in the balance.
            Scalar("INSERT INTO acctTransactions (TranDate, ACNumber, Amount, Category, Description) VALUES (@d, @a, 45.5, 'Fee', 'Court hire')",
                "@d", new DateTime(2030, 2, 1), "@a", number);
            Scalar("INSERT INTO acctTransactions (TranDate, ACNumber, Amount, Category, Description) VALUES (@d, 'someone else', 99, 'Fee', 'Not theirs')",
                "@d", new DateTime(2030, 2, 1));

            string page = site.Request("AccountDetails.aspx", cookies: cookies).Text;
            // The transaction date is shown in the form Feb 01, 2030.
            Assert.Contains("<td>Feb 01, 2030</td><td>", page);
            Assert.Contains("Court hire", page);
            Assert.DoesNotContain("Not theirs", page);
            Assert.Contains("outstanding balance is $45.50", page);

            // The declined card gets the payment selector's window 3 and adds no transaction, so
            // the count stays at 1.
            page = PayByCard(cookies, "$20.00", "4000000000000002");
            Assert.True(WindowShown(page, "PaymentSelector", 3));
            Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM acctTransactions WHERE ACNumber = @a", "@a", number));
        }

        [Fact]
        public void AnApprovedCardPaymentIsRecordedWithItsReceipt()
        {
            var (cookies, number) = Member();
            // The ticks have 18 digits at present, so Substring(6) keeps 12 and the card number
            // has 16 digits. Each run gets its own number for SetPaid to approve.
            string card = "4111" + DateTime.Now.Ticks.ToString().Substring(6);
            site.SetPaid(card);

            // An amount of 0.50 gets window 0 rather than the receipt window 4.
            Assert.True(WindowShown(PayByCard(cookies, "0.50", card), "PaymentSelector", 0));
            string page = PayByCard(cookies, "$20.00", card);

            Assert.True(WindowShown(page, "PaymentSelector", 4));
            Assert.Contains("<th>Account</th><td>" + number + "</td>", page);
            // The balance may show as a minus sign or in brackets, with an optional currency
            // symbol written as an entity.
            Assert.Matches("outstanding balance is (-|\\()[^<\\d]*(&#\\d+;)?20\\.00", page);
            // The payment is stored as a negative amount, so this member's transactions sum to
            // -20.
            Assert.Equal(-20.0, Convert.ToDouble(Scalar("SELECT SUM(Amount) FROM acctTransactions WHERE ACNumber = @a", "@a", number)));
        }

        [Fact]
        public void AMemberSubscribesToAnEventAndLeavesIt()
        {
            var (cookies, number) = Member();
            // The Player row gives the member the name that the participant list and the mail
            // show.
            Scalar("INSERT INTO Player (MembNumber, FirstName, LastName, MobilePhone) VALUES (@m, 'Calle', 'Rio', '555 0100')", "@m", number);
            int eventId = Convert.ToInt32(Scalar("SELECT COALESCE(MAX(EventID), 0) + 1 FROM ClubEvents"));
            Scalar("INSERT INTO ClubEvents (EventID, Title, Active, PublishEvent, Organiser, Fee) VALUES (@e, 'Summer Doubles', 1, 1, 'Bob', 15)", "@e", eventId);
            // Takes the next EventID after the published event; an unpublished event must stay off
            // the page.
            Scalar("INSERT INTO ClubEvents (EventID, Title, Active, PublishEvent, Organiser, Fee) VALUES (@e, 'Unpublished Draft', 1, 0, 'Bob', 0)", "@e", eventId + 1);
            // A document of somebody else's, which the subscription leaves alone.
            Scalar("INSERT INTO Documents (Type, DocName, DocType, Guest) VALUES ('Doc', 'terms', 'txt', 'G0001')");
            string document = Path.Combine(site.DataDirectory, "..", "Documents", "terms.txt");
            Directory.CreateDirectory(Path.GetDirectoryName(document));
            File.WriteAllText(document, "terms");

            var (status, page, _) = site.Request("Events.aspx", cookies: cookies);
            Assert.Equal(HttpStatusCode.OK, status);
            Assert.Contains("<td>Summer Doubles</td>", page);
            Assert.DoesNotContain("Unpublished Draft", page);

            // For a member who is not yet subscribed, the subscribe button answers with
            // cpakeSubscribeEvent, and confirming then adds the participant.
            Assert.Contains("\"cpakeSubscribeEvent\":\"a\"", Callback(cookies, "Events.aspx", "btnSubscribeClickEvent|" + eventId));
            page = Callback(cookies, "Events.aspx", "btnSubscribeConfirmedClickEvent");
            Assert.Contains("<td>Calle</td><td>Rio</td>", page);
            Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM EventsParticipants WHERE EventID = @e AND MembNumber = @m", "@e", eventId, "@m", number));
            // Some file in the mail folder must hold the subscription notice.
            Assert.Contains(Directory.GetFiles(site.MailFolder).Select(File.ReadAllText), m => m.Contains("Calle Rio has just subscribed to Summer Doubles"));
            Assert.True(File.Exists(document));

            // Now that the member is a participant, the same button answers with
            // cpakeUnSubscribeEvent instead.
            Assert.Contains("\"cpakeUnSubscribeEvent\":\"a\"", Callback(cookies, "Events.aspx", "btnSubscribeClickEvent|" + eventId));
            page = Callback(cookies, "Events.aspx", "btnUnSubscribeClickEvent");
            Assert.DoesNotContain("<td>Calle</td><td>Rio</td>", page);
            Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM EventsParticipants WHERE EventID = @e", "@e", eventId));
        }

        [Fact]
        public void AMemberWhoIsNoPlayerIsToldTheyAreNotSubscribed()
        {
            // No Player row is written, so the member is not a player.
            var (cookies, _) = Member();
            int eventId = Convert.ToInt32(Scalar("SELECT COALESCE(MAX(EventID), 0) + 1 FROM ClubEvents"));
            Scalar("INSERT INTO ClubEvents (EventID, Title, Active, PublishEvent, Organiser, Fee) VALUES (@e, 'Open Day', 1, 1, 'Bob', 0)", "@e", eventId);

            string page = Callback(cookies, "Events.aspx", "btnSubscribeClickEvent|" + eventId);

            Assert.Contains("\"cpakeConfirmSubscribe\":\"a\"", page);
            Assert.Contains("You are not subscribed to this event.", page);
        }
    }
}
