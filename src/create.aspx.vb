Imports System.Web
Imports System.Web.UI.WebControls

Public Class create
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'set focus to textbox Lname
        txtLname.Focus()

        'Developer info is stored in application variable
        'Access developer info via the global.asax file
        lblInfo.Text = Application("DeveloperInfo")

    End Sub


    ''' <summary>
    ''' Validation method for the UID
    ''' UID must be at least 5 characters
    ''' Compares user input to UID length to determine valid or invalid
    ''' Sets invalid args to false
    ''' </summary>
    Protected Sub valUID_ServerValidate(source As Object, args As ServerValidateEventArgs) Handles valUID.ServerValidate
        'validate length of UID
        If txtUID.Text.Length >= 5 Then
            args.IsValid = True
        Else
            args.IsValid = False
        End If
    End Sub


    ''' <summary>
    ''' Makes a cookie for each of the three properties from textboxes on the page
    ''' Sets a session variable Hint
    ''' Redirects to the success page using response.redirect
    ''' </summary>
    Protected Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Dim fName As HttpCookie
        Dim uid As HttpCookie
        Dim pw As HttpCookie

        If Page.IsValid Then

            'cookies
            fName = New HttpCookie("FirstName", txtFname.Text)
            uid = New HttpCookie("UserID", txtUID.Text)
            pw = New HttpCookie("Password", txtPW.Text)

            'expires in 5 minutes
            fName.Expires = DateTime.Now.AddMinutes(5)
            uid.Expires = DateTime.Now.AddMinutes(5)
            pw.Expires = DateTime.Now.AddMinutes(5)

            'password cookie is sent only to the server, and only over https when the page uses it
            pw.HttpOnly = True
            pw.Secure = Request.IsSecureConnection

            'Adds cookies to each key
            Response.Cookies.Add(fName)
            Response.Cookies.Add(uid)
            Response.Cookies.Add(pw)

            'PW hint is stored in a session variable in case of user forgetting their password
            If txtPWHint.Text <> "" Then
                Session("Hint") = txtPWHint.Text
            Else
                Session.Remove("Hint")
            End If


            'File is redirected using response.redirect
            Response.Redirect("success.aspx")
        End If

    End Sub


    ''' <summary>
    ''' Takes user back to original screen with response.redirect
    ''' </summary>
    Protected Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Response.Redirect("create.aspx")
    End Sub
End Class
