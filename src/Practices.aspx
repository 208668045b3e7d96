<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Practices.aspx.vb" Inherits="Practices" %>
<!DOCTYPE html>
<html>
<head>
    <title>Practices</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Practices</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
