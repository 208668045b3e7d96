<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="BusinessServices.aspx.vb" Inherits="BusinessServices" %>
<!DOCTYPE html>
<html>
<head>
    <title>Business services</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Business services</h1>
        <ul>
            <li><a href="BSBusinessimmigration.aspx">Business immigration</a></li>
            <li><a href="BSDispute.aspx">Dispute resolution</a></li>
            <li><a href="BSLegalCompliance.aspx">Legal compliance</a></li>
            <li><a href="BSLicenceandAdmin.aspx">Licensing and administration</a></li>
            <li><a href="BSProperty.aspx">Commercial property</a></li>
        </ul>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
