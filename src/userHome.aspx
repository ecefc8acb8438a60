<%@ Page Language="C#" AutoEventWireup="false" Inherits="FenroRio.userHome" %>

<!DOCTYPE html>
<html>
<head>
    <title>Home</title>
</head>
<body>
    <form id="frmHome" runat="server">
        <p><asp:Label ID="lblInfo" runat="server" /></p>
        <h1>Welcome</h1>
        <p>You are logged in.</p>
        <p><asp:Button ID="btnLogOut" runat="server" Text="Log out" /></p>
    </form>
</body>
</html>
