<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="BSLicenceandAdmin.aspx.vb" Inherits="BSLicenceandAdmin" %>
<!DOCTYPE html>
<html>
<head>
    <title>Licensing and administration</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Licensing and administration</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
