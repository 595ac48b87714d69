using System;
using DevExpress.Xpo;

namespace CalleRio
{
    public partial class MyReservations : System.Web.UI.Page
    {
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

        protected void btnCancelBooking_Init(object sender, EventArgs e)
        {
        }

        protected void btnPayNow_Init(object sender, EventArgs e)
        {
        }

        protected void checkBoxShowAll_CheckedChanged(object sender, EventArgs e)
        {
        }

        protected void ASPxCallbackPanel1_Callback(object sender, DevExpress.Web.ASPxClasses.CallbackEventArgsBase e)
        {
        }
    }
}
