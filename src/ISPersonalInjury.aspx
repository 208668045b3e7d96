<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="ISPersonalInjury.aspx.vb" Inherits="ISPersonalInjury" %>
<!DOCTYPE html>
<html>
<head>
    <title>Personal injury</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Personal injury</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
