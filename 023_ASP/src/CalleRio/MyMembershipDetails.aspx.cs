/*
 * Serves a signed-in member's membership page: Page_Load loads the member's contact details and
 * expiry date from the database, fills the form, and decides whether the renewal button is
 * offered. Callbacks to ASPxCallbackPanel1 then branch on the parameter string into fee
 * calculation, choosing a payment method, card capture handed to a separate payment page through
 * Session, a debit against the member's account, a basket hand-off through ProcessPayPal, or a
 * details update. Page_Load runs before the callback handler in the same request, so the public
 * fields it sets are the values the handlers read. Helper methods count sub-members, confirm a
 * renewal inside a database transaction, keep the basket in Session as XML, and build a receipt
 * email.
 */
using System;
using System.Linq;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Security.Cryptography;
using DevExpress.Web.ASPxEditors;
using DevExpress.Data.Linq;
using System.Data.Linq;
using System.Data;
using System.Configuration;
using System.Web.Configuration;
using DevExpress.Web.ASPxClasses;
using System.Net.Mail;
using System.Web.Security;
using System.IO;
using System.Text;
using System.Xml;
using DevExpress.Xpo;
using DevExpress.Xpo.DB;
using DevExpress.Xpo.Metadata;
using DevExpress.Xpo.DB.Exceptions;
using DevExpress.Xpo.Logger;
using DevExpress.Xpo.Logger.Transport;

namespace CalleRio
{
    public partial class MyMembershipDetails : System.Web.UI.Page
    {
        /// <summary>
        /// Fee given to the basket item. Only the renewMembership branch sets it, starting from a
        /// base of 2900 while the label for that case shows $29.00.
        /// </summary>
        public decimal PayPalAmount;
        /// <summary>
        /// Read from Session["SubId"] in Page_Load and passed to _membCount, which counts the
        /// sub-member rows for that id.
        /// </summary>
        public int _mySubId;
        /// <summary>
        /// Parts of the stored expiry date. Page_Load fills them, and both Page_Load and the
        /// callback compare them with the current month and year.
        /// </summary>
        public int _currentMembYear, _currentMembMonth, _currentMembDay;
        public DateTime _currentMembExpiry;
        /// <summary>
        /// _receiveEmail is set by _confirmTransaction to 1 or 0 from the stored flag. membCount is
        /// set by _membCount.
        /// </summary>
        public int _newMembYear, _newMembMonth, _newMembDay, _receiveEmail, membCount;
        /// <summary>
        /// _memberIDString is the member id read back from the database and is bound to later
        /// member-id parameters typed Int, so the string is converted when the command executes.
        /// _mTocken holds the stored token, _ticketID is the token that _confirmTransaction writes,
        /// and _notify sets _sendTo as the mail recipient.
        /// </summary>
        public String _memberIDString, _todaysDateString, _ticketID, _mTocken, _sendTo;

        
        /// <summary>
        /// Loads the member's details on every request, including callbacks, so the fields the
        /// callback handler reads are filled before it runs.
        /// </summary>
        protected void Page_Load(object sender, EventArgs e)
        {
            // A missing or zero member id sends the visitor to index.aspx. Response.Redirect ends
            // the response, so the data load and the callback handlers do not run in that case.
            if (HttpContext.Current.Session["MemberId"] == null || (int)HttpContext.Current.Session["MemberId"] == 0)
            {
                Response.Redirect("index.aspx");
            }
            else
            {
                int _myUserID = (int)Session["MemberId"];
                // Session["SubId"] must hold a boxed int for this cast to succeed.
                _mySubId = (int)Session["SubId"];

                // The three cache calls give the response an expiry in the past and forbid storing
                // it, so browsers and proxies fetch it again each time.
                Response.Cache.SetExpires(DateTime.Now.AddMinutes(-1));
                Response.Cache.SetCacheability(HttpCacheability.NoCache);
                Response.Cache.SetNoStore();

                System.Data.SqlClient.SqlConnection scn;
                System.Data.SqlClient.SqlCommand cmd;
                System.Data.SqlClient.SqlDataReader sqlReader;
                String stringCN;

                // Open Connection
                stringCN = WebConfigurationManager.ConnectionStrings["Dortarel Resources"].ConnectionString;
                scn = new System.Data.SqlClient.SqlConnection(stringCN);


                cmd = new System.Data.SqlClient.SqlCommand();

                // The comma join, with the id condition on both tables, pairs the member row with
                // its membership details row.
                cmd.CommandText = "SELECT * FROM tblMembers, tblGALVOVELMembershipDetails WHERE tblMembers.intMemberID = @memberID AND tblGALVOVELMembershipDetails.intMemberId = @memberID;";
                cmd.Parameters.Add("@memberID", System.Data.SqlDbType.Int);
                cmd.Parameters["@memberID"].Value = _myUserID;
                cmd.Connection = scn;

                scn.Open();
                sqlReader = cmd.ExecuteReader();
                // Assumes the join returns a row. If it returns none, reading the columns below
                // throws instead of showing empty fields.
                sqlReader.Read();

                ASPxLabelFullName.Text = sqlReader["txtFirstName"].ToString() + " " + sqlReader["txtLastName"].ToString();
                tbStreetNumber.Text = sqlReader["strStreetNumber"].ToString();
                tbStreetName.Text = sqlReader["strStreetName"].ToString();
                tbSuburb.Text = sqlReader["strTownSuburb"].ToString();
                tbPostCode.Text = sqlReader["intPostCode"].ToString();
                tbContactNumber.Text = sqlReader["intContactNumber"].ToString();
                tbHomeNumber.Text = sqlReader["intHomeNumber"].ToString();
                tbEmail.Text = sqlReader["strEmailAddress"].ToString();
                // Keeps the first ten characters of the date's text form. For a culture whose
                // short date has a two-digit day and month and a four-digit year, that is the date
                // without the time. The text must have at least ten characters.
                lblMembershipExpiresDT.Text = sqlReader["dtmGALVOVELExpiringDate"].ToString().Substring(0, 10);
                // The stored flag converts to 0 or 1, so the first list item stands for false and
                // the second for true. btnUpdate_Click writes the index back in the same way.
                ASPxRadioButtonList1.SelectedIndex = Convert.ToInt32(sqlReader["blnReceiveEmail"]);

                _memberIDString = sqlReader["intMemberId"].ToString();

               String membershipExpiryDate = sqlReader["dtmGALVOVELExpiringDate"].ToString().Substring(0, 10);

                // The ten-character text is parsed with the current culture, so the same culture
                // must both format and parse it for the parts below to be right.
                _currentMembExpiry = Convert.ToDateTime(membershipExpiryDate);
                _currentMembYear = _currentMembExpiry.Year;
               _currentMembMonth = _currentMembExpiry.Month;
                _currentMembDay = _currentMembExpiry.Day;

                _mTocken = sqlReader["mToken"].ToString();

                _todaysDateString = System.DateTime.Now.ToString("dd-MM-yyyy");

                scn.Close();

                // Renewal is offered when the expiry falls in the current year, in this month or
                // later, but no more than three months ahead. For example, in March (month 3) an
                // expiry in July (7 > 6) disables the button, while June (6) offers renewal. An
                // expiry in any other year, earlier or later, takes the expired branch.
                if (_currentMembYear == System.DateTime.Now.Year && _currentMembMonth >= System.DateTime.Now.Month)
                {


                    if (_currentMembMonth > (System.DateTime.Now.Month + 3))
                    {
                        ASPxBtnMembRenewal.Enabled = false;
                        ASPxBtnMembRenewal.Text = "No Renewal Required";

                        ASPxCallbackPanel1.ShowLoadingPanelImage = false;
                        ASPxCallbackPanel1.LoadingPanelText = "Your membership has not yet expired.<br />No need to renew your membership yet.";
                    }
                    else
                    {
                        ASPxBtnMembRenewal.Text = "Renew Membership Now";

                    }

                
                }
                else
                {
                    // Covers an expiry earlier in the current year or in any other year. The
                    // button stays enabled and the panel text reports expiry.
                    ASPxBtnMembRenewal.Text = "Renew Membership Now";
                    ASPxCallbackPanel1.ShowLoadingPanelImage = false;
                    ASPxCallbackPanel1.LoadingPanelText = "Your membership has expired.<br />Please renew your membership.";
                }

            }
        }

        /// <summary>
        /// The parameter string chosen on the client picks one branch per callback. Page_Load has
        /// already filled the expiry parts and _memberIDString for this request.
        /// </summary>
        protected void ASPxCallbackPanel1_Callback(object sender, DevExpress.Web.ASPxClasses.CallbackEventArgsBase e)
        {
            // This branch matches any parameter containing the text, while the others need an
            // exact match.
            if (e.Parameter.Contains("renewMembership"))
            {
                ASPxPopupControlPaymentSelector.ShowOnPageLoad = true;

                ASPxButtonPayByAccount.Enabled = true;
                ASPxButtonPayByCC.Enabled = true;
                
                ASPxLabelRenewalAmount.ForeColor = System.Drawing.Color.Black;
                ASPxLabelRenewalAmount.Font.Bold = false;
                // Fills membCount before the fee branches below read it.
                _membCount(_mySubId); 


                    // This month test is made before the year test and without it, so whenever it
                    // holds it hides the selector and skips the fee, whatever year the expiry is
                    // in.
                    if (_currentMembMonth > (System.DateTime.Now.Month + 3))
                    {
                        ASPxPopupControlPaymentSelector.ShowOnPageLoad = false;
                        ASPxCallbackPanel1.LoadingPanelText = "Your membership has not yet expired.<br />No need to renew your membership yet.";
                    }
                    else if (_currentMembYear == System.DateTime.Now.Year && _currentMembMonth >= System.DateTime.Now.Month)
                    {
                        // With no sub-members the fee is the base of 2900. With some, 220 is taken
                        // off for each one, so two sub-members give 2900 - 440 = 2460, which the
                        // label formats as "2460.00" after the dollar sign.
                        if (membCount ==  0)
                        {
                            PayPalAmount = Convert.ToDecimal(2900.00);
                            ASPxLabelRenewalAmount.Text = "Your renewal fee is $29.00";
                        }
                        else if (membCount > 0)
                        {
                            PayPalAmount = Convert.ToDecimal((2900.00) - (membCount * 220.00));
                            ASPxLabelRenewalAmount.Text = "Your renewal fee is $" + PayPalAmount.ToString("0.00"); ;
                        }

                    }
                    else
                    {
                        // Expiries outside the current year, or earlier than this month, pay the
                        // base fee with no reduction.
                        PayPalAmount = Convert.ToDecimal(2900.00);
                        ASPxLabelRenewalAmount.Text = "Your renewal fee is $29.00";
                    }
            }
            else if (e.Parameter == "payPalSelected")
            {
                // Choosing this method disables both other payment buttons. The payPalPayment
                // branch later reads the disabled account button to tell that a method was chosen.
                ASPxButtonPayByAccount.Enabled = false;
                ASPxButtonPayByCC.Enabled = false;
                ASPxBtnMembRenewal.Enabled = true;
            }
            else if (e.Parameter == "chargeCreditCard")
            {
                // Hides the billing-address labels and boxes, so only the card fields stay in
                // view.
                StreetAddress.Visible = false;
                tbStreetAddress.Visible = false;
                lblCity.Visible = false;
                tbCity.Visible = false;
                lblState.Visible = false;
                tbState.Visible = false;
                ASPxLabel1.Visible = false;
                ASPxTextBox1.Visible = false;
                lblCountry.Visible = false;
                tbCountry.Visible = false;
                lblEmail.Visible = false;
                tbEmailAddress.Visible = false;
                lblPhone.Visible = false;
                ASPxTextBox2.Visible = false;

                ASPxBtnMembRenewal.Enabled = false;
                // The card window opens only when the card button's client click script contains
                // the chargeCreditCard text.
                if ((ASPxButtonPayByCC.ClientSideEvents.Click.Contains("chargeCreditCard")))
                {
                    ASPxPopupControlPaymentSelector.ShowOnPageLoad = false;
                    ASPxPopupControlPaymentSelector.Windows.FindByName("windowGetCreditCardDetails").ShowOnPageLoad = true;
                }
            }
            else if (e.Parameter == "getCreditCardPayment")
            {
                // Copies the card and billing entries into Session, where
                // SecurePayMembershipPayment.aspx can read them after the redirect.
                Session["CardName"] = tbCardName.Text;
                Session["CardNumber"] = tbCardNumber.Text;

                // The month list is zero-based, so adding 1 gives the calendar month number: the
                // first item gives 1.
                Session["CardMonth"] = cbCardMonth.SelectedIndex + 1;
                Session["CardYear"] = cbCardYear.Text;
                Session["CardCVV"] = tbCardCVV.Text;
                Session["StreetAddress"] = tbStreetAddress.Text;
                Session["CPCity"] = tbCity.Text;
                Session["CPState"] = tbState.Text;
                Session["CPPostCode"] = ASPxTextBox1.Text;
                Session["CPCountry"] = tbCountry.Text;
                Session["CPEmailAddress"] = tbEmailAddress.Text;
                Session["CPPhoneNumber"] = ASPxTextBox2.Text;
                Session["CPContext"] = "mymembershipdetails"; 
                ASPxPopupControlPaymentSelector.Windows.FindByName("windowGetCreditCardDetails").ShowOnPageLoad = false;
                string returnUrl = Request.Url.AbsolutePath;  
                ASPxPopupControlPaymentSelector.Windows.FindByName("windowPayWithPayPal").ShowOnPageLoad = true;
                Session["XmlFile"] = "MmbsRenewalFormData.xml";
                Session["PayTerminal"] = "SmartConnect";
                // The amount passed on is the fixed string, not PayPalAmount.
                Session["Amount"] = "29.00";
                Session["Context"] = "Membership";
                Session["Action"] = "purchase";
                // Session["MemberId"] and Session["SubId"] are replaced with the member id string
                // and an empty string before the redirect.
                Session["MemberId"] = _memberIDString;
                Session["SubId"] = "";
                // The current page path is kept as the return address for the payment page.
                Session["ReturnUrl"] = returnUrl;

                Response.Redirect("SecurePayMembershipPayment.aspx");
            }
            else if (e.Parameter == "chargeAccount")
            {
                // Renews from the member's account balance, which is the sum of that member's rows
                // in the transaction table.
                System.Data.SqlClient.SqlConnection scn;
                System.Data.SqlClient.SqlCommand cmd, cmd1;
                System.Data.SqlClient.SqlDataReader sqlReader;
                String stringCN;

                // Open Connection
                stringCN = WebConfigurationManager.ConnectionStrings["Dortarel Resources"].ConnectionString;
                scn = new System.Data.SqlClient.SqlConnection(stringCN);


                lblMembershipExpires.Visible = true;
                lblMembershipExpiresDT.Visible = true;
                ASPxBtnMembRenewal.Visible = false;
                ASPxPopupControlPaymentSelector.ContentUrlIFrameTitle = "My Membershp";

                cmd = new System.Data.SqlClient.SqlCommand();
                cmd1 = new System.Data.SqlClient.SqlCommand();

                cmd.CommandText = "SELECT SUM(decTransAmount) FROM tblGALVOVELTransactionDetails WHERE intMemberId=@memberId";
                cmd.Parameters.Add("@memberId", System.Data.SqlDbType.Int);
                cmd.Parameters["@memberId"].Value = _memberIDString;
                cmd.Connection = scn;

                Int32 _transAmount;
                scn.Open();
                sqlReader = cmd.ExecuteReader();
                sqlReader.Read();
                    // SUM gives NULL when the member has no transactions, and that is treated as
                    // 0. Any other total is rounded to a whole number by Convert.ToInt32.
                    _transAmount = sqlReader[0] == DBNull.Value ? 0 : Convert.ToInt32(sqlReader[0]);
                    sqlReader.Close();
                    
                    // A whole-number balance of 2900 or more debits the account and extends the
                    // membership. Anything lower shows the balance and asks for a top-up.
                    if (_transAmount >= 2900)
                    {

                        DateTime _dt = DateTime.Now;

                        cmd1.CommandText = "INSERT INTO tblGALVOVELTransactionDetails (intMemberId, decTransAmount, dtmTransDate, txtTransDescr, intReceiptNo, blnProcessed) VALUES (@myMemberId, @transAmount, @transDate, @transActionType, '0', 'true')";
                        cmd1.Parameters.Add("@myMemberId", System.Data.SqlDbType.Int);
                        cmd1.Parameters["@myMemberId"].Value = _memberIDString;
                        cmd1.Parameters.Add("@transAmount", System.Data.SqlDbType.Decimal);
                        // The string is converted to the Decimal parameter when the command runs,
                        // and the row records a negative amount.
                        cmd1.Parameters["@transAmount"].Value = "-29.00";
                        cmd1.Parameters.Add("@transDate", System.Data.SqlDbType.DateTime);
                        cmd1.Parameters["@transDate"].Value = _dt;
                        cmd1.Parameters.Add("@transActionType", System.Data.SqlDbType.VarChar);
                        cmd1.Parameters["@transActionType"].Value = "payment to renew membership";
                        cmd1.Connection = scn;
                        cmd1.ExecuteNonQuery();

                        System.Data.SqlClient.SqlCommand cmdUpdate = new System.Data.SqlClient.SqlCommand();

                        // Writes a fixed expiry date and a fixed token, whatever the current
                        // expiry is. The label below is set to the same date.
                        cmdUpdate.CommandText = "UPDATE tblGALVOVELMembershipDetails SET dtmGALVOVELExpiringDate = '2017-11-15', mToken = 'NoPaymentRequired' WHERE intMemberId=@memberId;";

                        cmdUpdate.Parameters.Add("@memberId", System.Data.SqlDbType.Int);
                        cmdUpdate.Parameters["@memberId"].Value = _memberIDString;
                        cmdUpdate.Connection = scn;
                        cmdUpdate.ExecuteNonQuery();

                        lblMembershipExpiresDT.Text = "2017-11-15";
                        lblMembershipExpiresDT.Font.Bold = true;

                        ASPxPopupControlPaymentSelector.ShowOnPageLoad = false;

                        // Hides the popup and then shows it again with the confirmation HTML in
                        // place of the payment selector.
                        ASPxPopupControlPaymentSelector.ContentHtml = "<table align=\"center\" width=\"100%\"><tr><td align=\"center\"><p>Your Membership has been renewed.</p><p>Thank you </p></td></tr><tr><td align=\"center\"><br /><br /><p>Sincerely,</p><p>Sample Boating Association</p></td></tr></table>";
                        ASPxPopupControlPaymentSelector.ShowOnPageLoad = true;
                    }
                    else
                    {

                        // The whole-number balance is written before ".00", so a balance of 15
                        // reads "$15.00".
                        ASPxPopupControlPaymentSelector.ContentHtml = "<table align=\"center\" width=\"100%\"><tr><td align=\"center\"><p>Your Membership has <b>NOT</b> been renewed.</p><p>Your account balance is $" + _transAmount + ".00</p><p>Membership costs $29.00</p><p>Please <a href='welcome3Intro.aspx'>add</a> (top-up) to your account.</p></td></tr><tr><td align=\"center\"><br /><br /><p>Sincerely,</p><p>Sample Boating Association</p></td></tr></table>";
                        ASPxPopupControlPaymentSelector.ShowOnPageLoad = true;
                    }
                
                scn.Close();
            }
            else if (e.Parameter == "update")
            {
                // Sends the update callback through the button handler, so both paths save the
                // details with the same code.
                btnUpdate_Click(sender, e);
            }
            else if (e.Parameter == "payPalPayment")

                if (ASPxButtonPayByAccount.Enabled == false)
                {
                    // Clears the billing entries in Session, because this path collects no billing
                    // address.
                    Session["EnteredPassword"] = "validated";
                    Session["Action"] = "payPal";
                    Session["City"] = "";
                    Session["CPState"] = "";
                    Session["StreetAddress"] = "";
                    Session["CPPostCode"] = "";
                    Session["CPCountry"] = "";
                    Session["CPPhoneNumber"] = "";
                    Session["CPEmailAddress"] = "";

                    // Restores the basket from Session, adds the renewal item under the member id,
                    // marks it pending and saves it back before the hand-off.
                    basket _getBasket = GetBasketInSession();

                    // Add item to the basket
                    _getBasket.AddItem(_memberIDString, "Renew SBA Membership", 1, PayPalAmount);
                    _getBasket.Pending = true;

                    UpdateBasketInSession(_getBasket);

                    var rootPath = "";

                    if (Request.Url.Port == 80)
                        rootPath = "http://" + Request.Url.Host;
                    else
                        rootPath = "http://" + Request.Url.Host + ":" + Request.Url.Port;

                    // Passes ProcessPayPal the addresses of the default, payment and
                    // file-generation pages under that root.
                    _getBasket.ProcessPayPal(rootPath + "/Default.aspx", rootPath + "/UsePayPal.aspx", rootPath + "/GenerateFile.aspx", true);

                    ASPxPopupControlPaymentSelector.ContentUrl = "./UsePayPal.aspx";
                    ASPxPopupControlPaymentSelector.ContentUrlIFrameTitle = "Renew Membership (payments.example)";
                    // The popup's first window takes the basket's token as its name once
                    // ProcessPayPal has run.
                    ASPxPopupControlPaymentSelector.Windows[0].Name = _getBasket.Token;
                    ASPxPopupControlPaymentSelector.ShowOnPageLoad = false;
                }
                else
                {
                    // Reached while the account button is still enabled, meaning no payment method
                    // was chosen. The popup then shows a prompt, with its content URL cleared so
                    // the HTML is shown.
                    ASPxPopupControlPaymentSelector.ContentHtml = "<table style='text-align:center;margin: auto'><tr><td style='text-align:center'>Please select the form of payment first.</td></tr><tr><td><input type='button' value='OK' style='width: 100px;' onclick='popupControl.Hide();' /></td></tr></table>";
                    ASPxPopupControlPaymentSelector.ContentUrl = "";
                    ASPxPopupControlPaymentSelector.ShowHeader = true;
                    ASPxPopupControlPaymentSelector.ShowOnPageLoad = true;

                }
        }

        /// <summary>
        /// Saves the address, phone and email-preference fields to the membership details row of
        /// _memberIDString, then reports success in the popup.
        /// </summary>
        protected void btnUpdate_Click(object sender, EventArgs e)
        {
            // Reads its connection string from appSettings, not from the named connection string
            // Page_Load uses.
            String strCN = ConfigurationSettings.AppSettings["ConnectionString"];
            System.Data.SqlClient.SqlConnection scn;

            scn = new System.Data.SqlClient.SqlConnection(strCN);
            DateTime dt = DateTime.Now;

            // The list index 0 or 1 is stored as the email flag, matching how Page_Load sets it.
            int intReceiveEmail = ASPxRadioButtonList1.SelectedIndex;

            String strSQLUpdateQuery;

            strSQLUpdateQuery = "UPDATE tblGALVOVELMembershipDetails SET strStreetNumber = @streetNumber, strStreetName = @streetName, strTownSuburb = @townSuburb, intPostCode = @postCode, intContactNumber = @contactNumber, intHomeNumber = @homeNumber, blnReceiveEmail = @receiveEmail WHERE intMemberId = @memberId;";

            System.Data.SqlClient.SqlCommand sqlCmd = new System.Data.SqlClient.SqlCommand(strSQLUpdateQuery, scn);
            sqlCmd.Parameters.AddWithValue("@streetNumber", tbStreetNumber.Text);
            sqlCmd.Parameters.AddWithValue("@streetName", tbStreetName.Text);
            sqlCmd.Parameters.AddWithValue("@townSuburb", tbSuburb.Text);
            sqlCmd.Parameters.AddWithValue("@postCode", tbPostCode.Text);
            sqlCmd.Parameters.AddWithValue("@contactNumber", tbContactNumber.Text);
            sqlCmd.Parameters.AddWithValue("@homeNumber", tbHomeNumber.Text);
            sqlCmd.Parameters.AddWithValue("@receiveEmail", intReceiveEmail);
            sqlCmd.Parameters.AddWithValue("@memberId", _memberIDString);
            scn.Open();
            sqlCmd.ExecuteNonQuery();
            scn.Close();

            ASPxPopupControlPaymentSelector.ContentHtml = "<table style='text-align:center;margin: auto'><tr><td style='text-align:center'>Your details have been updated.</td></tr><tr><td><input type='button' value='OK' style='width: 100px;' onclick='popupControl.Hide();' /></td></tr></table>";
            // Clearing ContentUrl makes the popup show ContentHtml and not a framed page.
            ASPxPopupControlPaymentSelector.ContentUrl = "";
            ASPxPopupControlPaymentSelector.ShowHeader = true;
            ASPxPopupControlPaymentSelector.ShowOnPageLoad = true;

        }
       
        /// <summary>
        /// Counts the sub-members recorded against the given id and stores the count in the
        /// membCount field.
        /// </summary>
        private void _membCount(int _cmbrId)
        {

            String strCN = ConfigurationSettings.AppSettings["ConnectionString"];
            System.Data.SqlClient.SqlConnection scn;

            scn = new System.Data.SqlClient.SqlConnection(strCN);
            System.Data.SqlClient.SqlCommand cmd;
            cmd = new System.Data.SqlClient.SqlCommand();
            // COUNT always returns one row, so Read succeeds and gives 0 when there are no
            // sub-members.
            cmd.CommandText = "SELECT Count(intSubMemberId) AS membCount FROM tblSubMembers WHERE intMemberId = @memberId;";
            cmd.Parameters.Add("@memberId", System.Data.SqlDbType.Int);
            cmd.Parameters["@memberId"].Value = _cmbrId;

            cmd.Connection = scn;

            scn.Open();
            System.Data.SqlClient.SqlDataReader sqlReader = cmd.ExecuteReader();
            sqlReader.Read();

            membCount = Convert.ToInt32(sqlReader["membCount"].ToString());

            scn.Close();
        }


        /// <summary>
        /// Renews inside a database transaction. It reads the member's email flag, writes the new
        /// expiry, transit date and token, commits, and then picks the message from the flag.
        /// </summary>
        protected void _confirmTransaction()
        {

            System.Data.SqlClient.SqlConnection scn;
            System.Data.SqlClient.SqlCommand cmdSelect;
            System.Data.SqlClient.SqlCommand cmdUpdate;
            System.Data.SqlClient.SqlDataReader sqlReader;
            System.Data.SqlClient.SqlTransaction tran;

            string stringCN;

            // Open Connection
            stringCN = WebConfigurationManager.ConnectionStrings["Dortarel Resources"].ConnectionString;
            scn = new System.Data.SqlClient.SqlConnection(stringCN);
            scn.Open();

            // Start a local transaction
            tran = scn.BeginTransaction(IsolationLevel.ReadCommitted);

            cmdSelect = new System.Data.SqlClient.SqlCommand();
            cmdSelect.CommandText = "SELECT * FROM tblGALVOVELMembershipDetails, tblMembers WHERE tblMembers.intMemberID = @memberIDString AND tblGALVOVELMembershipDetails.intMemberId = @memberIDString";
            cmdSelect.Parameters.Add("@memberIDString", System.Data.SqlDbType.Int);
            cmdSelect.Parameters["@memberIDString"].Value = _memberIDString;
            cmdSelect.Connection = scn;
            cmdSelect.Transaction = tran;

            sqlReader = cmdSelect.ExecuteReader();
            sqlReader.Read();
            // The reader is closed before the update runs, since the connection cannot run a
            // second command while a reader is open.
            _receiveEmail = Convert.ToBoolean(sqlReader["blnReceiveEmail"]) ? 1 : 0; ;

            sqlReader.Close();

            cmdUpdate = new System.Data.SqlClient.SqlCommand();
            cmdUpdate.CommandText = "UPDATE tblGALVOVELMembershipDetails SET dtmGALVOVELExpiringDate=@membershipYear, dtmGALVOVELTransitDate=@transitionDate, mToken=@tmToken WHERE intMemberId=@memberIDString";

            cmdUpdate.Parameters.Add("@memberIDString", System.Data.SqlDbType.Int);
            cmdUpdate.Parameters.Add("@membershipYear", System.Data.SqlDbType.DateTime);
            cmdUpdate.Parameters.Add("@transitionDate", System.Data.SqlDbType.DateTime);
            cmdUpdate.Parameters.Add("@tmToken", System.Data.SqlDbType.VarChar);
            cmdUpdate.Parameters["@memberIDString"].Value = _memberIDString;
            // The expiry is a fixed value converted from text to the DateTime parameter. The label
            // after the commit shows the same value.
            cmdUpdate.Parameters["@membershipYear"].Value = "2017-11-15";    
            cmdUpdate.Parameters["@transitionDate"].Value = DateTime.Now;
            // The token column takes whatever _ticketID holds when this runs.
            cmdUpdate.Parameters["@tmToken"].Value = _ticketID;

            // Must assign both transaction object and connection
            // to Command object for a pending local transaction
            cmdUpdate.Connection = scn;
            cmdUpdate.Transaction = tran;

            try
            {
                cmdUpdate.ExecuteNonQuery();

                // Attempt to commit the transaction.
                tran.Commit();
                // The page is updated only after Commit returns. A failure before that goes to the
                // catch blocks and leaves the label unchanged.
                lblMembershipExpiresDT.Text = "2017-11-15";
                lblMembershipExpiresDT.Font.Bold = true;
                ASPxBtnMembRenewal.Visible = false;



                // Members who receive email see the renewal notice. Others see a payment notice
                // with a placeholder receipt number.
                if (_receiveEmail == 1)
                {
                    ASPxPopupControlPaymentSelector.ContentHtml = "<table align=\"center\" width=\"100%\"><tr><td align=\"center\"><p>Your Membership has been renewed.</p><p>Thank you </p></td></tr><tr><td align=\"center\"><br /><br /><p>Sincerely,</p><p>Sample Boating Association</p></td></tr></table>";
                    ASPxPopupControlPaymentSelector.ShowOnPageLoad = true;
                }
                else
                {
                    ASPxPopupControlPaymentSelector.ContentHtml = "<table align=\"center\" width=\"100%\"><tr><td align=\"center\">Your payment was successful.</td></tr><tr><td align=\"center\">The Receipt number is <b>xxx</b></td></tr></table>";
                    ASPxPopupControlPaymentSelector.ShowOnPageLoad = true;
                }



                scn.Close();

            }
            catch (System.Data.SqlClient.SqlException sqlErrorEx)
            {
                // A database error shows a fixed retry message without details.
                ASPxPopupControlPaymentSelector.ContentHtml = "<table align=\"center\" width=\"100%\"><tr><td align=\"center\">There has been a problem updating your details.</td></tr><tr><td align=\"center\"><p>Please try again later.</p></td></tr><tr><td><input type='button' value='OK' style='width: 100px;' onclick='popupControl.Hide();' /></td></tr></table>";
                ASPxPopupControlPaymentSelector.ShowOnPageLoad = true;

            }
            catch (Exception ex)
            {
                // Any other exception shows its source, target site and message in the popup and
                // sets a retry header.
                ASPxPopupControlPaymentSelector.ContentHtml = "There has been a problem updating your details.<br />Please try again later.<br < /><input type='button' value='OK' style='width: 100px;' onclick='popupControl.Hide();' /><br /><br /><br /> . <br />Source: " + ex.Source + "<br />" + " targetSite: " + ex.TargetSite + "<br />message" + ex.Message;
                ASPxPopupControlPaymentSelector.HeaderText = "Please re-try this transaction.";
                ASPxPopupControlPaymentSelector.ShowOnPageLoad = true;

                // Catch unexpected exception types.
            }
            finally
            {
                // Close the connections.
                scn.Close();

            }
        }

        // The report is dropped once the page has rendered it.
        protected void ReportViewer1_Unload(object sender, EventArgs e)
        {
            // Clearing the property after Dispose means a later unload finds null and does not
            // dispose the report again.
            if (ReportViewer1.Report != null) ReportViewer1.Report.Dispose();
            ReportViewer1.Report = null;
        }

        /// <summary>
        /// Runs only when Session["titleName"] is set. It adds the renewal item to the Session
        /// basket, hands the basket to ProcessPayPal, and points the popup at UsePayPal.aspx.
        /// </summary>
        protected void ProcessPayPal()
        {
            if (Session["titleName"] != null)
            {
                basket _getBasket = GetBasketInSession();

                // Add item to the basket
                _getBasket.AddItem(tbEmail.Text, "Renew SBA Membership", 1, PayPalAmount);
                _getBasket.Pending = true;

                UpdateBasketInSession(_getBasket);

                // Process the PayPal Payment
                var rootPath = "";
                if (Request.Url.Port == 80)
                    rootPath = "http://" + Request.Url.Host;
                else
                    rootPath = "http://" + Request.Url.Host + ":" + Request.Url.Port;

                _getBasket.ProcessPayPal(rootPath + "/Default.aspx", rootPath + "/UsePayPal.aspx", rootPath + "/GenerateFile.aspx", true);

                ASPxPopupControlPaymentSelector.ContentUrl = "./UsePayPal.aspx";
                ASPxPopupControlPaymentSelector.ContentUrlIFrameTitle = "Sample Shop (shop.example)";
                ASPxPopupControlPaymentSelector.Windows[0].Name = _getBasket.Token;
                ASPxPopupControlPaymentSelector.ShowOnPageLoad = false;
                // Saves the basket a second time, so the state left by ProcessPayPal, whose Token
                // is read just above, is what Session holds.
                UpdateBasketInSession(_getBasket);
            }
        }

        #region Session Methods
        /// <summary>
        /// Serializes the basket with XmlPersistTo into a string and stores it in
        /// Session["currentOrder"], overwriting any earlier order.
        /// </summary>
        protected void UpdateBasketInSession(basket _getBasket)
        {
            StringWriter outStringWriter = new StringWriter();
            XmlTextWriter xmlWriterToString = new XmlTextWriter(outStringWriter);
            _getBasket.XmlPersistTo(xmlWriterToString);
            Session["currentOrder"] = (object)outStringWriter.ToString();
        }
        /// <summary>
        /// Rebuilds the basket from the XML text in Session by encoding it as UTF-8 bytes and
        /// reading it back with XmlRestoreFrom. When nothing is stored, it returns a new empty
        /// basket.
        /// </summary>
        protected basket GetBasketInSession()
        {
            if (Session["currentOrder"] != null)
            {
                MemoryStream ms = new MemoryStream(Encoding.UTF8.GetBytes(Session["currentOrder"].ToString()));
                basket _getBasket = basket.XmlRestoreFrom<basket>(new XmlTextReader(ms));
                return _getBasket;
            }
            else
            {
                return new basket();
            }

        }
        #endregion

        /// <summary>
        /// Builds an HTML receipt email. It looks up the member named by _toWho to address them by
        /// name, sends to the _sendBy address, and attaches a PDF whose name is built from the
        /// receipt number and the current time.
        /// </summary>
        public void _notify(int _toWho, String _sendBy, String _receiptNo, String _paymentAmount, String _filePath)
        {

            System.Data.SqlClient.SqlConnection scn;
            System.Data.SqlClient.SqlCommand cmdSelect;
            System.Data.SqlClient.SqlDataReader sqlReader;

            string stringCN;

            // Open Connection
            stringCN = WebConfigurationManager.ConnectionStrings["Dortarel Resources"].ConnectionString;

            scn = new System.Data.SqlClient.SqlConnection(stringCN);
            scn.Open();

            cmdSelect = new System.Data.SqlClient.SqlCommand();
            cmdSelect.CommandText = "SELECT * FROM tblMembers WHERE intMemberID = @toWho;";

            cmdSelect.Parameters.Add("@toWho", System.Data.SqlDbType.Int);
            cmdSelect.Parameters["@toWho"].Value = _toWho;
            cmdSelect.Connection = scn;

            sqlReader = cmdSelect.ExecuteReader();
            // Assumes the member row exists. Reading the name columns with no row throws.
            sqlReader.Read();

            // The recipient is the address passed in, not one read from the member row.
            _sendTo = _sendBy;
            // Concatenating the column objects turns a DBNull name part into an empty string.
            String name = sqlReader["txtFirstName"] + " " + sqlReader["txtLastName"];

            sqlReader.Close();
            scn.Close();

            MailMessage msg = new MailMessage();
            msg.From = new MailAddress("donotreply@courts.example");
            msg.To.Add(_sendTo);


            msg.Subject = "Your Payment";


            // Nominate message type 'html'
            msg.IsBodyHtml = true;

            //COMPANY INFORMATION
            String companyName = "Sample Boating Association";
            String companyStreetNumber = "c/o Ms A Sample";
            String companyStreetName = "1 Example Street";
            String companyStreetSuburb = "Sampletown, WA 6000";
            String companyPhone = "5550 0100";

 

                msg.Subject = "Your Payment";

                // The payment amount text and receipt number are placed into the body as given,
                // without HTML encoding.
                msg.Body = "<body text=\"#00005f\" style=\"scrollbar-face-color: #aecaea; scrollbar-highlight-color:#FFFFFF; scrollbar-shadow-color:#000C8F; scrollbar-3dlight-color:#000C8F; scrollbar-arrow-color:#000C8F; scrollbar-track-color:#B1D1EE; scrollbar-darkshadow-color:#FFFFFF\"> " +
                    "<table width=\"500px\" style='font-family:\"Verdana\";font-size:12px;'> " +
                    "  <tr> " +
                    "       <td> " +
                    "       </td> " +
                    "   </tr> " +
                    "   <tr> " +
                    "       <td align='center'> " +
                    "           <h3>Dear " + name + ",</h3> " +
                    "       </td> " +
                    "   </tr> " +
                    "   <tr> " +
                    "       <td align='center'> " +
                    "           <p>" + _paymentAmount + "</p> " +
                    "       </td> " +
                    "   </tr> " +
                    "   <tr> " +
                    "       <td align='center'> " +
                    "           <p>Please find a receipt attached, receipt no is  <b>" + _receiptNo + "</b>.</p> " +
                    "       </td> " +
                    "   </tr> " +
                    "" +
                    "<tr style='background-color:#CC2033;'> " +
                    "                           <td align='center'><b>Enquiries? </b></td> " +
                    "                     </tr> " +
                    "                     <tr> " +
                    "                           <td align='center'> " +
                    "                               " + companyName + " <br/> " +
                    "                               " + companyStreetNumber + " <br/> " +
                    "                               " + companyStreetName + " <br/> " +
                    "                               " + companyStreetSuburb + " <br/> " +
                    "                               Phone: " + companyPhone + "" +
                    "                           </td> " +
                    "                     </tr>  " +
                    "</table></body>";



             // Appends "ReceiptNo-", the receipt number, and a timestamp with a 12-hour clock and
             // AM/PM (3:05 in the afternoon gives "0305PM") to _filePath. _filePath must therefore
             // already end with a path separator.
             _filePath += "ReceiptNo-" + _receiptNo + "_" + System.DateTime.Now.ToString("dd-MM-yyyy_hhmmtt") + ".pdf";
             // The combined path names the file added as the attachment.
             msg.Attachments.Add(new Attachment(_filePath));
        }
    }
}
