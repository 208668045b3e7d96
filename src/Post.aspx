<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Post.aspx.vb" Inherits="Post" %>
<!DOCTYPE html>
<html>
<head>
    <title>Posts</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Posts</h1>
        <ul>
            <li><a href="SinglePost.aspx">Post</a></li>
        </ul>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
