Partial Class Lawyers
    Inherits System.Web.UI.Page

End Class
