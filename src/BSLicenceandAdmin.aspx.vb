Partial Class BSLicenceandAdmin
    Inherits System.Web.UI.Page

End Class
