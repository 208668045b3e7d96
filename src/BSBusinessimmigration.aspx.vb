Partial Class BSBusinessimmigration
    Inherits System.Web.UI.Page

End Class
