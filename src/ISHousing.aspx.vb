Partial Class ISHousing
    Inherits System.Web.UI.Page

End Class
