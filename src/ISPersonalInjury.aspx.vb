Partial Class ISPersonalInjury
    Inherits System.Web.UI.Page

End Class
