Partial Class BSProperty
    Inherits System.Web.UI.Page

End Class
