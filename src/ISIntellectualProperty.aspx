<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="ISIntellectualProperty.aspx.vb" Inherits="ISIntellectualProperty" %>
<!DOCTYPE html>
<html>
<head>
    <title>Intellectual property</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Intellectual property</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
