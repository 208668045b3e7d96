Imports System.Web.UI
Imports Telerik.Web


Partial Class MailSendConfirmtion
    Inherits System.Web.UI.Page

End Class
