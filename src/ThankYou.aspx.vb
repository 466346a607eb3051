''' <summary>
''' Target of the contact form's redirect; its Load handler runs no code.
''' </summary>
Public Class ThankYou
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
