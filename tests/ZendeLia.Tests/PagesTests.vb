Imports System.Net.Http
Imports Xunit

''' <summary>
''' Talks HTTP to the site that test.sh starts at http://127.0.0.1:8080/.
''' </summary>
Public Class PagesTests
    ''' <summary>
    ''' Both test classes share this client. With redirects off, tests can assert on 302 responses
    ''' and their Location header. The trailing slash on BaseAddress lets relative paths such as
    ''' "ContactUs.aspx" resolve under the root, and an empty path requests the root itself.
    ''' </summary>
    Public Shared ReadOnly Site As New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False}) With {
        .BaseAddress = New Uri("http://127.0.0.1:8080/")}

    ''' <summary>
    ''' Each row gives a path and the exact text its h1 must hold. The empty path checks that the
    ''' site root serves the home page.
    ''' </summary>
    <Theory>
    <InlineData("", "Home")>
    <InlineData("Default.aspx", "Home")>
    <InlineData("AboutUs.aspx", "About Us")>
    <InlineData("OurServices.aspx", "Our Services")>
    <InlineData("ManagedServices.aspx", "Managed Services")>
    <InlineData("Networking.aspx", "Networking")>
    <InlineData("UnifiedCommunications.aspx", "Unified Communications")>
    <InlineData("ThankYou.aspx", "Thank You")>
    Public Async Function PageOpensInsideTheMasterLayout(path As String, heading As String) As Task
        Dim response = Await Site.GetAsync(path)
        Dim html = Await response.Content.ReadAsStringAsync()
        Assert.Equal(Net.HttpStatusCode.OK, response.StatusCode)
        Assert.Contains("<h1>" & heading & "</h1>", html)
        ' Every page must carry the same seven navigation links, which shows it rendered inside
        ' the shared layout. The match is on exact markup, so a change in quoting or extra
        ' attributes on the anchor would fail it.
        For Each link In {"Default.aspx", "AboutUs.aspx", "OurServices.aspx", "ManagedServices.aspx",
                          "Networking.aspx", "UnifiedCommunications.aspx", "ContactUs.aspx"}
            Assert.Contains("<a href=""" & link & """>", html)
        Next
    End Function
End Class
