Public Class WebForm9
    Inherits System.Web.UI.Page

    Public media As Integer

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Integer.TryParse(Request("m"), media)
        ' A missing m, or text that is not a whole number, gives 0. Both 0 and values above 3
        ' become 1, while negatives stay as they are.
        If media = 0 Or media > 3 Then
            media = 1
        End If
    End Sub
End Class
