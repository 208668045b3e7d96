Partial Class Contact
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Wired to the form's Load, which fires after the page's Load, on every request.
    ''' </summary>
    Protected Sub form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles form1.Load
        If IsPostBack Then

        End If
    End Sub

End Class
