<%@ Page Language="C#" %>

<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <title>New User Registration</title>
</head>
<body>
    <p>Your account has been created. Your membership number is <b><%: Session["NewMembNumber"] %></b>.</p>
    <p><a href="UserLogin.aspx">Sign in</a></p>
</body>
</html>
