Public Class userHome
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'only a visitor who has logged in on default.aspx sees this page
        If Session("UserID") Is Nothing Then
            Response.Redirect("default.aspx")
        End If

        lblInfo.Text = Application("DeveloperInfo")
    End Sub

    Protected Sub btnLogOut_Click(sender As Object, e As EventArgs) Handles btnLogOut.Click
        Session.Remove("UserID")
        Response.Redirect("default.aspx")
    End Sub
End Class
