Imports System.IO
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>
''' Sends the Contact Us form to the running site and reads the mail that smtp-sink writes to mail/.
''' </summary>
Public Class ContactUsTests
    ''' <summary>
    ''' The folder is resolved five directory levels above the test assembly's output folder, so the
    ''' test depends on that output path layout staying the same.
    ''' </summary>
    Private Shared ReadOnly MailFolder As String = Path.GetFullPath(Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", "..", "mail"))

    <Fact>
    Public Async Function SendMailsTheEnquiryThenShowsThankYou() As Task
        Dim form = Await PagesTests.Site.GetStringAsync("ContactUs.aspx")
        ' The list of existing mail files is taken before the post so that the new message can be
        ' found by set difference after the response.
        Dim before = Directory.GetFiles(MailFolder)
        Dim fields As New Dictionary(Of String, String) From {
            {"ctl00$CONTENT$txtName", "Jo & Co"},
            {"ctl00$CONTENT$txtEmail", "jo@example.org"},
            {"ctl00$CONTENT$txtContactNumber", "0123 456789"},
            {"ctl00$CONTENT$txtMessage", "Please call me back."},
            {"ctl00$CONTENT$Button1", "Send"}}
        ' A WebForms postback is only accepted with the view state and event validation tokens
        ' from the GET, so they are copied from the form HTML. The regex expects the value
        ' attribute to come straight after the id attribute.
        For Each hidden In {"__VIEWSTATE", "__EVENTVALIDATION"}
            fields(hidden) = Regex.Match(form, "id=""" & hidden & """ value=""([^""]*)""").Groups(1).Value
        Next

        Dim response = Await PagesTests.Site.PostAsync("ContactUs.aspx", New FormUrlEncodedContent(fields))

        ' The shared client does not follow redirects, so a successful send shows as a 302 Found
        ' pointing at the thank-you page.
        Assert.Equal(Net.HttpStatusCode.Found, response.StatusCode)
        Assert.EndsWith("/ThankYou.aspx", response.Headers.Location.ToString())
        ' Single throws unless exactly one new file has appeared, so a missing mail or an extra
        ' one fails the test.
        Dim mail = File.ReadAllText(Directory.GetFiles(MailFolder).Except(before).Single())
        ' The name "Jo & Co" is expected HTML-encoded as "Jo &amp; Co" in the mail.
        For Each expected In {"Subject: NEW ENQUIRY FROM WEBSITE", "To: info@contact-site.example", "Jo &amp; Co",
                              "jo@example.org", "0123 456789", "Please call me back."}
            Assert.Contains(expected, mail)
        Next
    End Function
End Class
