''' <summary>
''' Checks that the login page shows its developer line in lblInfo.
''' </summary>
Public Class SiteTests
    <Fact>
    Public Sub LoginPageShowsTheDeveloperLine()
        Dim browser As New Browser()
        browser.Open("default.aspx")
        Assert.Equal("Lab 5 - Jordan Avery", browser.Label("lblInfo"))
    End Sub
End Class
