''' <summary>
''' Uses the running site as a browser does: keeps its cookies, follows redirects,
''' and posts a form back with every hidden input that the page holds.
''' </summary>
Public Class Browser
    Public Shared ReadOnly Site As New Uri("http://127.0.0.1:8080/")
    Public ReadOnly Cookies As New CookieContainer()
    Public Page As String   'the page the last response came from, such as "default.aspx"
    Public Html As String
    Private ReadOnly client As HttpClient

    Public Sub New()
        client = New HttpClient(New HttpClientHandler With {.CookieContainer = Cookies}) With {.BaseAddress = Site}
    End Sub

    Public Sub Open(url As String)
        Take(client.GetAsync(url).Result)
    End Sub

    ''' <summary>
    ''' Clicks the submit button named target, or else raises a postback for the control target,
    ''' sending the hidden inputs and the fields given as name, value pairs.
    ''' </summary>
    Public Sub Click(target As String, ParamArray fields() As String)
        Dim form As New Dictionary(Of String, String)
        For Each m As Match In Regex.Matches(Html, "<input type=""hidden"" name=""([^""]*)""[^>]*value=""([^""]*)""")
            form(m.Groups(1).Value) = WebUtility.HtmlDecode(m.Groups(2).Value)
        Next
        Dim button As Match = Regex.Match(Tag(target), "type=""submit"".*value=""([^""]*)""")
        If button.Success Then
            form(target) = WebUtility.HtmlDecode(button.Groups(1).Value)
        Else
            form("__EVENTTARGET") = target
        End If
        For i As Integer = 0 To fields.Length - 1 Step 2
            form(fields(i)) = fields(i + 1)
        Next
        Take(client.PostAsync(Page, New FormUrlEncodedContent(form)).Result)
    End Sub

    ''' <summary>The input tag whose name is given, or "" where the page has none.</summary>
    Public Function Tag(name As String) As String
        Return Regex.Match(Html, "<input[^>]*name=""" & name & """[^>]*>").Value
    End Function

    ''' <summary>The HTML inside the span of a label.</summary>
    Public Function Label(id As String) As String
        Return Regex.Match(Html, "<span id=""" & id & """[^>]*>(.*?)</span>", RegexOptions.Singleline).Groups(1).Value
    End Function

    Public Function Cookie(name As String) As Cookie
        Return Cookies.GetCookies(Site)(name)
    End Function

    Private Sub Take(response As HttpResponseMessage)
        Html = response.Content.ReadAsStringAsync().Result
        Assert.True(response.IsSuccessStatusCode, Html)
        Page = response.RequestMessage.RequestUri.Segments.Last()
    End Sub
End Class
