''' <summary>
''' Shows the application-wide developer info and sends the user back to the login page through the
''' Try Again button.
''' </summary>
Public Class _error
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lblInfo.Text = Application("DeveloperInfo")
    End Sub

    Protected Sub btnTryAgain_Click(sender As Object, e As EventArgs) Handles btnTryAgain.Click
        Response.Redirect("default.aspx")
    End Sub

End Class
