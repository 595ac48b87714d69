<%@ Page Language="C#" MasterPageFile="MasterPage.Master" AutoEventWireup="true" CodeBehind="Events.aspx.cs" Inherits="CalleRio.Events" %>

<%@ Register Assembly="DevExpress.Web.v13.2" Namespace="DevExpress.Web.ASPxCallbackPanel" TagPrefix="dx" %>
<%@ Register Assembly="DevExpress.Web.v13.2" Namespace="DevExpress.Web.ASPxPanel" TagPrefix="dx" %>
<%@ Register Assembly="DevExpress.Web.v13.2" Namespace="DevExpress.Web.ASPxGridView" TagPrefix="dx" %>
<%@ Register Assembly="DevExpress.Web.v13.2" Namespace="DevExpress.Web.ASPxEditors" TagPrefix="dx" %>
<%@ Register Assembly="DevExpress.Web.v13.2" Namespace="DevExpress.Web.ASPxPopupControl" TagPrefix="dx" %>
<%@ Register Assembly="DevExpress.Xpo.v13.2.Web" Namespace="DevExpress.Xpo" TagPrefix="dx" %>

<asp:Content ID="Content2" ContentPlaceHolderID="head" runat="server">

    <script type="text/javascript">
        function OnBtnEventActionClick(e) {
            PopupAttendees.Show();
        }

        function grid_SelectionChanged(s, e) {
            s.GetSelectedFieldValues("EventID", GetSelectedFieldValuesCallback);
        }

        function GetSelectedFieldValuesCallback(values) {
            lblEventID.SetText(values[0]);
            popupAttendees.Show();
        }

        function btnSubscribeEvent(EventID) {
            var parameters = 'btnSubscribeClickEvent|' + EventID;
            callbackPanel.PerformCallback(parameters);
        }

        function btnUnSubscribeEvent() {
            var parameters = 'btnUnSubscribeClickEvent';
            callbackPanel.PerformCallback(parameters);
        }

        function btnSubscribeConfirmedEvent() {
            var parameters = 'btnSubscribeConfirmedClickEvent';
            callbackPanel.PerformCallback(parameters);
        }
        function hideSubscribePopup(WindowName) {
            var popupControl = GetPopupControl('Subscribe');
            var windowName = popupControl.GetWindowByName(WindowName);
            popupControl.HideWindow(windowName);
        }

        function showSubscribePopup(WindowName) {
            var popupControl = GetPopupControl('Subscribe');
            var windowName = popupControl.GetWindowByName(WindowName);
            popupControl.ShowWindow(windowName);
        }
        function GetPopupControl(name) {
            if (name == 'Subscribe')
                return clientPopupSubscribe;
            else if (name == 'Error')
                return ASPxPopupErrorClientControl;
        }

    </script>

    <style type="text/css">
        .dxeBase {
            font-family: Tahoma;
            font-size: 9pt;
        }

        .style1 {
            width: 100%;
        }
    </style>
</asp:Content>
<asp:Content ID="Content1" ContentPlaceHolderID="mainContent" runat="server">
    <dx:ASPxCallbackPanel ID="ASPxCallbackPanel1" runat="server" Width="613px" ClientInstanceName="callbackPanel"
        LoadingPanelText="Performing Request&amp;hellip;" LoadingPanelImagePosition="Right"
        HideContentOnCallback="False" OnCallback="ASPxCallbackPanel1_Callback">
        <LoadingPanelStyle BackColor="Yellow" Font-Bold="True" VerticalAlign="Middle" HorizontalAlign="Center">
            <Border BorderStyle="Ridge" />
        </LoadingPanelStyle>
        <ClientSideEvents EndCallback="function(s, e) {
                          if (s.cpakeUnSubscribeEvent) showSubscribePopup('UnSubscribeWindow');
                          if (s.cpakeSubscribeEvent || s.cpakeConfirmSubscribe) showSubscribePopup('confirmSubscribeWindow');
                          delete s.cpakeUnSubscribeEvent; delete s.cpakeSubscribeEvent; delete s.cpakeConfirmSubscribe;
}" />
        <PanelCollection>
            <dx:PanelContent ID="PanelContentMain" runat="server" CssClass="dxeBase">
                <dx:ASPxLabel ID="ASPxLblEventsHeader" runat="server" EncodeHtml="False"
                    Text="The following Events are coming up.  &lt;br/&gt;&lt;br/&gt; Please contact the appropriate organiser or the Club to arrange attendance or for more details.">
                </dx:ASPxLabel>
                <br />
                <br />
                <dx:ASPxGridView ID="EventsGridview" runat="server" AutoGenerateColumns="False" KeyFieldName="EventID"
                    DataSourceID="XpoDataSourceEvents" ClientInstanceName="EventsGridView"
                    SettingsBehavior-AllowMultiSelection="False" OnHtmlRowCreated="EventsGridView_HtmlRowCreated">
                    <Templates>
                        <DetailRow>
                            <dx:ASPxGridView ID="gvAttendees" runat="server" AutoGenerateColumns="False" Caption="Attendees"
                                CssFilePath="~/App_Themes/StyleSheet1.css" DataSourceID="XpoDataSourceAttendees"
                                EnableRowsCache="False" KeyFieldName="EventID" ClientInstanceName="gvAttendees"
                                OnBeforePerformDataSelect="gvAttendees_BeforePerformDataSelect"
                                OnHtmlRowCreated="EventsGridView_HtmlRowCreated">
                                <Columns>
                                    <dx:GridViewDataTextColumn FieldName="ID" ReadOnly="True" Visible="False" VisibleIndex="0">
                                    </dx:GridViewDataTextColumn>
                                    <dx:GridViewDataTextColumn FieldName="EventID" ReadOnly="True" Visible="False" VisibleIndex="0">
                                        <EditFormSettings Visible="False" />
                                    </dx:GridViewDataTextColumn>
                                    <dx:GridViewDataTextColumn FieldName="FirstName" VisibleIndex="0" Width="75px" Caption="FirstName">
                                    </dx:GridViewDataTextColumn>
                                    <dx:GridViewDataTextColumn FieldName="LastName" VisibleIndex="1" Width="100px">
                                    </dx:GridViewDataTextColumn>
                                    <dx:GridViewDataTextColumn FieldName="ContactNumber" Visible="False" VisibleIndex="2">
                                    </dx:GridViewDataTextColumn>
                                    <dx:GridViewDataTextColumn FieldName="MembNumber" Visible="False" VisibleIndex="2">
                                    </dx:GridViewDataTextColumn>
                                </Columns>
                                <Images ImageFolder="App_Themes/StyleSheet1.css">
                                    <FilterRowButton Height="13px" Width="13px" />
                                </Images>
                                <Styles CssFilePath="~/App_Themes/StyleSheet1.css">
                                    <Header ImageSpacing="5px" SortingImageSpacing="5px">
                                    </Header>
                                </Styles>
                                <StylesEditors>
                                    <CalendarHeader Spacing="1px">
                                    </CalendarHeader>
                                    <ProgressBar Height="25px">
                                    </ProgressBar>
                                </StylesEditors>
                                <SettingsDetail IsDetailGrid="True" />
                            </dx:ASPxGridView>
                        </DetailRow>
                    </Templates>
                    <ClientSideEvents SelectionChanged="grid_SelectionChanged" />
                    <Columns>
                        <dx:GridViewDataTextColumn FieldName="ID" ReadOnly="True" Visible="False" VisibleIndex="0">
                            <EditFormSettings Visible="False" />
                        </dx:GridViewDataTextColumn>
                        <dx:GridViewDataTextColumn FieldName="EventID" ReadOnly="True" VisibleIndex="0" Visible="False">
                        </dx:GridViewDataTextColumn>
                        <dx:GridViewDataTextColumn Caption="Event" FieldName="Title" ToolTip="Event description"
                            VisibleIndex="0" Width="250px" ReadOnly="True">
                        </dx:GridViewDataTextColumn>
                        <dx:GridViewDataCheckColumn FieldName="Active" Visible="False" VisibleIndex="1">
                        </dx:GridViewDataCheckColumn>
                        <dx:GridViewDataTextColumn FieldName="Colour1" Visible="False" VisibleIndex="1">
                        </dx:GridViewDataTextColumn>
                        <dx:GridViewDataTextColumn FieldName="Colour2" Visible="False" VisibleIndex="1">
                        </dx:GridViewDataTextColumn>
                        <dx:GridViewDataTextColumn FieldName="Organiser" ToolTip="Who to contact" VisibleIndex="1"
                            Width="100px" ReadOnly="True">
                        </dx:GridViewDataTextColumn>
                        <dx:GridViewDataTextColumn FieldName="ContactNumber" ToolTip="Contact number for enquiries"
                            VisibleIndex="2" Width="100px" ReadOnly="True">
                        </dx:GridViewDataTextColumn>
                        <dx:GridViewDataTextColumn FieldName="ShortTitle" Visible="False" VisibleIndex="3">
                        </dx:GridViewDataTextColumn>
                        <dx:GridViewDataCheckColumn FieldName="MembersOnly" Visible="False" VisibleIndex="4">
                        </dx:GridViewDataCheckColumn>
                        <dx:GridViewDataTextColumn FieldName="Fee" VisibleIndex="3" ReadOnly="True" ToolTip="Attendance fee">
                            <PropertiesTextEdit DisplayFormatString="{0:c}">
                            </PropertiesTextEdit>
                        </dx:GridViewDataTextColumn>
                        <dx:GridViewDataTextColumn Caption="Subscribe" VisibleIndex="4">
                            <DataItemTemplate>
                                <dx:ASPxButton ID="btnSubscribe" runat="server" AutoPostBack="False" ClientInstanceName="btnSubscribe"
                                    Text="Subscribe" ToolTip="Click to subscribe or unsubscribe." UseSubmitBehaviour="False"
                                    ClientSideEvents-Click='<%# "function(s, e) { btnSubscribeEvent(" + Container.KeyValue + "); }" %>'>
                                </dx:ASPxButton>
                            </DataItemTemplate>
                        </dx:GridViewDataTextColumn>
                    </Columns>
                    <SettingsDetail ShowDetailRow="True" AllowOnlyOneMasterRowExpanded="True" />
                </dx:ASPxGridView>


                <dx:ASPxPopupControl ID="popupSubscribe" runat="server" CloseAction="CloseButton"
                    PopupHorizontalAlign="WindowCenter" PopupVerticalAlign="WindowCenter"
                    ClientInstanceName="clientPopupSubscribe" AllowDragging="True" EnableViewState="False"
                    PopupHorizontalOffset="40" PopupVerticalOffset="40" EnableClientSideAPI="True">
                    <Windows>
                        <dx:PopupWindow HeaderText="You are already subscribed to this Event." Name="UnSubscribeWindow">
                            <CloseButtonImage AlternateText="Click to close window." />
                            <ContentCollection>
                                <dx:PopupControlContentControl ID="PopupControlContentControl3" runat="server">
                                    <table class="style1" bgcolor="Yellow">
                                        <tr>
                                            <td align="left" colspan="2">
                                                <dx:ASPxLabel ID="ASPxLabelUnsubscribeWindow" runat="server"
                                                    Text="You are already subscribed to this event.
 &lt;br /&gt;Would you like to cancel your subscription?"
                                                    EncodeHtml="False">
                                                </dx:ASPxLabel>
                                            </td>
                                        </tr>
                                        <tr valign="bottom">
                                            <td>
                                                <dx:ASPxButton ID="btnCloseUnSubscribedWindow" runat="server" AutoPostBack="False"
                                                    Text="Close" ClientInstanceName="btnClose" UseSubmitBehavior="False">
                                                    <ClientSideEvents Click="function(s, e) {
                          hideSubscribePopup('UnSubscribeWindow');
}" />
                                                </dx:ASPxButton>
                                            </td>
                                            <td>
                                                <dx:ASPxButton ID="btnUnSubscribe" runat="server" AutoPostBack="False" Font-Bold="True"
                                                    Text="UnSubscribe" HorizontalAlign="Center">
                                                    <ClientSideEvents Click="function(s, e) {
                             btnUnSubscribeEvent();
}" />
                                                </dx:ASPxButton>
                                            </td>
                                        </tr>
                                    </table>
                                </dx:PopupControlContentControl>
                            </ContentCollection>
                        </dx:PopupWindow>
                        <dx:PopupWindow HeaderText="Please select the payment method." Name="subscribeWindow">
                            <CloseButtonImage AlternateText="Click to close window." />
                            <ContentCollection>
                                <dx:PopupControlContentControl ID="PopupControlContentControl1" runat="server">
                                    <dx:ASPxPanel ID="ASPxPanel1" runat="server" DefaultButton="btCreate" BackColor="#FFFF66">
                                        <PanelCollection>
                                            <dx:PanelContent ID="PanelContent1" runat="server">
                                                <table class="style1">
                                                    <tr>
                                                        <td>
                                                            <dx:ASPxLabel ID="ASPxLabelSubscribeWindow" runat="server" Text="Some text here"
                                                                EncodeHtml="False">
                                                            </dx:ASPxLabel>
                                                        </td>
                                                        <td>&nbsp;
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td>
                                                            <dx:ASPxButton ID="ASPxButtonCloseSubscribeWindow" runat="server" AutoPostBack="False"
                                                                Font-Bold="True" Text="Close" Width="80px" ClientInstanceName="btnClose"
                                                                UseSubmitBehavior="False">
                                                                <ClientSideEvents Click="function(s, e) {
                          hideSubscribePopup('subscribeWindow');
}" />
                                                            </dx:ASPxButton>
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
                        <dx:PopupWindow HeaderText="Please select the payment method." Name="confirmSubscribeWindow">
                            <CloseButtonImage AlternateText="Click to close window." />
                            <ContentCollection>
                                <dx:PopupControlContentControl ID="PopupControlContentControl2" runat="server">
                                    <dx:ASPxPanel ID="PopupSubscribePanel" runat="server" DefaultButton="btCreate" BackColor="#FFFF66">
                                        <PanelCollection>
                                            <dx:PanelContent ID="PanelContent2" runat="server">
                                                <table class="style1">
                                                    <tr>
                                                        <td colspan="2">
                                                            <dx:ASPxLabel ID="ASPxLabelConfirmSubscribe" runat="server" Text="Please confirm:
                              Click the Subscribe button to subscribe to this event.">
                                                            </dx:ASPxLabel>
                                                        </td>
                                                    </tr>
                                                    <tr>
                                                        <td>
                                                            <dx:ASPxButton ID="ASPxButton1" runat="server" AutoPostBack="False" Font-Bold="True"
                                                                Text="Cancel" Width="80px" ClientInstanceName="btnClose" UseSubmitBehavior="False">
                                                                <ClientSideEvents Click="function(s, e) {
                          hideSubscribePopup('confirmSubscribeWindow');
}" />
                                                            </dx:ASPxButton>
                                                        </td>
                                                        <td>
                                                            <dx:ASPxButton ID="ASPxButton2" runat="server" AutoPostBack="False" Font-Bold="True"
                                                                Text="Subscribe" Width="80px" ClientInstanceName="btnClose" UseSubmitBehavior="False">
                                                                <ClientSideEvents Click="function(s, e) {
                          btnSubscribeConfirmedEvent();
}" />
                                                            </dx:ASPxButton>
                                                        </td>
                                                    </tr>
                                                </table>
                                            </dx:PanelContent>
                                        </PanelCollection>
                                    </dx:ASPxPanel>
                                </dx:PopupControlContentControl>
                            </ContentCollection>
                        </dx:PopupWindow>
                    </Windows>
                    <HeaderStyle Font-Bold="True" HorizontalAlign="Center" />
                    <ContentCollection>
                        <dx:PopupControlContentControl runat="server">
                        </dx:PopupControlContentControl>
                    </ContentCollection>
                </dx:ASPxPopupControl>
            </dx:PanelContent>
        </PanelCollection>
    </dx:ASPxCallbackPanel>
    <dx:XpoDataSource ID="XpoDataSourceAttendees" runat="server" TypeName="MCData.EventsParticipants"
        Criteria="[EventID] = ?" DefaultSorting="LastName" ServerMode="True">
        <CriteriaParameters>
            <asp:SessionParameter Name="SelectedEventID" SessionField="SelectedEventID" />
        </CriteriaParameters>
    </dx:XpoDataSource>
    <dx:XpoDataSource ID="XpoDataSourceEvents" runat="server" Criteria="[Active] = True And [PublishEvent] = True"
        DefaultSorting="Title" TypeName="MCData.ClubEvents">
    </dx:XpoDataSource>
</asp:Content>
