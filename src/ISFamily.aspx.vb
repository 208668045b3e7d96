Partial Class ISFamily
    Inherits System.Web.UI.Page

End Class
