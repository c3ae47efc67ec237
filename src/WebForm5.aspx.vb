''' <summary>
''' Handles the page's Load event with an empty body, adding no behaviour.
''' </summary>
Public Class WebForm5
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
