''' <summary>
''' Checks the login page's button states, its hint box, and moves among the default, userHome and
''' error pages. Most tests start from WithAccount, which sets the cookies directly instead of
''' filling in create.aspx. The login result depends on both the typed fields and those cookies. The
''' expiry case marks the cookies expired after the page loads, so the post goes without them.
''' </summary>
Public Class LoginTests
    ''' <summary>A browser that holds the account cookies that create.aspx sets.</summary>
    Private Shared Function WithAccount() As Browser
        Dim browser As New Browser()
        ' Each cookie is tied to the test site's host and root path, so every page request carries
        ' it.
        browser.Cookies.Add(New Cookie("UserID", "jordan", "/", Browser.Site.Host))
        browser.Cookies.Add(New Cookie("Password", "secret1", "/", Browser.Site.Host))
        Return browser
    End Function

    <Fact>
    Public Sub LoginPageStateFollowsTheUserIdCookie()
        Dim visitor As New Browser()
        visitor.Open("default.aspx")
        ' With no UserID cookie, only Create account can be used. Once the cookie exists, the
        ' enabled and disabled buttons swap.
        Assert.Contains("disabled", visitor.Tag("btnLogin"))
        Assert.DoesNotContain("disabled", visitor.Tag("btnCreate"))
        Assert.DoesNotContain("value=", visitor.Tag("txtUser"))

        Dim member As Browser = WithAccount()
        member.Open("default.aspx")
        Assert.Contains("value=""jordan""", member.Tag("txtUser"))
        Assert.Contains("disabled", member.Tag("btnCreate"))
        Assert.DoesNotContain("disabled", member.Tag("btnLogin"))
    End Sub

    <Fact>
    Public Sub WithoutHintTheHintBoxIsDisabled()
        Dim browser As New Browser()
        browser.Open("default.aspx")
        Assert.Contains("disabled", browser.Tag("chkHint"))
        Assert.Equal("No hint was created.", browser.Label("lblHint"))
    End Sub

    <Fact>
    Public Sub LogInLeadsHomeOnlyWithTheRightPassword()
        Dim browser As Browser = WithAccount()
        browser.Open("userHome.aspx")
        ' Without a login, userHome.aspx redirects to the login page, and Take records that page
        ' as Page.
        Assert.Equal("default.aspx", browser.Page)
        browser.Click("btnLogin", "txtUser", "jordan", "txtPW", "secret1")
        Assert.Equal("userHome.aspx", browser.Page)

        browser.Open("default.aspx")
        browser.Click("btnLogin", "txtUser", "jordan", "txtPW", "secret2")
        Assert.Equal("error.aspx", browser.Page)

        'the account's cookies expire while the login page is open
        browser.Open("default.aspx")
        ' An expired cookie is not sent with the next request, even though this page was rendered
        ' while it existed.
        browser.Cookie("UserID").Expired = True
        browser.Cookie("Password").Expired = True
        browser.Click("btnLogin", "txtUser", "jordan", "txtPW", "secret1")
        Assert.Equal("error.aspx", browser.Page)
    End Sub

    <Fact>
    Public Sub ButtonsLeadToTheirPages()
        Dim browser As New Browser()
        browser.Open("default.aspx")
        browser.Click("btnCreate")
        Assert.Equal("create.aspx", browser.Page)

        browser = WithAccount()
        browser.Open("error.aspx")
        Assert.Equal("Lab 5 - Jordan Avery", browser.Label("lblInfo"))
        browser.Click("btnTryAgain")
        Assert.Equal("default.aspx", browser.Page)

        browser.Click("btnLogin", "txtUser", "jordan", "txtPW", "secret1")
        Assert.Equal("Lab 5 - Jordan Avery", browser.Label("lblInfo"))
        ' Logging out must also block userHome.aspx, as the open below checks.
        browser.Click("btnLogOut")
        Assert.Equal("default.aspx", browser.Page)
        browser.Open("userHome.aspx")
        Assert.Equal("default.aspx", browser.Page)
    End Sub
End Class
