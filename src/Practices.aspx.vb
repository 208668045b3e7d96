Partial Class Practices
    Inherits System.Web.UI.Page

End Class
