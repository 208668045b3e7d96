<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Contact.aspx.vb" Inherits="Contact" %>
<!DOCTYPE html>
<html>
<head>
    <title>Contact us</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Contact us</h1>
        <p><label for="FirstName">First name</label> <asp:TextBox ID="FirstName" runat="server" /></p>
        <p><label for="LastName">Last name</label> <asp:TextBox ID="LastName" runat="server" /></p>
        <p><label for="Email">Email</label> <asp:TextBox ID="Email" runat="server" /></p>
        <p><label for="Message">Message</label> <asp:TextBox ID="Message" runat="server" TextMode="MultiLine" /></p>
        <p><input type="submit" value="Send" /></p>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
