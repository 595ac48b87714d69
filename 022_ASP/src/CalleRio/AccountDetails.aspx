<%@ Page Language="C#" MasterPageFile="MasterPage.Master" AutoEventWireup="true" Inherits="CalleRio.AccountDetails" %>

<%@ Register Assembly="DevExpress.Web.v13.2" Namespace="DevExpress.Web.ASPxEditors" TagPrefix="dx" %>
<%@ Register Assembly="DevExpress.Web.v13.2" Namespace="DevExpress.Web.ASPxGridView" TagPrefix="dx" %>
<%@ Register Assembly="DevExpress.Web.v13.2" Namespace="DevExpress.Web.ASPxPopupControl" TagPrefix="dx" %>
<%@ Register Assembly="DevExpress.Web.v13.2" Namespace="DevExpress.Web.ASPxPanel" TagPrefix="dx" %>
<%@ Register Assembly="DevExpress.Web.v13.2" Namespace="DevExpress.Web.ASPxCallbackPanel" TagPrefix="dx" %>
<%@ Register Assembly="DevExpress.XtraReports.v13.2.Web" Namespace="DevExpress.XtraReports.Web" TagPrefix="dx" %>
<%@ Register Assembly="DevExpress.Xpo.v13.2.Web" Namespace="DevExpress.Xpo" TagPrefix="dx" %>

<asp:Content ID="Content1" ContentPlaceHolderID="head" runat="server">

    <script language="javascript" type="text/javascript">

        function goToPayPal() {
            paypalWindow = window.open("./UsePayPal.aspx", "PayByPayPal", "toolbar=No, width=800, height=690, resizable=Yes, top=40, left=60 menubar=No location=No");
        }

        function showWindow(windowName) {
            var popupControl = PopupPaymentSelector;
            var selectWindow = popupControl.GetWindowByName('SelectPaymentMethod');
            popupControl.ShowWindow(selectWindow);
        }

        function OnAmountValidation(s, e) {
            var amount = e.value.replace(/[^0-9.]/g, "");
            if (amount == null || amount == " ") {
                e.isValid = false;
            }
            else {
                var dollars = parseFloat(amount);
                if (dollars < 1.00)
                    e.isValid = false;
            }
        }

    </script>

    <style type="text/css">
        .auto-style1
        {
        }
    </style>

</asp:Content>
<asp:Content ID="Content2" ContentPlaceHolderID="mainContent" runat="server">
    <dx:ASPxLabel ID="lblTheFollow" runat="server" Text="The following transactions have been recorded on your account:">
    </dx:ASPxLabel>
    <br />
    <br />
    <dx:ASPxCallbackPanel ID="ASPxCallbackPanel1" runat="server" Width="100%" ClientInstanceName="cbPanel"
        HideContentOnCallback="False" OnCallback="ASPxCallbackPanel1_Callback">
        <LoadingPanelStyle BackColor="#CCFF33">
        </LoadingPanelStyle>
        <PanelCollection>
            <dx:PanelContent ID="PanelContent1" runat="server">
                <dx:ASPxGridView ID="ASPxGridView1" runat="server" AutoGenerateColumns="False" DataSourceID="XpoDataSourceAcctTransactions"
                    KeyFieldName="ID">
                    <Columns>
                        <dx:GridViewDataTextColumn FieldName="ID" ReadOnly="True" Visible="False" VisibleIndex="0">
                            <EditFormSettings Visible="False" />
                        </dx:GridViewDataTextColumn>
                        <dx:GridViewDataTextColumn FieldName="TranID" Visible="False" VisibleIndex="0">
                        </dx:GridViewDataTextColumn>
                        <dx:GridViewDataDateColumn Caption="Date of Transaction" FieldName="TranDate" ReadOnly="True"
                            VisibleIndex="0" SortIndex="0" SortOrder="Descending">
                            <PropertiesDateEdit DisplayFormatString="MMM dd, yyyy">
                            </PropertiesDateEdit>
                            <HeaderStyle Font-Bold="True" />
                        </dx:GridViewDataDateColumn>
                        <dx:GridViewDataTextColumn FieldName="ACNumber" Visible="False" VisibleIndex="1">
                        </dx:GridViewDataTextColumn>
                        <dx:GridViewDataTextColumn Caption="Amount" FieldName="Amount" ReadOnly="True" VisibleIndex="1">
                            <PropertiesTextEdit DisplayFormatString="c">
                            </PropertiesTextEdit>
                            <HeaderStyle Font-Bold="True" />
                        </dx:GridViewDataTextColumn>
                        <dx:GridViewDataTextColumn FieldName="Category" Visible="False" VisibleIndex="2">
                        </dx:GridViewDataTextColumn>
                        <dx:GridViewDataTextColumn FieldName="Description" ReadOnly="True" VisibleIndex="2" Width="200px">
                            <HeaderStyle Font-Bold="True" />
                        </dx:GridViewDataTextColumn>
                    </Columns>
                    <SettingsPager PageSize="30">
                    </SettingsPager>
                </dx:ASPxGridView>

                <br />
                <dx:ASPxLabel ID="ASPxLabelOSBalance" runat="server" Font-Bold="True" Font-Names="Tahoma"
                    Text="OS Balance message..">
                </dx:ASPxLabel>
                <br />
                <br />
                <dx:ASPxButton ID="ASPxBtnACPayment" runat="server" Text="Make a Payment" AutoPostBack="False"
                    Width="176px" Style="margin-left: 0px" ClientInstanceName="btnACPayment">
                    <ClientSideEvents Click="function(s, e) {
                                             
                        cbPanel.PerformCallback('SelectPaymentMethod');
          
}" />
                    <Image Url="~/Images/CheckoutCart.png">
                    </Image>
                </dx:ASPxButton>


                <br />






                <dx:ASPxPopupControl ID="PaymentSelector" runat="server" PopupHorizontalAlign="WindowCenter"
                    PopupVerticalAlign="WindowCenter" Modal="True" DisappearAfter="3000" AllowDragging="True"
                    ClientInstanceName="PopupPaymentSelector" EnableClientSideAPI="True">
                    <Windows>
                        <dx:PopupWindow HeaderText="Please select the payment method." Name="SelectPaymentMethod" Height="80px">
                            <ContentCollection>
                                <dx:PopupControlContentControl runat="server" SupportsDisabledAttribute="True">
                                    <table align="center" width="100%" bgcolor="#FFFF99">
                                        <tr valign="middle" align="center">
                                            <td align="left" class="auto-style1">
                                                Enter the amount of payment here:
                                            </td>
                                        </tr>
                                        <tr align="center" valign="middle">
                                            <td align="center" class="auto-style1">
                                                <dx:ASPxTextBox ID="tbAmount" runat="server" ToolTip="Enter the amount of payment here."
                                                    Width="80px">
                                                    <ClientSideEvents Validation="OnAmountValidation" />
                                                    <ValidationSettings CausesValidation="True" ErrorText="An amount is required"
                                                        SetFocusOnError="True" ValidationGroup="Amounts">
                                                        <RequiredField IsRequired="True" />
                                                    </ValidationSettings>
                                                </dx:ASPxTextBox>
                                            </td>
                                        </tr>
                                        <tr>
                                            <td align="center">
                                                <dx:ASPxButton ID="ASPxButtonPayByPayPal" runat="server" AutoPostBack="False" UseSubmitBehavior="False"
                                                    ClientInstanceName="btnPayByPayPal" Text="Pay by PayPal" Width="300px" Font-Bold="True">
                                                    <ClientSideEvents Click="function(s, e) {                           
                                                                goToPayPal();
                                                                cbPanel.PerformCallback('payPalSelected');
}" />
                                                </dx:ASPxButton>

                                            </td>
                                        </tr>
                                        <tr>
                                            <td align="center">
                                                <dx:ASPxButton ID="ASPxButtonPayByCC" runat="server" AutoPostBack="False" UseSubmitBehavior="False"
                                                    ClientInstanceName="btnPayByCC" Text="Pay by Credit Card" Width="300px" Font-Bold="True"
                                                    ClientIDMode="AutoID">
                                                    <ClientSideEvents Click="function(s, e) {
                                                        if(ASPxClientEdit.ValidateGroup('Amounts'))
                                                        cbPanel.PerformCallback('chargeCreditCard');
}" />
                                                </dx:ASPxButton>

                                            </td>
                                        </tr>
                                    </table>
                                </dx:PopupControlContentControl>
                            </ContentCollection>
                        </dx:PopupWindow>
                        <dx:PopupWindow HeaderText="PayPal" Name="windowPayWithPayPal">
                            <ContentCollection>
                                <dx:PopupControlContentControl runat="server" SupportsDisabledAttribute="True">
                                    <dx:ASPxLabel ID="ASPxLabelwindowPayWithPayPal1" runat="server" Text="Success or not" Font-Bold="True">
                                    </dx:ASPxLabel>
                                </dx:PopupControlContentControl>
                            </ContentCollection>
                        </dx:PopupWindow>
                        <dx:PopupWindow HeaderText="Credit Card Details" Name="windowGetCreditCardDetails" PopupElementID="getCCDetails">
                            <ContentCollection>
                                <dx:PopupControlContentControl runat="server" SupportsDisabledAttribute="True">
                                    <dx:ASPxPanel ID="PopupCCDetailsPanel" runat="server" DefaultButton="btSubmitCCDetails" Width="322px"
                                        BackColor="#FFFF66" ClientIDMode="AutoID">
                                        <PanelCollection>
                                            <dx:PanelContent runat="server" SupportsDisabledAttribute="True">
                                                <table>
                                                    <tr>
                                                        <td>
                                                            <dx:ASPxLabel ID="lblCardName" runat="server" Text="Name on Card:" Width="120px" Font-Bold="True"
                                                                ClientIDMode="AutoID">
                                                            </dx:ASPxLabel>

                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbCardName" runat="server" Width="170px" ToolTip="The name as embossed on the card."
                                                                ClientIDMode="AutoID">
                                                                <ValidationSettings ErrorDisplayMode="Text" CausesValidation="True" SetFocusOnError="True"
                                                                    ValidationGroup="CCDetails">
                                                                    <RequiredField IsRequired="True" ErrorText="Name on the card is required." />
                                                                </ValidationSettings>
                                                            </dx:ASPxTextBox>

                                                        </td>
                                                        <td>
                                                            &nbsp;
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="lblCardNumber" runat="server" Text="Card Number:" AssociatedControlID="tbConfirmCourtName"
                                                                Width="120px" Font-Bold="True" ClientIDMode="AutoID">
                                                            </dx:ASPxLabel>

                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbCardNumber" runat="server" Width="170px" ToolTip="Card Number: Numbers only, no spaces or dashes please"
                                                                ClientIDMode="AutoID">
                                                                <ValidationSettings ErrorDisplayMode="Text" ErrorText="The card number please."
                                                                    ValidationGroup="CCDetails">
                                                                    <RequiredField IsRequired="True" ErrorText="The card number is required" />
                                                                </ValidationSettings>
                                                            </dx:ASPxTextBox>

                                                        </td>
                                                        <td>
                                                            &nbsp;
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td>
                                                            <dx:ASPxLabel ID="lblCardExpMonth" runat="server" Text="Card Exp. Month:" AssociatedControlID="tbConfirmStartTime"
                                                                Width="120px" Font-Bold="True" ClientIDMode="AutoID">
                                                            </dx:ASPxLabel>

                                                        </td>
                                                        <td class="style3">
                                                            <dx:ASPxComboBox ID="cbCardMonth" runat="server" SelectedIndex="5" Width="50px" ClientIDMode="AutoID">
                                                                <Items>
                                                                    <dx:ListEditItem Text="01" Value="01" />
                                                                    <dx:ListEditItem Text="02" Value="02" />
                                                                    <dx:ListEditItem Text="03" Value="03" />
                                                                    <dx:ListEditItem Text="04" Value="04" />
                                                                    <dx:ListEditItem Text="05" Value="05" />
                                                                    <dx:ListEditItem Selected="True" Text="06" Value="06" />
                                                                    <dx:ListEditItem Text="07" Value="07" />
                                                                    <dx:ListEditItem Text="08" Value="08" />
                                                                    <dx:ListEditItem Text="09" Value="09" />
                                                                    <dx:ListEditItem Text="10" Value="10" />
                                                                    <dx:ListEditItem Text="11" Value="11" />
                                                                    <dx:ListEditItem Text="12" Value="12" />
                                                                </Items>
                                                            </dx:ASPxComboBox>

                                                        </td>
                                                        <td colspan="2">
                                                            &nbsp;
                                                        </td>
                                                        <td class="style5">
                                                            &nbsp;
                                                        </td>
                                                        <td>
                                                            &nbsp;
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td>
                                                            <dx:ASPxLabel ID="lblCardExpYear4" runat="server" Text="Card Exp. Year:" AssociatedControlID="tbConfirmStartTime"
                                                                Width="120px" Font-Bold="True" ClientIDMode="AutoID">
                                                            </dx:ASPxLabel>

                                                        </td>
                                                        <td colspan="2">
                                                            <dx:ASPxComboBox ID="cbCardYear" runat="server" SelectedIndex="3" Width="60px" ClientIDMode="AutoID">
                                                                <Items>
                                                                    <dx:ListEditItem Text="2011" Value="2011" />
                                                                    <dx:ListEditItem Text="2012" Value="2012" />
                                                                    <dx:ListEditItem Text="2013" Value="2013" />
                                                                    <dx:ListEditItem Selected="True" Text="2014" Value="2014" />
                                                                    <dx:ListEditItem Text="2015" Value="2015" />
                                                                    <dx:ListEditItem Text="2016" Value="2016" />
                                                                    <dx:ListEditItem Text="2017" Value="2017" />
                                                                    <dx:ListEditItem Text="2018" Value="2018" />
                                                                </Items>
                                                            </dx:ASPxComboBox>

                                                        </td>
                                                        <td colspan="2">
                                                            &nbsp;
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td>
                                                            <dx:ASPxLabel ID="lblCardCVV" runat="server" Text="Card CVV Code:" AssociatedControlID="tbConfirmBookingLength"
                                                                Width="120px" Font-Bold="True" ClientIDMode="AutoID">
                                                            </dx:ASPxLabel>

                                                        </td>
                                                        <td colspan="4">
                                                            <dx:ASPxTextBox ID="tbCardCVV" runat="server" Width="45px" ToolTip="The security code is normally located on the reverse of the card."
                                                                ClientIDMode="AutoID">
                                                            </dx:ASPxTextBox>

                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="StreetAddress" runat="server" Text="Street Address:" AssociatedControlID="tbConfirmBookingLength"
                                                                Width="120px" Font-Bold="True" ClientIDMode="AutoID">
                                                            </dx:ASPxLabel>

                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbStreetAddress" runat="server" Width="170px" ClientIDMode="AutoID">
                                                            </dx:ASPxTextBox>

                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="lblCity" runat="server" Text="City:" AssociatedControlID="tbConfirmBookingLength"
                                                                Width="120px" Font-Bold="True" ClientIDMode="AutoID">
                                                            </dx:ASPxLabel>

                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbCity" runat="server" Width="170px" ClientIDMode="AutoID">
                                                            </dx:ASPxTextBox>

                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="lblState" runat="server" Text="State:" AssociatedControlID="tbConfirmBookingLength"
                                                                Width="120px" Font-Bold="True" ClientIDMode="AutoID">
                                                            </dx:ASPxLabel>

                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbState" runat="server" Width="170px" ClientIDMode="AutoID">
                                                            </dx:ASPxTextBox>

                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="ASPxLabel1" runat="server" Text="Post Code:" AssociatedControlID="tbConfirmBookingLength"
                                                                Width="120px" Font-Bold="True" ClientIDMode="AutoID">
                                                            </dx:ASPxLabel>

                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbPostCode" runat="server" Width="170px" ClientIDMode="AutoID">
                                                            </dx:ASPxTextBox>

                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="lblCountry" runat="server" Text="Country:" AssociatedControlID="tbConfirmBookingLength"
                                                                Width="120px" Font-Bold="True" ClientIDMode="AutoID">
                                                            </dx:ASPxLabel>

                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbCountry" runat="server" Width="170px" ClientIDMode="AutoID">
                                                            </dx:ASPxTextBox>

                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="lblEmail" runat="server" Text="Email Address:" AssociatedControlID="tbConfirmBookingLength"
                                                                Width="120px" Font-Bold="True" ClientIDMode="AutoID">
                                                            </dx:ASPxLabel>

                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbEmailAddress" runat="server" Width="170px" ClientIDMode="AutoID">
                                                            </dx:ASPxTextBox>

                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="lblPhone" runat="server" Text="Phone number:" AssociatedControlID="tbConfirmBookingLength"
                                                                Width="120px" Font-Bold="True" ClientIDMode="AutoID">
                                                            </dx:ASPxLabel>

                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbContactNumber" runat="server" Width="170px" ClientIDMode="AutoID">
                                                            </dx:ASPxTextBox>

                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td align="right" class="style4">
                                                            <dx:ASPxButton ID="btCancelCCDetails" runat="server" AutoPostBack="False" EnableClientSideAPI="True"
                                                                Text="Cancel" Font-Bold="True" ClientIDMode="AutoID">
                                                                <ClientSideEvents Click="function(s, e) {
                                        var ccWin = PopupPaymentSelector.GetWindowByName('windowGetCreditCardDetails'); 
                                        PopupPaymentSelector.HideWindow(ccWin);
                                                                    
                                                                    
                                      }" />
                                                            </dx:ASPxButton>

                                                        </td>
                                                        <td align="right">
                                                            <dx:ASPxButton ID="btSubmitCCDetails" runat="server" AutoPostBack="False" Text="OK" Width="105px"
                                                                Font-Bold="True" ClientIDMode="AutoID">
                                                                <ClientSideEvents Click="function(s, e) {
                                                                    if(ASPxClientEdit.ValidateGroup('CCDetails')) 
                                                                    cbPanel.PerformCallback('getCreditCardPayment');
                                             }" />
                                                            </dx:ASPxButton>

                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            &nbsp;
                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            &nbsp;
                                                        </td>
                                                        <td>
                                                            &nbsp;
                                                        </td>
                                                    </tr>
                                                </table>
                                            </dx:PanelContent>
                                        </PanelCollection>
                                    </dx:ASPxPanel>

                                </dx:PopupControlContentControl>
                            </ContentCollection>
                        </dx:PopupWindow>
                        <dx:PopupWindow HeaderText="Credit Card Failed" Name="CCDeclined" PopupElementID="ccDeclined">
                            <ContentCollection>
                                <dx:PopupControlContentControl runat="server" SupportsDisabledAttribute="True">
                                    Unfortunately, there has been a problem processing your credit card.<br />
                                    Please try again later.
                                </dx:PopupControlContentControl>
                            </ContentCollection>
                        </dx:PopupWindow>
                        <dx:PopupWindow HeaderText="Receipt" Name="Receipt" PopupElementID="receipt">
                            <ContentCollection>
                                <dx:PopupControlContentControl ID="PopupControlContentControl1" runat="server" SupportsDisabledAttribute="True">
                                    <div>
                                        <dx:ReportToolbar ID="ReportToolbar1" runat="server" ShowDefaultButtons="False" ReportViewer="<%# ReportViewer1 %>">
                                            <Items>
                                                <dx:ReportToolbarButton ItemKind="Search" ToolTip="Display the search window" />
                                                <dx:ReportToolbarSeparator />
                                                <dx:ReportToolbarButton ItemKind="PrintReport" ToolTip="Print the report" />
                                                <dx:ReportToolbarButton ItemKind="PrintPage" ToolTip="Print the current page" />
                                                <dx:ReportToolbarSeparator />
                                                <dx:ReportToolbarButton Enabled="False" ItemKind="FirstPage" ToolTip="First Page" />
                                                <dx:ReportToolbarButton Enabled="False" ItemKind="PreviousPage" ToolTip="Previous Page" />
                                                <dx:ReportToolbarLabel Text="Page" />
                                                <dx:ReportToolbarComboBox ItemKind="PageNumber" Width="65px">
                                                </dx:ReportToolbarComboBox>
                                                <dx:ReportToolbarLabel Text="of" />
                                                <dx:ReportToolbarTextBox IsReadOnly="True" ItemKind="PageCount" />
                                                <dx:ReportToolbarButton ItemKind="NextPage" ToolTip="Next Page" />
                                                <dx:ReportToolbarButton ItemKind="LastPage" ToolTip="Last Page" />
                                                <dx:ReportToolbarSeparator />
                                                <dx:ReportToolbarButton ItemKind="SaveToDisk" ToolTip="Export a report and save it to the disk" />
                                                <dx:ReportToolbarButton ItemKind="SaveToWindow" ToolTip="Export a report and show it in a new window" />
                                                <dx:ReportToolbarComboBox ItemKind="SaveFormat" Width="70px">
                                                    <Elements>
                                                        <dx:ListElement Text="Pdf" Value="pdf" />
                                                        <dx:ListElement Text="Xls" Value="xls" />
                                                        <dx:ListElement Text="Rtf" Value="rtf" />
                                                        <dx:ListElement Text="Mht" Value="mht" />
                                                        <dx:ListElement Text="Text" Value="txt" />
                                                        <dx:ListElement Text="Csv" Value="csv" />
                                                        <dx:ListElement Text="Image" Value="png" />
                                                    </Elements>
                                                </dx:ReportToolbarComboBox>
                                            </Items>
                                            <Styles>
                                                <LabelStyle>
                                                    <Margins MarginLeft="3px" MarginRight="3px" />
                                                </LabelStyle>
                                            </Styles>
                                        </dx:ReportToolbar>
                                    </div>
                                    <dx:ReportViewer ID="ReportViewer1" runat="server" ReportName="CalleRio.OnlineReceipt"
                                        OnUnload="ReportViewer1_Unload">
                                    </dx:ReportViewer>
                                </dx:PopupControlContentControl>
                            </ContentCollection>
                        </dx:PopupWindow>
                    </Windows>
                    <ContentCollection>
                        <dx:PopupControlContentControl runat="server" SupportsDisabledAttribute="True">
                        </dx:PopupControlContentControl>
                    </ContentCollection>
                </dx:ASPxPopupControl>

            </dx:PanelContent>
        </PanelCollection>
    </dx:ASPxCallbackPanel>



    <br />
    <dx:XpoDataSource ID="XpoDataSourceAcctTransactions" runat="server" TypeName="MCData.acctTransactions">
    </dx:XpoDataSource>
    <br />
    <br />
</asp:Content>
