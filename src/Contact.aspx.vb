' On postback, emails the visitor's name, email address and message to the ContactEmail app
' setting, then redirects to a confirmation page.
Partial Class Contact
    Inherits System.Web.UI.Page

    Protected Sub form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles form1.Load
        If IsPostBack Then
            Dim mail As New MailMessage()
            mail.To.Add(ConfigurationManager.AppSettings("ContactEmail"))
            mail.Subject = "Message from " & FirstName.Text & " " & LastName.Text
            mail.Body = "Email: " & Email.Text & vbCrLf & vbCrLf & Message.Text
            ' Server and default sender come from the mailSettings configuration section.
            Dim smtp As New SmtpClient()
            smtp.Send(mail)
            Response.Redirect("MailSendConfirmtion.aspx")
        End If
    End Sub

End Class
