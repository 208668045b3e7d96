Partial Class Index
    Inherits System.Web.UI.Page

End Class
