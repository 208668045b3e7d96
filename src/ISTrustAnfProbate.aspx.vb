Partial Class ISTrustAnfProbate
    Inherits System.Web.UI.Page

End Class
