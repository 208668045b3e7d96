Partial Class News
    Inherits System.Web.UI.Page

End Class
