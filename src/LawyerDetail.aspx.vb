' Page class for a lawyer's details; its Load handler runs no code.
Imports GlobalObject

Partial Class LawyerDetail
    Inherits System.Web.UI.Page

#Region "PageEvents"
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub
#End Region

End Class
