<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="ISHousing.aspx.vb" Inherits="ISHousing" %>
<!DOCTYPE html>
<html>
<head>
    <title>Housing</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Housing</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
