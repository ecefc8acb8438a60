''' <summary>
''' Confirms a new account by echoing the first name, username and password read from cookies, plus
''' the application-wide developer info; the login link returns to default.aspx.
''' </summary>
Public Class success
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'HTML-encode cookie values as protection against XSS
        If Not IsPostBack Then
            ' The message is set only on the first request, not on postbacks such as the login
            ' link click.
            If Not (Request.Cookies("FirstName") Is Nothing) Then
                lblSuccess.Text = Server.HtmlEncode(Request.Cookies("FirstName").Value) & ", you have successfully created an account with the username of: " & Server.HtmlEncode(Request.Cookies("UserID").Value) & ", and a password of: " & Server.HtmlEncode(Request.Cookies("Password").Value) & "."
            End If
        End If

        lblInfo.Text = Application("DeveloperInfo")
    End Sub

    Protected Sub lnkLogin_Click(sender As Object, e As EventArgs) Handles lnkLogin.Click
        Response.Redirect("default.aspx")
    End Sub
End Class
