''' <summary>
''' Page code-behind whose Load handler runs no server-side code.
''' </summary>
Public Class _Default
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
