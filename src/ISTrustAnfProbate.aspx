<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="ISTrustAnfProbate.aspx.vb" Inherits="ISTrustAnfProbate" %>
<!DOCTYPE html>
<html>
<head>
    <title>Trusts and probate</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Trusts and probate</h1>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
