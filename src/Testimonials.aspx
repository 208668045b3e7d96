<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Testimonials.aspx.vb" Inherits="Testimonials" %>
<!DOCTYPE html>
<html>
<head>
    <title>Testimonials</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Testimonials</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
