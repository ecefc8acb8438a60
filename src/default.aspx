<%@ Page Language="C#" AutoEventWireup="false" Inherits="FenroRio._default" %>

<!DOCTYPE html>
<html>
<head>
    <title>Log in</title>
</head>
<body>
    <form id="frmLogin" runat="server">
        <p><asp:Label ID="lblInfo" runat="server" /></p>
        <h1>Log in</h1>
        <p>User ID: <asp:TextBox ID="txtUser" runat="server" /></p>
        <p>Password: <asp:TextBox ID="txtPW" runat="server" TextMode="Password" /></p>
        <p><asp:CheckBox ID="chkHint" runat="server" Text="Show my password hint" AutoPostBack="true" />
            <asp:Label ID="lblHint" runat="server" /></p>
        <p><asp:Button ID="btnLogin" runat="server" Text="Log in" />
            <asp:Button ID="btnCreate" runat="server" Text="Create account" /></p>
    </form>
</body>
</html>
