#pragma warning disable 1591

namespace CalleRio {
    
    
    /// <summary>
    /// AccountDetails 类。
    /// </summary>
    /// <remarks>
    /// 自动生成的字段。
    /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
    /// </remarks>
    public partial class AccountDetails {
        
        /// <summary>
        /// lblTheFollow 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblTheFollow;
        
        /// <summary>
        /// ASPxLabelOSBalance 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelOSBalance;
        
        /// <summary>
        /// ASPxBtnACPayment 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxButton ASPxBtnACPayment;
        
        /// <summary>
        /// PaymentSelector 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxPopupControl.ASPxPopupControl PaymentSelector;
        
        /// <summary>
        /// tbAmount 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbAmount;
        
        /// <summary>
        /// ASPxButtonPayByPayPal 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxButton ASPxButtonPayByPayPal;
        
        /// <summary>
        /// ASPxButtonPayByCC 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxButton ASPxButtonPayByCC;
        
        /// <summary>
        /// ASPxLabelwindowPayWithPayPal1 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabelwindowPayWithPayPal1;
        
        /// <summary>
        /// PopupCCDetailsPanel 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxPanel.ASPxPanel PopupCCDetailsPanel;
        
        /// <summary>
        /// lblCardName 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblCardName;
        
        /// <summary>
        /// tbCardName 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbCardName;
        
        /// <summary>
        /// lblCardNumber 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblCardNumber;
        
        /// <summary>
        /// tbCardNumber 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbCardNumber;
        
        /// <summary>
        /// lblCardExpMonth 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblCardExpMonth;
        
        /// <summary>
        /// cbCardMonth 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxComboBox cbCardMonth;
        
        /// <summary>
        /// lblCardExpYear4 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblCardExpYear4;
        
        /// <summary>
        /// cbCardYear 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxComboBox cbCardYear;
        
        /// <summary>
        /// lblCardCVV 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblCardCVV;
        
        /// <summary>
        /// tbCardCVV 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbCardCVV;
        
        /// <summary>
        /// StreetAddress 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel StreetAddress;
        
        /// <summary>
        /// tbStreetAddress 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbStreetAddress;
        
        /// <summary>
        /// lblCity 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblCity;
        
        /// <summary>
        /// tbCity 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbCity;
        
        /// <summary>
        /// lblState 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblState;
        
        /// <summary>
        /// tbState 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbState;
        
        /// <summary>
        /// ASPxLabel1 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel ASPxLabel1;
        
        /// <summary>
        /// tbPostCode 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbPostCode;
        
        /// <summary>
        /// lblCountry 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblCountry;
        
        /// <summary>
        /// tbCountry 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbCountry;
        
        /// <summary>
        /// lblEmail 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblEmail;
        
        /// <summary>
        /// tbEmailAddress 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbEmailAddress;
        
        /// <summary>
        /// lblPhone 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxLabel lblPhone;
        
        /// <summary>
        /// tbContactNumber 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxTextBox tbContactNumber;
        
        /// <summary>
        /// btCancelCCDetails 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxButton btCancelCCDetails;
        
        /// <summary>
        /// btSubmitCCDetails 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxEditors.ASPxButton btSubmitCCDetails;
        
        /// <summary>
        /// ReportViewer1 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.XtraReports.Web.ReportViewer ReportViewer1;
        
        /// <summary>
        /// ReportToolbar1 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.XtraReports.Web.ReportToolbar ReportToolbar1;
        
        /// <summary>
        /// PopupControlContentControl1 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxPopupControl.PopupControlContentControl PopupControlContentControl1;
        
        /// <summary>
        /// PanelContent1 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxPanel.PanelContent PanelContent1;
        
        /// <summary>
        /// ASPxGridView1 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxGridView.ASPxGridView ASPxGridView1;
        
        /// <summary>
        /// ASPxCallbackPanel1 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel ASPxCallbackPanel1;
        
        /// <summary>
        /// XpoDataSourceAcctTransactions 控件。 如果你想查看服务器控件列表，请打开网站中的控件声明文件。
        /// </summary>
        /// <remarks>
        /// 自动生成的字段。
        /// 若要进行修改，请将字段声明从设计器文件移到代码隐藏文件。
        /// </remarks>
        protected global::DevExpress.Xpo.XpoDataSource XpoDataSourceAcctTransactions;
    }
}

#pragma warning restore 1591
