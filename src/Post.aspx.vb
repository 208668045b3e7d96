Partial Class Post
    Inherits System.Web.UI.Page

End Class
