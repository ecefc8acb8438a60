''' <summary>
''' Drives create.aspx through Browser: Create fills and submits the form, and each test checks the
''' page the post ends on, its markup and the cookies the site set. A good form follows the redirect
''' to success.aspx and then on to login. A bad form, or Cancel, must stay on create.aspx with no
''' UserID cookie. The hint test reuses one browser, so the second account runs with the first one's
''' cookies still present.
''' </summary>
Public Class CreateTests
    ''' <summary>Fills create.aspx with a valid account but for the values given, and clicks Create account, in a new browser or the one given.</summary>
    Private Shared Function Create(firstName As String, userId As String, verify As String, hint As String, Optional browser As Browser = Nothing) As Browser
        ' A passed-in browser keeps its cookies for this create, which lets one session hold two
        ' accounts.
        If browser Is Nothing Then browser = New Browser()
        browser.Open("create.aspx")
        ' Every field not passed in has a fixed valid value, so a test changes only what it
        ' passes. The password is always secret1, so a mismatch comes from the verify value alone.
        browser.Click("btnCreate", "txtLname", "Avery", "txtFname", firstName, "txtDOB", "04/12/1990",
                      "txtUID", userId, "txtPW", "secret1", "txtVerify", verify, "txtPWHint", hint)
        Return browser
    End Function

    <Fact>
    Public Sub CreateAccountSetsTheCookiesAndLogsIn()
        Dim browser As Browser = Create("Tom & Jerry", "avery", "secret1", "")
        Assert.Equal("success.aspx", browser.Page)
        ' The label text is raw HTML, so the ampersand appears encoded here but plain in the
        ' FirstName cookie.
        Assert.Equal("Tom &amp; Jerry, you have successfully created an account with the username of: avery, and a password of: secret1.",
                     browser.Label("lblSuccess"))
        Assert.Equal("Tom & Jerry", browser.Cookie("FirstName").Value)
        Assert.True(browser.Cookie("Password").HttpOnly)

        browser.Click("lnkLogin")
        Assert.Equal("default.aspx", browser.Page)
        ' The login page fills the user field from the UserID cookie that create set.
        Assert.Contains("value=""avery""", browser.Tag("txtUser"))
        browser.Click("btnLogin", "txtUser", "avery", "txtPW", "secret1")
        Assert.Equal("userHome.aspx", browser.Page)
    End Sub

    <Theory>
    <InlineData("jorda", "secret2", "The passwords do not match.")>
    <InlineData("jord", "secret1", "User ID must be at least 5 characters.")>
    Public Sub BadFormStaysWithItsMessage(userId As String, verify As String, message As String)
        Dim browser As Browser = Create("Tom", userId, verify, "")
        Assert.Equal("create.aspx", browser.Page)
        Assert.Contains("<li>" & message & "</li>", browser.Html)
        ' Exactly one list item shows that each case gives only its own message.
        Assert.Single(Regex.Matches(browser.Html, "<li>"))
        Assert.Null(browser.Cookie("UserID"))
    End Sub

    <Fact>
    Public Sub TickingTheHintBoxShowsTheHint()
        Dim browser As Browser = Create("Tom", "avery", "secret1", "my cat")
        browser.Click("lnkLogin")
        Assert.Equal("", browser.Label("lblHint"))
        ' The checkbox posts back by itself, so Click sends it as __EVENTTARGET along with its
        ' checked value.
        Assert.Contains("__doPostBack", browser.Tag("chkHint"))
        browser.Click("chkHint", "chkHint", "on")
        Assert.Equal("my cat", browser.Label("lblHint"))

        'a second account in the same session, with no hint, has none
        browser = Create("Tom", "avery", "secret1", "", browser)
        browser.Click("lnkLogin")
        Assert.Contains("disabled", browser.Tag("chkHint"))
        Assert.Equal("No hint was created.", browser.Label("lblHint"))
    End Sub

    <Fact>
    Public Sub CancelEmptiesTheForm()
        Dim browser As New Browser()
        browser.Open("create.aspx")
        browser.Click("btnCancel", "txtLname", "Avery", "txtUID", "jo", "txtVerify", "other")
        Assert.Equal("create.aspx", browser.Page)
        ' With no value attribute, the fields came back empty even though the post carried values.
        Assert.DoesNotContain("value=", browser.Tag("txtLname"))
        Assert.DoesNotContain("value=", browser.Tag("txtUID"))
        Assert.DoesNotContain("<li>", browser.Html)
        Assert.Null(browser.Cookie("UserID"))
    End Sub
End Class
