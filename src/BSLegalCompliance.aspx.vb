Partial Class BSLegalCompliance
    Inherits System.Web.UI.Page

End Class
