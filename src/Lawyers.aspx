<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Lawyers.aspx.vb" Inherits="Lawyers" %>
<!DOCTYPE html>
<html>
<head>
    <title>Our lawyers</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Our lawyers</h1>
        <ul>
            <li><a href="LawyerDetail.aspx">Lawyer profile</a></li>
        </ul>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
