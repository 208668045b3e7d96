<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="BSProperty.aspx.vb" Inherits="BSProperty" %>
<!DOCTYPE html>
<html>
<head>
    <title>Commercial property</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Commercial property</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
