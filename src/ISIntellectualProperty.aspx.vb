Partial Class ISIntellectualProperty
    Inherits System.Web.UI.Page

End Class
