<%@ Page Language="C#" AutoEventWireup="false" Inherits="FenroRio._error" %>

<!DOCTYPE html>
<html>
<head>
    <title>Log in failed</title>
</head>
<body>
    <form id="frmError" runat="server">
        <p><asp:Label ID="lblInfo" runat="server" /></p>
        <h1>Log in failed</h1>
        <p>The user ID or password is wrong.</p>
        <p><asp:Button ID="btnTryAgain" runat="server" Text="Try again" /></p>
    </form>
</body>
</html>
