Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>
''' Both tests share one SiteFixture, so the site is started once for the class, and its client
''' never follows redirects.
''' </summary>
Public Class FaqPageTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly _site As SiteFixture

    Public Sub New(ByVal site As SiteFixture)
        _site = site
    End Sub

    <Fact>
    Public Sub FaqPageOpensWithTitleAndAllPanes()
        Dim response As HttpResponseMessage = _site.Client.GetAsync("faq.aspx").Result
        Dim html As String = response.Content.ReadAsStringAsync().Result
        ' The expected title prefix is the value of the web.config add element whose key is
        ' WebSiteName; Single throws unless exactly one such element exists.
        Dim webSiteName As String = XDocument.Load(IO.Path.Combine(_site.Root, "src", "web.config")).Descendants("add").Single(Function(a) a.@key = "WebSiteName").@value

        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Assert.Equal(webSiteName & "Frequently Asked Questions", Regex.Match(html, "<title>\s*(.*?)\s*</title>").Groups(1).Value)
        Assert.Equal(25, Regex.Matches(html, "<input type=""image""").Count)
        Assert.Equal(25, Regex.Matches(html, "id=""accRedemptions_Content\d+""").Count)
        ' The accordion hides every content div except the one at SelectedIndex, so only one of
        ' the 25 panes is left visible.
        Assert.Equal(24, Regex.Matches(html, "id=""accRedemptions_Content\d+"" style=""display:none;""").Count)
        Assert.Contains("name=""btnBack"" value=""Back""", html)
    End Sub

    <Fact>
    Public Sub BackRedirectsToLogin()
        Dim html As String = _site.Client.GetStringAsync("faq.aspx").Result
        Dim form As New Dictionary(Of String, String) From {{"btnBack", "Back"}}
        ' A Web Forms postback has to send back the page's view state and event validation fields,
        ' or the Back click is rejected; the pattern expects the rendered order name, id, value.
        For Each field As String In {"__VIEWSTATE", "__EVENTVALIDATION"}
            form(field) = Regex.Match(html, "name=""" & field & """ id=""" & field & """ value=""([^""]*)""").Groups(1).Value
        Next

        Dim response As HttpResponseMessage = _site.Client.PostAsync("faq.aspx", New FormUrlEncodedContent(form)).Result

        ' Redirects are not followed, so the test sees the 302 itself and reads its Location
        ' header.
        Assert.Equal(HttpStatusCode.Found, response.StatusCode)
        Assert.EndsWith("login.aspx", response.Headers.Location.OriginalString)
    End Sub
End Class
