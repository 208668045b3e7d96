Partial Class SinglePost
    Inherits System.Web.UI.Page

End Class
