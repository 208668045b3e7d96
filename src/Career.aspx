<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Career.aspx.vb" Inherits="Career" %>
<!DOCTYPE html>
<html>
<head>
    <title>Careers</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Careers</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
