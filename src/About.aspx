<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="About.aspx.vb" Inherits="About" %>
<!DOCTYPE html>
<html>
<head>
    <title>About us</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>About us</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
