<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="BSLegalCompliance.aspx.vb" Inherits="BSLegalCompliance" %>
<!DOCTYPE html>
<html>
<head>
    <title>Legal compliance</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Legal compliance</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
