<%@ Page Title="" Language="C#" MasterPageFile="~/MasterPage.Master" AutoEventWireup="true" CodeBehind="MyMembershipDetails.aspx.cs" Inherits="CalleRio.MyMembershipDetails" %>

<%@ Register Assembly="DevExpress.Web.v13.2" Namespace="DevExpress.Web.ASPxCallbackPanel" TagPrefix="dx" %>
<%@ Register Assembly="DevExpress.Web.v13.2" Namespace="DevExpress.Web.ASPxPanel" TagPrefix="dx" %>
<%@ Register Assembly="DevExpress.Web.v13.2" Namespace="DevExpress.Web.ASPxEditors" TagPrefix="dx" %>
<%@ Register Assembly="DevExpress.Web.v13.2" Namespace="DevExpress.Web.ASPxPopupControl" TagPrefix="dx" %>
<%@ Register Assembly="DevExpress.XtraReports.v13.2.Web" Namespace="DevExpress.XtraReports.Web" TagPrefix="dx" %>

<asp:Content ID="Content1" ContentPlaceHolderID="head" runat="server">

    <script language="javascript" type="text/javascript">

        function goToPayPal() {
            paypalWindow = window.open("./UsePayPal.aspx", "PayByPayPal", "toolbar=No, width=800, height=690, resizable=Yes, top=40, left=60 menubar=No location=No");
        }

    </script>

    <style type="text/css">
        .auto-style6 {
            width: 50%;
        }
    </style>

</asp:Content>
<asp:Content ID="Content2" ContentPlaceHolderID="mainContent" runat="server">

    <dx:ASPxCallbackPanel ID="ASPxCallbackPanel1" runat="server" ClientInstanceName="cbPanel" Height="800px" Width="600px" HideContentOnCallback="False" LoadingPanelText="Updating&hellip;" OnCallback="ASPxCallbackPanel1_Callback">
        <PanelCollection>
            <dx:PanelContent runat="server">
                <table width="600px">
                    <tr>
                        <td style="font-weight: bold;" class="auto-style6">
                            <dx:ASPxLabel ID="ASPxLabelFullName" runat="server" Text="Full Name"></dx:ASPxLabel>
                        </td>
                        <td colspan="2" width="70%">
                            <dx:ASPxLabel ID="lblFullName" runat="server" Text="ASPxLabel"></dx:ASPxLabel>
                        </td>
                    </tr>
                    <tr>
                        <td style="font-weight: bold;" class="auto-style6">
                            <dx:ASPxLabel ID="lblStreetNumber" runat="server" Text="Street Number"></dx:ASPxLabel>
                        </td>
                        <td colspan="2" width="70%">
                            <dx:ASPxTextBox ID="tbStreetNumber" runat="server" Width="170px" ToolTip="Please enter you street or unit/street number." ClientInstanceName="tbstreetNumber">
                                <ValidationSettings CausesValidation="True" EnableCustomValidation="True" ErrorDisplayMode="ImageWithTooltip" ErrorText="Street number is required." ErrorTextPosition="Left" SetFocusOnError="True" ValidateOnLeave="False" ValidationGroup="Changes">
                                    <RequiredField IsRequired="True" ErrorText="Street number is required." />
                                </ValidationSettings>
                            </dx:ASPxTextBox>
                        </td>
                    </tr>
                    <tr>
                        <td style="font-weight: bold;" class="auto-style6">
                            <dx:ASPxLabel ID="lblStreetName" runat="server" Text="Street Name"></dx:ASPxLabel>
                        </td>
                        <td colspan="2" width="70%">
                            <dx:ASPxTextBox ID="tbStreetName" runat="server" Width="170px" ToolTip="Your street name.">
                                <ValidationSettings CausesValidation="True" EnableCustomValidation="True" ErrorDisplayMode="ImageWithTooltip" ErrorText="Your street name is required." ErrorTextPosition="Left" SetFocusOnError="True" ValidateOnLeave="False" ValidationGroup="Changes">
                                    <RequiredField IsRequired="True" ErrorText="Street name is required" />
                                </ValidationSettings>
                            </dx:ASPxTextBox>
                        </td>
                    </tr>
                    <tr>
                        <td style="font-weight: bold;" class="auto-style6">
                            <dx:ASPxLabel ID="lblSuburbCity" runat="server" Text="Suburb/City"></dx:ASPxLabel>
                        </td>
                        <td colspan="2" width="70%">
                            <dx:ASPxTextBox ID="tbSuburb" runat="server" Width="170px" ToolTip="Your suburb or city please.">
                                <ValidationSettings CausesValidation="True" EnableCustomValidation="True" ErrorDisplayMode="ImageWithTooltip" ErrorText="Your Suburb or City is required." SetFocusOnError="True" ErrorTextPosition="Left" ValidateOnLeave="False" ValidationGroup="Changes">
                                    <RequiredField IsRequired="True" ErrorText="Your Suburb or City is required" />
                                </ValidationSettings>
                            </dx:ASPxTextBox>
                        </td>
                    </tr>
                    <tr>
                        <td style="font-weight: bold;" class="auto-style6">
                            <dx:ASPxLabel ID="lblPostCode" runat="server" Text="Post Code"></dx:ASPxLabel>
                        </td>
                        <td colspan="2" width="70%">
                            <dx:ASPxTextBox ID="tbPostCode" runat="server" Width="170px" ToolTip="Your Post Code.">
                                <ValidationSettings CausesValidation="True" EnableCustomValidation="True" ErrorDisplayMode="ImageWithTooltip" ErrorText="Post Code is required" SetFocusOnError="True" ErrorTextPosition="Left" ValidateOnLeave="False" ValidationGroup="Changes">
                                    <RequiredField IsRequired="True" ErrorText="Your post code is required" />
                                </ValidationSettings>
                            </dx:ASPxTextBox>
                        </td>
                    </tr>
                    <tr>
                        <td style="font-weight: bold;" class="auto-style6">
                            <dx:ASPxLabel ID="lblContactNumber" runat="server" Text="Contact Number"></dx:ASPxLabel>
                        </td>
                        <td colspan="2" width="70%">
                            <dx:ASPxTextBox ID="tbContactNumber" runat="server" Width="170px" ToolTip="A contact phone number.">
                                <ValidationSettings CausesValidation="True" ErrorDisplayMode="ImageWithTooltip" ErrorText="A contact number is required." ErrorTextPosition="Left" SetFocusOnError="True" ValidateOnLeave="False" ValidationGroup="Changes">
                                    <RequiredField IsRequired="True" ErrorText="A contact number is required." />
                                </ValidationSettings>
                            </dx:ASPxTextBox>
                        </td>
                    </tr>
                    <tr>
                        <td style="font-weight: bold;" class="auto-style6">
                            <dx:ASPxLabel ID="lblHomeNumber" runat="server" Text="Home Number"></dx:ASPxLabel>
                        </td>
                        <td colspan="2" width="70%">
                            <dx:ASPxTextBox ID="tbHomeNumber" runat="server" Width="170px" ToolTip="Your home phone number."></dx:ASPxTextBox>
                        </td>
                    </tr>
                    <tr>
                        <td style="font-weight: bold;" class="auto-style6">
                            <dx:ASPxLabel ID="lblEmailAddress" runat="server" Text="Email Address"></dx:ASPxLabel>
                        </td>
                        <td colspan="2" width="70%">
                            <dx:ASPxTextBox ID="tbEmail" runat="server" Width="170px" ToolTip="Your email address.">
                                <ValidationSettings CausesValidation="True" EnableCustomValidation="True" ErrorDisplayMode="ImageWithTooltip" ErrorTextPosition="Left" SetFocusOnError="True" ValidateOnLeave="False" ValidationGroup="Changes">
                                    <RequiredField IsRequired="True" ErrorText="Your email address is required." />
                                    <RegularExpression ErrorText="That is not a valid email address." ValidationExpression="\w+([-+.']\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*" />
                                </ValidationSettings>
                            </dx:ASPxTextBox>
                        </td>
                    </tr>
                    <tr>
                        <td style="font-weight: bold;" class="auto-style6">
                            <dx:ASPxLabel ID="lblMembershipExpires" runat="server" Text="Membership Expires"></dx:ASPxLabel>
                        </td>
                        <td width="70%">
                            <dx:ASPxLabel ID="lblMembershipExpiresDT" runat="server" Text=""></dx:ASPxLabel>
                        </td>
                        <td>
                            <dx:ASPxButton ID="ASPxBtnMembRenewal" runat="server" Style="margin-left: 0px" Text="Renew Membership Now" Width="176px" AutoPostBack="False" UseSubmitBehavior="False" ClientInstanceName="btnRenewMembership">
                                <ClientSideEvents Click="function(s, e) {
                                     cbPanel.PerformCallback('renewMembership');
}" />
                                <Image Url="~/Images/CheckoutCart.png">
                                </Image>
                            </dx:ASPxButton>
                        </td>
                    </tr>
                    <tr>
                        <td style="font-weight: bold;" class="auto-style6">
                            <dx:ASPxLabel ID="lblReceiveEmail" runat="server" Text="Receive information via email"></dx:ASPxLabel>
                        </td>
                        <td colspan="2" width="70%">
                            <dx:ASPxRadioButtonList ID="ASPxRadioButtonList1" runat="server" ClientInstanceName="rbReceiveEmail" Height="12px" ItemSpacing="12px" RepeatColumns="2" RepeatDirection="Horizontal" TextAlign="Left" TextSpacing="3px" ToolTip="Please select an option." Width="247px">
                                <Items>
                                    <dx:ListEditItem Text="Yes please." Value="True" />
                                    <dx:ListEditItem Text="No thankyou." Value="False" />
                                </Items>
                                <ValidationSettings>
                                    <RequiredField ErrorText="Please selct an option." IsRequired="True" />
                                </ValidationSettings>
                            </dx:ASPxRadioButtonList>
                        </td>
                    </tr>
                    <tr>
                        <td style="font-weight: bold;" class="auto-style6">&nbsp;
                        </td>
                        <td colspan="2" width="70%">&nbsp;
                        </td>
                    </tr>
                    <tr>
                        <td style="font-weight: bold;" class="auto-style6">&nbsp;
                        </td>
                        <td colspan="2" width="70%">
                            <dx:ASPxButton ID="btnUpdate" runat="server" AutoPostBack="False" ClientInstanceName="btnUpdate" Font-Bold="True" Text="Update Details" UseSubmitBehavior="False" Width="189px" CausesValidation="False">
                                <ClientSideEvents Click="function(s, e) { 
                                                            if(ASPxClientEdit.ValidateGroup('Changes')) 
                                                            cbPanel.PerformCallback('update');
                                                            }" />
                            </dx:ASPxButton>
                        </td>
                    </tr>
                    <tr>
                        <td style="font-weight: bold;" class="auto-style6">&nbsp;</td>
                        <td colspan="2" width="70%">&nbsp;</td>
                    </tr>
                </table>



                <dx:ASPxPopupControl runat="server" Modal="True" DisappearAfter="3000" AllowDragging="True" ClientInstanceName="popupControl" EnableClientSideAPI="True" ShowCloseButton="True" MaxHeight="150px" Height="80px" PopupHorizontalAlign="WindowCenter" PopupVerticalAlign="WindowCenter" ID="ASPxPopupControlPaymentSelector">
                    <Windows>
                        <dx:PopupWindow HeaderText="Please select the payment method." Name="SelectPaymentMethod" Height="80px">
                            <ContentCollection>
                                <dx:PopupControlContentControl ID="PopupControlContentControl5" runat="server">
                                    <table align="center" width="100%" bgcolor="#FFFF99">
                                        <tr>
                                            <td align="center">
                                                <dx:ASPxButton ID="ASPxButtonPayByPayPal" runat="server" ClientInstanceName="btnPayByPayPal" Text="Pay by PayPal" Width="300px" AutoPostBack="False" UseSubmitBehavior="False" Font-Bold="True">
                                                    <ClientSideEvents Click="function(s, e) {                           
                                                                goToPayPal();
                                                                cbPanel.PerformCallback('payPalSelected');
}" />
                                                </dx:ASPxButton>
                                            </td>
                                        </tr>
                                        <tr>
                                            <td align="center">
                                                <dx:ASPxButton ID="ASPxButtonPayByAccount" runat="server" ClientInstanceName="btnPayByAccount" Text="Charge my Account" Width="300px" AutoPostBack="False" UseSubmitBehavior="False" Font-Bold="True">
                                                    <ClientSideEvents Click="function(s, e) {
	cbPanel.PerformCallback('chargeAccount');
}" />
                                                </dx:ASPxButton>
                                            </td>
                                        </tr>
                                        <tr>
                                            <td align="center">
                                                <dx:ASPxButton ID="ASPxButtonPayByCC" runat="server" AutoPostBack="False" ClientIDMode="AutoID" ClientInstanceName="btnPayByCC" Font-Bold="True" Text="Pay by Credit Card" UseSubmitBehavior="False" Width="300px">
                                                    <ClientSideEvents Click="function(s, e) {
                                cbPanel.PerformCallback('chargeCreditCard');
                                //popupCtlPayByCC.Show();
}" />
                                                </dx:ASPxButton>
                                            </td>
                                        </tr>
                                        <tr>
                                            <td style="margin: auto; text-align: center;">
                                                <dx:ASPxLabel runat="server" Width="100%" ID="ASPxLabelRenewalAmount" Wrap="True" EncodeHtml="False" Text="Your renewal fee is $2,900.00"></dx:ASPxLabel>
                                            </td>
                                        </tr>
                                    </table>
                                </dx:PopupControlContentControl>
                            </ContentCollection>
                        </dx:PopupWindow>
                        <dx:PopupWindow HeaderText="PayPal" Name="windowPayWithPayPal">
                            <ContentCollection>
                                <dx:PopupControlContentControl ID="PopupControlContentControl6" runat="server">
                                    <dx:ASPxLabel ID="ASPxLabelwindowPayWithPayPal1" runat="server" Font-Bold="True" Text="Success or not"></dx:ASPxLabel>
                                </dx:PopupControlContentControl>
                            </ContentCollection>
                        </dx:PopupWindow>
                        <dx:PopupWindow HeaderText="Credit Card Details" Name="windowGetCreditCardDetails" PopupElementID="getCCDetails">
                            <ContentCollection>
                                <dx:PopupControlContentControl ID="PopupControlContentControl7" runat="server" SupportsDisabledAttribute="True">
                                    <dx:ASPxPanel ID="PopupCCDetailsPanel" runat="server" BackColor="#FFFF66" ClientIDMode="AutoID" DefaultButton="btSubmitCCDetails" Width="322px">
                                        <PanelCollection>
                                            <dx:PanelContent ID="PanelContent1" runat="server" SupportsDisabledAttribute="True">
                                                <table>
                                                    <tr>
                                                        <td>
                                                            <dx:ASPxLabel ID="lblCardName" runat="server" ClientIDMode="AutoID" Font-Bold="True" Text="Name on Card:" Width="120px"></dx:ASPxLabel>
                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbCardName" runat="server" ClientIDMode="AutoID" Width="170px" ToolTip="The name as embossed on the card.">
                                                                <ValidationSettings CausesValidation="True" ErrorDisplayMode="ImageWithTooltip" SetFocusOnError="True" ValidationGroup="CCDetails">
                                                                    <RequiredField ErrorText="Name on the card is required." IsRequired="True" />
                                                                    <RequiredField IsRequired="True" ErrorText="Name on the card is required." />
                                                                </ValidationSettings>
                                                            </dx:ASPxTextBox>
                                                        </td>
                                                        <td>&nbsp;
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="lblCardNumber" runat="server" AssociatedControlID="tbConfirmCourtName" ClientIDMode="AutoID" Font-Bold="True" Text="Card Number:" Width="120px"></dx:ASPxLabel>
                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbCardNumber" runat="server" ClientIDMode="AutoID" Width="170px" ToolTip="Card Number: Numbers only, no spaces or dashes please">
                                                                <ValidationSettings ErrorDisplayMode="ImageWithTooltip" ErrorText="The card number please." ValidationGroup="CCDetails">
                                                                    <RequiredField ErrorText="The card number is required" IsRequired="True" />
                                                                    <RequiredField IsRequired="True" ErrorText="The card number is required" />
                                                                </ValidationSettings>
                                                            </dx:ASPxTextBox>
                                                        </td>
                                                        <td>&nbsp;
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td>
                                                            <dx:ASPxLabel ID="lblCardExpMonth" runat="server" AssociatedControlID="tbConfirmStartTime" ClientIDMode="AutoID" Font-Bold="True" Text="Card Exp. Month:" Width="120px"></dx:ASPxLabel>
                                                        </td>
                                                        <td class="style3">
                                                            <dx:ASPxComboBox ID="cbCardMonth" runat="server" ClientIDMode="AutoID" SelectedIndex="5" ValueType="System.String" Width="50px">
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
                                                        <td colspan="2">&nbsp;
                                                        </td>
                                                        <td class="style5">&nbsp;
                                                        </td>
                                                        <td>&nbsp;
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td>
                                                            <dx:ASPxLabel ID="lblCardExpYear4" runat="server" AssociatedControlID="tbConfirmStartTime" ClientIDMode="AutoID" Font-Bold="True" Text="Card Exp. Year:" Width="120px"></dx:ASPxLabel>
                                                        </td>
                                                        <td colspan="2">
                                                            <dx:ASPxComboBox ID="cbCardYear" runat="server" ClientIDMode="AutoID" SelectedIndex="3" ValueType="System.String" Width="60px">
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
                                                        <td colspan="2">&nbsp;
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td>
                                                            <dx:ASPxLabel ID="lblCardCVV" runat="server" AssociatedControlID="tbConfirmBookingLength" ClientIDMode="AutoID" Font-Bold="True" Text="Card CVV Code:" Width="120px"></dx:ASPxLabel>
                                                        </td>
                                                        <td colspan="4">
                                                            <dx:ASPxTextBox ID="tbCardCVV" runat="server" ClientIDMode="AutoID" Width="45px" ToolTip="The security code is normally located on the reverse of the card."></dx:ASPxTextBox>
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="StreetAddress" runat="server" AssociatedControlID="tbConfirmBookingLength" ClientIDMode="AutoID" Font-Bold="True" Text="Street Address:" Width="120px"></dx:ASPxLabel>
                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbStreetAddress" runat="server" ClientIDMode="AutoID" Width="170px"></dx:ASPxTextBox>
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="lblCity" runat="server" AssociatedControlID="tbConfirmBookingLength" ClientIDMode="AutoID" Font-Bold="True" Text="City:" Width="120px"></dx:ASPxLabel>
                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbCity" runat="server" ClientIDMode="AutoID" Width="170px"></dx:ASPxTextBox>
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="lblState" runat="server" AssociatedControlID="tbConfirmBookingLength" ClientIDMode="AutoID" Font-Bold="True" Text="State:" Width="120px"></dx:ASPxLabel>
                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbState" runat="server" ClientIDMode="AutoID" Width="170px"></dx:ASPxTextBox>
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="ASPxLabel1" runat="server" AssociatedControlID="tbConfirmBookingLength" ClientIDMode="AutoID" Font-Bold="True" Text="Post Code:" Width="120px"></dx:ASPxLabel>
                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="ASPxTextBox1" runat="server" ClientIDMode="AutoID" Width="170px"></dx:ASPxTextBox>
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="lblCountry" runat="server" AssociatedControlID="tbConfirmBookingLength" ClientIDMode="AutoID" Font-Bold="True" Text="Country:" Width="120px"></dx:ASPxLabel>
                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbCountry" runat="server" ClientIDMode="AutoID" Width="170px"></dx:ASPxTextBox>
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="lblEmail" runat="server" AssociatedControlID="tbConfirmBookingLength" ClientIDMode="AutoID" Font-Bold="True" Text="Email Address:" Width="120px"></dx:ASPxLabel>
                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="tbEmailAddress" runat="server" ClientIDMode="AutoID" Width="170px"></dx:ASPxTextBox>
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">
                                                            <dx:ASPxLabel ID="lblPhone" runat="server" AssociatedControlID="tbConfirmBookingLength" ClientIDMode="AutoID" Font-Bold="True" Text="Phone number:" Width="120px"></dx:ASPxLabel>
                                                        </td>
                                                        <td class="style5" colspan="4">
                                                            <dx:ASPxTextBox ID="ASPxTextBox2" runat="server" ClientIDMode="AutoID" Width="170px"></dx:ASPxTextBox>
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td align="right" class="style4">
                                                            <dx:ASPxButton ID="btCancelCCDetails" runat="server" AutoPostBack="False" ClientIDMode="AutoID" Font-Bold="True" Text="Cancel" EnableClientSideAPI="True">
                                                                <ClientSideEvents Click="function(s, e) {
                                        var ccWin = popupControl.GetWindowByName('windowGetCreditCardDetails'); 
                                        popupControl.HideWindow(ccWin);

                                                                    
                                      }" />
                                                            </dx:ASPxButton>
                                                        </td>
                                                        <td align="right">
                                                            <dx:ASPxButton ID="btSubmitCCDetails" runat="server" AutoPostBack="False" ClientIDMode="AutoID" Font-Bold="True" Text="OK" Width="105px">
                                                                <ClientSideEvents Click="function(s, e) {
                                             cbPanel.PerformCallback('getCreditCardPayment');
                                             }" />
                                                            </dx:ASPxButton>
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td class="style4">&nbsp;
                                                        </td>
                                                        <td class="style5" colspan="4">&nbsp;
                                                        </td>
                                                        <td>&nbsp;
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
                                <dx:PopupControlContentControl runat="server" SupportsDisabledAttribute="True" BackColor="Red" ForeColor="White" Font-Bold="True">
                                    Unfortunately, there has been a problem processing your credit card.<br />
                                    Please try again later.
                                </dx:PopupControlContentControl>
                            </ContentCollection>
                        </dx:PopupWindow>
                        <dx:PopupWindow HeaderText="Receipt" Name="Receipt" PopupElementID="receipt">
                            <ContentCollection>
                                <dx:PopupControlContentControl ID="PopupControlContentControl2" runat="server" SupportsDisabledAttribute="True">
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
                                    <dx:ReportViewer ID="ReportViewer1" runat="server" ReportName="CalleRio.OnlineReceipt" OnUnload="ReportViewer1_Unload">
                                    </dx:ReportViewer>
                                </dx:PopupControlContentControl>
                            </ContentCollection>
                        </dx:PopupWindow>
                    </Windows>
                    <SizeGripImage Height="12px" Width="12px" />
                    <HeaderStyle HorizontalAlign="Center" Font-Bold="True" />
                    <ContentCollection>
                        <dx:PopupControlContentControl ID="PopupControlContentControl1" runat="server" SupportsDisabledAttribute="True">
                        </dx:PopupControlContentControl>
                    </ContentCollection>
                </dx:ASPxPopupControl>

            </dx:PanelContent>
        </PanelCollection>
        <LoadingPanelStyle BackColor="#CCFF33">
        </LoadingPanelStyle>
    </dx:ASPxCallbackPanel>

    <p>
        <br />
    </p>

</asp:Content>
