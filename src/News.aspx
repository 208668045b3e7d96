<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="News.aspx.vb" Inherits="News" %>
<!DOCTYPE html>
<html>
<head>
    <title>News</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>News</h1>
        <asp:Literal ID="Feed1" runat="server" />
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
