Partial Class Testimonials
    Inherits System.Web.UI.Page

End Class
