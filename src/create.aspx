<%@ Page Language="C#" AutoEventWireup="false" Inherits="FenroRio.create" %>

<!DOCTYPE html>
<html>
<head>
    <title>Create account</title>
</head>
<body>
    <form id="frmAccCreate" runat="server">
        <p><asp:Label ID="lblInfo" runat="server" /></p>
        <h1>Create account</h1>
        <p>Last name: <asp:TextBox ID="txtLname" runat="server" />
            <asp:RequiredFieldValidator ID="RequiredFieldValidator1" runat="server" ControlToValidate="txtLname"
                ErrorMessage="Last name is required." Text="*" /></p>
        <p>First name: <asp:TextBox ID="txtFname" runat="server" />
            <asp:RequiredFieldValidator ID="RequiredFieldValidator2" runat="server" ControlToValidate="txtFname"
                ErrorMessage="First name is required." Text="*" /></p>
        <p>Date of birth (mm/dd/yyyy): <asp:TextBox ID="txtDOB" runat="server" />
            <asp:RequiredFieldValidator ID="RequiredFieldValidator3" runat="server" ControlToValidate="txtDOB"
                ErrorMessage="Date of birth is required." Text="*" />
            <asp:RegularExpressionValidator ID="RegularExpressionValidator1" runat="server" ControlToValidate="txtDOB"
                ValidationExpression="\d{2}/\d{2}/\d{4}" ErrorMessage="Date of birth must be written as mm/dd/yyyy." Text="*" />
            <asp:RangeValidator ID="RangeValidator1" runat="server" ControlToValidate="txtDOB" Type="Date"
                MinimumValue="01/01/1900" MaximumValue="12/31/2026" CultureInvariantValues="true"
                ErrorMessage="Date of birth must be a date from 01/01/1900 to 12/31/2026." Text="*" /></p>
        <p>User ID: <asp:TextBox ID="txtUID" runat="server" />
            <asp:RequiredFieldValidator ID="RequiredFieldValidator4" runat="server" ControlToValidate="txtUID"
                ErrorMessage="User ID is required." Text="*" />
            <asp:CustomValidator ID="valUID" runat="server" ControlToValidate="txtUID"
                ErrorMessage="User ID must be at least 5 characters." Text="*" /></p>
        <p>Password: <asp:TextBox ID="txtPW" runat="server" TextMode="Password" />
            <asp:RequiredFieldValidator ID="RequiredFieldValidator5" runat="server" ControlToValidate="txtPW"
                ErrorMessage="Password is required." Text="*" />
            <asp:RegularExpressionValidator ID="RegularExpressionValidator2" runat="server" ControlToValidate="txtPW"
                ValidationExpression=".{6,}" ErrorMessage="Password must be at least 6 characters." Text="*" /></p>
        <p>Verify password: <asp:TextBox ID="txtVerify" runat="server" TextMode="Password" />
            <asp:RequiredFieldValidator ID="RequiredFieldValidator6" runat="server" ControlToValidate="txtVerify"
                ErrorMessage="Verify the password." Text="*" />
            <asp:CompareValidator ID="CompareValidator1" runat="server" ControlToValidate="txtVerify" ControlToCompare="txtPW"
                ErrorMessage="The passwords do not match." Text="*" /></p>
        <p>Password hint (optional): <asp:TextBox ID="txtPWHint" runat="server" /></p>
        <p><asp:Button ID="btnCreate" runat="server" Text="Create account" />
            <asp:Button ID="btnCancel" runat="server" Text="Cancel" CausesValidation="false" /></p>
        <asp:ValidationSummary ID="ValidationSummary1" runat="server" />
    </form>
</body>
</html>
