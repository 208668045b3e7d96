<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="IndividualServices.aspx.vb" Inherits="IndividualServices" %>
<!DOCTYPE html>
<html>
<head>
    <title>Individual services</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Individual services</h1>
        <ul>
            <li><a href="ISFamily.aspx">Family law</a></li>
            <li><a href="ISHousing.aspx">Housing</a></li>
            <li><a href="ISImmigration.aspx">Immigration</a></li>
            <li><a href="ISIntellectualProperty.aspx">Intellectual property</a></li>
            <li><a href="ISPersonalInjury.aspx">Personal injury</a></li>
            <li><a href="ISTrustAnfProbate.aspx">Trusts and probate</a></li>
        </ul>
        <p><a href="Index.aspx">Home</a></p>
    </form>
</body>
</html>
