<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="SinglePost.aspx.vb" Inherits="SinglePost" %>
<!DOCTYPE html>
<html>
<head>
    <title>Post</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Post</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
