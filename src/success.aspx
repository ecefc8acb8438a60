<%@ Page Language="C#" AutoEventWireup="false" Inherits="FenroRio.success" %>

<!DOCTYPE html>
<html>
<head>
    <title>Account created</title>
</head>
<body>
    <form id="frmSuccess" runat="server">
        <p><asp:Label ID="lblInfo" runat="server" /></p>
        <h1>Account created</h1>
        <p><asp:Label ID="lblSuccess" runat="server" /></p>
        <p><asp:LinkButton ID="lnkLogin" runat="server" Text="Back to log in" /></p>
    </form>
</body>
</html>
