Partial Class ISImmigration
    Inherits System.Web.UI.Page

End Class
