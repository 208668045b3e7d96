<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="LawyerDetail.aspx.vb" Inherits="LawyerDetail" %>
<!DOCTYPE html>
<html>
<head>
    <title>Lawyer profile</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Lawyer profile</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
