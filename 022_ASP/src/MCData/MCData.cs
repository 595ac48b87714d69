/*
 * Declares XPO persistent classes, each built on a session through its constructor. Most hold only
 * mapped properties. EventsParticipants adds two non-persistent properties: one links the
 * participant to its event by copying the event's EventID, the other splits or joins a full name
 * over FirstName and LastName.
 */
using System;
using DevExpress.Xpo;

// The club's persistent classes, with the members that Events.aspx.cs and the grids of
// Events.aspx and AccountDetails.aspx use; each maps to the table of its name, keyed by ID.
namespace MCData
{
    public class ClubEvents : XPObject
    {
        /// <summary>
        /// XPO needs this session constructor to load and save the object.
        /// </summary>
        public ClubEvents(Session session) : base(session) { }

        public int ID { get; set; }
        public int EventID { get; set; }
        public string Title { get; set; }
        public string ShortTitle { get; set; }
        public bool Active { get; set; }
        public bool PublishEvent { get; set; }
        public bool MembersOnly { get; set; }
        public string Organiser { get; set; }
        public string ContactNumber { get; set; }
        public string Colour1 { get; set; }
        public string Colour2 { get; set; }
        public decimal Fee { get; set; }
    }

    public class EventsParticipants : XPObject
    {
        public EventsParticipants(Session session) : base(session) { }

        public int ID { get; set; }
        public int EventID { get; set; }
        ClubEvents events;
        // The event the participant attends: the row its EventID names.
        [NonPersistent]
        public ClubEvents Events
        {
            get { return events; }
            // Only EventID is stored, so the link survives a reload only through that number; the
            // value must not be null because its EventID is read.
            set { events = value; EventID = value.EventID; }
        }
        public string MembNumber { get; set; }
        // The full name a subscription gives (Events.aspx.cs), kept as the first and last names the attendees grid shows.
        [NonPersistent]
        public string Name
        {
            // Trim drops the spare space when LastName is null, so FirstName "X" alone gives "X".
            get { return (FirstName + " " + LastName).Trim(); }
            set
            {
                // Splits at the first space: "X Y Z" gives FirstName "X" and LastName "Y Z"; a
                // name without a space leaves LastName null.
                int space = value.IndexOf(' ');
                FirstName = space < 0 ? value : value.Substring(0, space);
                LastName = space < 0 ? null : value.Substring(space + 1);
            }
        }
        public string FirstName { get; set; }
        public string LastName { get; set; }
        public string ContactNumber { get; set; }
        public DateTime CreatedDate { get; set; }
    }

    public class Player : XPObject
    {
        public Player(Session session) : base(session) { }

        public int ID { get; set; }
        public string MembNumber { get; set; }
        public string FirstName { get; set; }
        public string LastName { get; set; }
        public string MobilePhone { get; set; }
    }

    public class GuestInfo : XPObject
    {
        public GuestInfo(Session session) : base(session) { }

        public int ID { get; set; }
        public string MembNumber { get; set; }
        public string FirstName { get; set; }
        public string LastName { get; set; }
        public string ContactNumber { get; set; }
        public string EmailAddress { get; set; }
    }

    public class Documents : XPObject
    {
        public Documents(Session session) : base(session) { }

        public int ID { get; set; }
        public string Type { get; set; }
        public string DocName { get; set; }
        public string DocType { get; set; }
        public string Guest { get; set; }
    }

    public class acctTransactions : XPObject
    {
        public acctTransactions(Session session) : base(session) { }

        public int ID { get; set; }
        public int TranID { get; set; }
        public DateTime TranDate { get; set; }
        public string ACNumber { get; set; }
        /// <summary>
        /// Payments are saved negative by AccountDetails, so summing Amount gives what the account
        /// owes.
        /// </summary>
        public decimal Amount { get; set; }
        public string Category { get; set; }
        public string Description { get; set; }
    }
}
