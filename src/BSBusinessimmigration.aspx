<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="BSBusinessimmigration.aspx.vb" Inherits="BSBusinessimmigration" %>
<!DOCTYPE html>
<html>
<head>
    <title>Business immigration</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Business immigration</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
