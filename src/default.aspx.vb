''' <summary>
''' Checks typed login details against a user ID and password kept in browser cookies. Each load
''' shows the session's hint only while the checkbox is ticked, and enables either login or account
''' creation depending on whether the UserID cookie exists, prefilling the name from it. A match
''' stores the user ID in session and redirects to userHome.aspx; any mismatch goes to error.aspx.
''' </summary>
Public Class _default
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        txtUser.Focus()

        lblInfo.Text = Application("DeveloperInfo")

        If Session("Hint") Is Nothing Then
            chkHint.Enabled = False
            lblHint.Text = "No hint was created."
        Else
            chkHint.Enabled = True
            If chkHint.Checked Then
                lblHint.Text = Session("Hint").ToString
            Else
                lblHint.Text = ""
            End If

        End If

        If Request.Cookies("UserID") Is Nothing Then
            btnLogin.Enabled = False
            txtUser.Text = ""
        Else
            btnCreate.Enabled = False
            txtUser.Text = Request.Cookies("UserID").Value
        End If

    End Sub


    Protected Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        ' AndAlso short-circuits, so the UserID cookie's Value is read only after its Nothing
        ' check passes.
        If Request.Cookies("UserID") IsNot Nothing AndAlso txtUser.Text = Request.Cookies("UserID").Value AndAlso txtPW.Text = Request.Cookies("Password").Value Then
            Session("UserID") = txtUser.Text
            Response.Redirect("userHome.aspx")
        Else
            Response.Redirect("error.aspx")
        End If
    End Sub

    Protected Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Response.Redirect("create.aspx")
    End Sub
End Class
