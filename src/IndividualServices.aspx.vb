Partial Class IndividualServices
    Inherits System.Web.UI.Page

End Class
