<%@ Page Language="C#" MasterPageFile="~/MasterPage.Master" AutoEventWireup="true" Inherits="CalleRio.UserLogin" %>

<asp:Content ID="Content2" ContentPlaceHolderID="mainContent" runat="server">
    <asp:Login ID="Login1" runat="server" OnLoggedIn="Login1_LoggedIn" DisplayRememberMe="false"
        CreateUserText="Create an account" CreateUserUrl="~/CreateUser.aspx"
        PasswordRecoveryText="Forgotten your password?" PasswordRecoveryUrl="~/LostPassword.aspx" />
</asp:Content>
