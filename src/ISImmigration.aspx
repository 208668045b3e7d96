<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="ISImmigration.aspx.vb" Inherits="ISImmigration" %>
<!DOCTYPE html>
<html>
<head>
    <title>Immigration</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Immigration</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
