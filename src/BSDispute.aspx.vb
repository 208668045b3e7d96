Partial Class BSDispute
    Inherits System.Web.UI.Page

End Class
