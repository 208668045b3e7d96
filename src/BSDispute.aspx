<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="BSDispute.aspx.vb" Inherits="BSDispute" %>
<!DOCTYPE html>
<html>
<head>
    <title>Dispute resolution</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Dispute resolution</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
