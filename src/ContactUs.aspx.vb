' Turns the contact form's four fields into an HTML table, emails it to one fixed inbox, and then
' sends the visitor to ThankYou.aspx. Each field is HTML-encoded before it goes into the body, so
' markup a visitor types shows as plain text. The SmtpClient is built without arguments, so its
' host and port come from the application's mail settings.
Imports System.Net.Mail
Public Class ContactUs
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' If Send throws, the Finally block still disposes the client and the message. The exception
    ''' then propagates and the redirect is skipped.
    ''' </summary>
    Protected Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim noreply As New MailMessage("noreply@contact-site.example", "info@contact-site.example")
        noreply.Subject = "NEW ENQUIRY FROM WEBSITE"
        Dim message As String
        message = "<table style='font-family: Century Gothic; font-size: 12pt' cellpadding='0' cellspacing='5' border='0'>"
        message += "<tr><td style='color: #000000'><b>&nbsp; Name: </b></td><td style='color: #bf9436'>" & Server.HtmlEncode(txtName.Value) & vbFormFeed & "</td></tr>"
        message += "<tr><td style='color: #000000'><b>&nbsp; Contact Number: </b></td><td style='color: #bf9436'>" & Server.HtmlEncode(txtContactNumber.Value) & vbFormFeed & "</td></tr>"
        message += "<tr><td style='color: #000000'><b>&nbsp; Email Address: </b></td><td style='color: #bf9436'>" & Server.HtmlEncode(txtEmail.Value) & vbFormFeed & "</td></tr>"
        message += "<tr><td style='color: #000000'><b>&nbsp; Message: </b></td><td style='color: #bf9436'>" & Server.HtmlEncode(txtMessage.Value) & vbFormFeed & "</td></tr>"
        message += vbFormFeed

        message += "</table>"
        noreply.Body = message
        ' This flag is needed for mail readers to render the table instead of showing the raw
        ' tags.
        noreply.IsBodyHtml = True
        Dim client As Net.Mail.SmtpClient
        client = New Net.Mail.SmtpClient
        Try
            client.Send(noreply)
        Finally
            client.Dispose()
            noreply.Dispose()
        End Try
        ' The redirect is reached only after a successful send.
        Response.Redirect("ThankYou.aspx")
    End Sub


End Class
