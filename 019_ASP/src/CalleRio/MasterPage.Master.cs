using System;

namespace CalleRio
{
    public partial class MasterPage : System.Web.UI.MasterPage
    {
        protected global::System.Web.UI.WebControls.ContentPlaceHolder head;
        protected global::System.Web.UI.ScriptManager ScriptManager1;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelClubName;
        protected global::DevExpress.Web.ASPxNavBar.ASPxNavBar ASPxNavBarMain;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabel1;
        protected global::System.Web.UI.WebControls.LoginStatus LoginStatus1;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblSelectTheme;
        protected global::DevExpress.Web.ASPxEditors.ASPxComboBox cbSkins;
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelClubAddress;
        protected global::System.Web.UI.WebControls.ContentPlaceHolder mainContent;
        protected global::TimeoutControl TimeoutControl1;
        protected global::System.Web.UI.HtmlControls.HtmlForm form1;

        protected void cbSkins_SelectedIndexChanged(object sender, EventArgs e)
        {
        }
    }
}
