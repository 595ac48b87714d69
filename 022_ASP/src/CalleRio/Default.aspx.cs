using System;

namespace CalleRio
{
    public partial class Default : System.Web.UI.Page
    {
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

        protected void Page_Load(object sender, EventArgs e)
        {
            // the master page's facilities menu links here as Default.aspx?facility=<name>
            if (!IsPostBack && Request.QueryString["facility"] != null)
                ShowFacility(Request.QueryString["facility"]);
        }

        protected void ReportViewer1_Unload(object sender, EventArgs e)
        {
        }

        protected void ASPxCallbackPanel1_Callback(object sender, DevExpress.Web.ASPxClasses.CallbackEventArgsBase e)
        {
            string[] parameters = e.Parameter.Split('|');
            if (parameters[0] == "facilityChanged")
                ShowFacility(parameters[parameters.Length - 1]);
        }

        private void ShowFacility(string facility)
        {
            ASPxLabelFacilities.Text = facility;
        }

        protected void ASPxGridView1_HtmlDataCellPrepared(object sender, DevExpress.Web.ASPxGridView.ASPxGridViewTableDataCellEventArgs e)
        {
        }

        protected void ASPxGridView1_CustomCallback(object sender, DevExpress.Web.ASPxGridView.ASPxGridViewCustomCallbackEventArgs e)
        {
        }
    }
}
