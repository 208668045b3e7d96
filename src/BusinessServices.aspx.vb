Imports System.Web

Partial Class BusinessServices
    Inherits System.Web.UI.Page

End Class
