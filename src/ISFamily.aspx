<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="ISFamily.aspx.vb" Inherits="ISFamily" %>
<!DOCTYPE html>
<html>
<head>
    <title>Family law</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Family law</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
