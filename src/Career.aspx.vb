Partial Class Career
    Inherits System.Web.UI.Page

End Class
