''' <summary>
''' Master page code-behind whose Load handler runs no code.
''' </summary>
Public Class Master
    Inherits System.Web.UI.MasterPage

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub


End Class
