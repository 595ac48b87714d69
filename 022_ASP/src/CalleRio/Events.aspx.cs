/*
 * Code-behind for an events page that lets the member identified by Session["TortaTra"] look up,
 * join or leave published club events through one callback panel. A grid lists the events and has
 * a detail grid of attendees. The grid and the session share the chosen event's id: a subscribe
 * click stores it in Session["SelectedEventRow"], and the unsubscribe and confirm commands later
 * read it back. The outcome goes to client script as flags in the panel's JSProperties. A
 * confirmed subscription saves a participant record, deletes stored document files for that
 * member, and emails a notice.
 */
using System;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Web.UI.HtmlControls;
using System.Drawing;
using DevExpress.Xpo;
using System.Net.Mail;
using System.IO;
using DevExpress.Xpo.DB;
using DevExpress.Data.Filtering;
using System.Security.Cryptography;

namespace CalleRio
{
    public partial class Events : System.Web.UI.Page
    {
        /// <summary>
        /// Set only for the current request; the value is copied into Session["SelectedEventRow"]
        /// so later callbacks can reuse it.
        /// </summary>
        int SelectedEventRow;

        /// <summary>
        /// Bolds each data row whose EventID text equals Session["SelectedEventAttendeesRow"]; if
        /// that session value is missing or not a string, the "as string" cast gives null and no
        /// row is bolded.
        /// </summary>
        protected void EventsGridView_HtmlRowCreated(object sender, DevExpress.Web.ASPxGridView.ASPxGridViewTableRowEventArgs e)
        {
            if (e.RowType == DevExpress.Web.ASPxGridView.GridViewRowType.Data)
            {
                string rowID = ((DevExpress.Web.ASPxGridView.ASPxGridView)sender).GetRowValuesByKeyValue(e.KeyValue, "EventID").ToString();
                if (rowID == Session["SelectedEventAttendeesRow"] as string)
                    e.Row.Font.Bold = true;
            }
        }

        protected void gvAttendees_BeforePerformDataSelect(object sender, EventArgs e)
        {
            // Runs on the detail grid before it selects data, recording the key of the master
            // event row it is expanded under.
            Session["SelectedEventID"] = ((DevExpress.Web.ASPxGridView.ASPxGridView)sender).GetMasterRowKeyValue();
        }

        protected void ASPxCallbackPanel1_Callback(object source, DevExpress.Web.ASPxClasses.CallbackEventArgsBase e)
        {
            // The parameter has the form "command|argument", for example
            // "btnSubscribeClickEvent|12". Only the subscribe click reads the second part, and it
            // throws if that part is absent.
            string[] parameters = e.Parameter.Split('|');
            if (parameters[0] == "btnSubscribeClickEvent")
            {
                // get the id 
                SelectedEventRow = Convert.ToInt32(parameters[1]);

                // Only events that are both Active and PublishEvent qualify; for any other id the
                // callback returns without setting a client flag.
                var listedEvents = new XPCollection<MCData.ClubEvents>(new UnitOfWork { },
                                                            new BinaryOperator("EventID", SelectedEventRow) &
                                                            new BinaryOperator("Active", true) &
                                                            new BinaryOperator("PublishEvent", true));
                if (listedEvents.Count == 0)
                    return;

                // Later unsubscribe and confirm callbacks cast this value straight to int, so they
                // throw if this step never ran in the session.
                Session.Add("SelectedEventRow", SelectedEventRow);

                // check if the person is already subscribed
                var dc = new XPCollection<MCData.EventsParticipants>(new UnitOfWork { });
                var filter = new BinaryOperator("MembNumber", Session["TortaTra"]) &   // memb number
                                                                new BinaryOperator("EventID", SelectedEventRow);
                dc.Filter = filter;
                // check if person is a player or a 3rd party
                var PlayerList = new XPCollection<MCData.Player>(new UnitOfWork { });
                var matchID = new XPCollection<MCData.Player>(new UnitOfWork { }, PlayerList.Criteria & new BinaryOperator("MembNumber", Session["TortaTra"]));

                // Members without a Player record get the confirm-subscribe message and return
                // before the existing-subscription check runs.
                if (matchID.Count == 0)
                {
                    ASPxLabelConfirmSubscribe.Text = "You are not subscribed to this event.<br/>" +
                                                     "Please select the event, and any item from the Edit menu to subscribe.";

                    // Client script reads the presence of these cp properties; the value "a"
                    // itself carries no meaning.
                    ASPxCallbackPanel1.JSProperties["cpakeConfirmSubscribe"] = "a";
                    return;
                }


                // Picks which popup the client opens: unsubscribe when a participant row already
                // exists, subscribe otherwise.
                if (dc.Count > 0)
                    // person is already subscribed
                    ASPxCallbackPanel1.JSProperties["cpakeUnSubscribeEvent"] = "a";

                else
                    ASPxCallbackPanel1.JSProperties["cpakeSubscribeEvent"] = "a";
            }


            if (parameters[0] == "btnUnSubscribeClickEvent")
            {
                var dc = new XPCollection<MCData.EventsParticipants>(new UnitOfWork { });
                int iEventID = (int)Session["SelectedEventRow"];

                var filter = new BinaryOperator("MembNumber", Session["TortaTra"]) &   // memb number
                                                                new BinaryOperator("EventID", iEventID);
                dc.Filter = filter;

                // Only the first matching participant row is deleted, and it is committed on the
                // collection's own unit of work.
                if (dc.Count > 0)
                {
                    dc[0].Delete();
                    dc.Session.CommitTransaction();
                }


                EventsGridview.Selection.UnselectAll();
                // FindDetailRowTemplateControl returns null when that event's detail row is not
                // currently rendered, so the attendee grid is refreshed only if it is open.
                var gvAttendees = EventsGridview.FindDetailRowTemplateControl(EventsGridview.FindVisibleIndexByKeyValue(iEventID), "gvAttendees") as DevExpress.Web.ASPxGridView.ASPxGridView;
                if (gvAttendees != null)
                {
                    gvAttendees.Selection.UnselectAll();
                    gvAttendees.DataBind();
                }
            }

            if (parameters[0] == "btnSubscribeConfirmedClickEvent")
            {


                int iID = (int)Session["SelectedEventRow"];
                // The event is checked again for being active and published, since it may have
                // changed since the first click.
                var dc = new XPCollection<MCData.ClubEvents>(new UnitOfWork { },
                                                            new BinaryOperator("EventID", iID) &
                                                            new BinaryOperator("Active", true) &
                                                            new BinaryOperator("PublishEvent", true));
                if (dc.Count == 0)
                    return;
                // Created in the event collection's session, so that referencing dc[0] and the
                // commit at save time use the same unit of work.
                MCData.EventsParticipants attend = new MCData.EventsParticipants(dc.Session);
                attend.Events = dc[0];
                attend.MembNumber = (string)Session["TortaTra"];

                var PlayerList = new XPCollection<MCData.Player>(new UnitOfWork { });
                var matchID = new XPCollection<MCData.Player>(new UnitOfWork { }, PlayerList.Criteria & new BinaryOperator("MembNumber", Session["TortaTra"]));

                if (matchID.Count > 0)
                {
                    // Players supply their name and mobile number. Their "Doc" document files are
                    // then removed from disk, but the Documents records stay in place.
                    attend.Name = matchID[0].FirstName + " " + matchID[0].LastName;
                    attend.ContactNumber = matchID[0].MobilePhone;

                    var dcd = new XPCollection<MCData.Documents>(new UnitOfWork { },
                                                                  new BinaryOperator("Type", "Doc")
                                                       & new BinaryOperator("Guest", Session["TortaTra"]));



                    string documentPathName;
                    int iDocCount = dcd.Count;
                    for (int j = 0; j < iDocCount; j++)
                    {
                        // For example, DocName "cv" with DocType "pdf" maps to the app's Documents
                        // folder plus "cv.pdf"; missing files are skipped.
                        documentPathName = Request.MapPath("Documents/") + dcd[j].DocName + "." +
                                                                          dcd[j].DocType;
                        if (File.Exists(documentPathName))
                        {
                            File.Delete(documentPathName);
                        }
                    }
                }
                else
                {
                    // guest
                    var dcg = new XPCollection<MCData.GuestInfo>(new UnitOfWork { },
                                                                  new BinaryOperator("MembNumber", Session["TortaTra"]));
                    if (dcg.Count > 0)
                    {
                        attend.Name = dcg[0].FirstName + " " + dcg[0].LastName;


                        // Only a null contact number falls back to the email address; an empty
                        // string is kept as it is.
                        if (dcg[0].ContactNumber == null)
                            attend.ContactNumber = dcg[0].EmailAddress;
                        else
                            attend.ContactNumber = dcg[0].ContactNumber;

                        // The guest record is deleted and committed in its own unit of work, which
                        // happens before the participant is saved.
                        dcg[0].Delete();
                        dcg.Session.CommitTransaction();

                        var dcd = new XPCollection<MCData.Documents>(new UnitOfWork { },
                                                                      new BinaryOperator("Type", "Doc")
                                                           & new BinaryOperator("Guest", Session["TortaTra"]));


                        string documentPathName;
                        int iDocCount = dcd.Count;
                        for (int j = 0; j < iDocCount; j++)
                        {
                            documentPathName = Request.MapPath("Documents/") + dcd[j].DocName + "." +
                                                                              dcd[j].DocType;
                            if (File.Exists(documentPathName))
                            {
                                File.Delete(documentPathName);
                            }
                        }
                    }
                }



                attend.CreatedDate = DateTime.Now;

                attend.Save();
                // Commits the participant's unit of work; the notification below is sent only
                // after this succeeds.
                attend.Session.CommitTransaction();

                string sMsg;
                string pass = "SMTP_PASSWORD_PLACEHOLDER";
                // The client comes from SiteMail.Client() and then gets explicit credentials and
                // SSL, replacing any default credentials.
                SmtpClient smtpClient = SiteMail.Client();
                smtpClient.UseDefaultCredentials = false;
                smtpClient.Credentials = new System.Net.NetworkCredential("events.mailer@club.example", pass);


                smtpClient.EnableSsl = true;

                // For example, "Ann Lee has just subscribed to Summer Cup"; if the guest branch
                // found no record, Name stays unset.
                sMsg = attend.Name + " has just subscribed to " + dc[0].Title;

                MailMessage msg = new MailMessage();
                msg.To.Add("enquiries@club.example");
                msg.From = new MailAddress("events.mailer@club.example");

                msg.Body = sMsg;
                msg.Subject = "Event Subscription";
                // Sent synchronously; a send failure throws out of the callback even though the
                // subscription is already committed.
                smtpClient.Send(msg);
            }




        }

        protected void Page_Load(object sender, EventArgs e)
        {
            // The check runs only on the first GET, so callbacks and postbacks are not redirected;
            // any Session["ClubEvents"] value other than "E", including null, sends the user to
            // Welcome.aspx.
            if (!IsPostBack)
            {
                if ((string)Session["ClubEvents"] != "E")
                {
                    Response.Redirect("Welcome.aspx");
                }
            }
        }

    }

}
