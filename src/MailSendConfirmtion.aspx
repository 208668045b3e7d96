<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="MailSendConfirmtion.aspx.vb" Inherits="MailSendConfirmtion" %>
<!DOCTYPE html>
<html>
<head id="Head1" runat="server">
    <title>Message sent</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Message sent</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
