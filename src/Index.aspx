<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Index.aspx.vb" Inherits="Index" %>
<!DOCTYPE html>
<html>
<head>
    <title>Home</title>
</head>
<body>
    <form id="form1" runat="server">
        <h1>Home</h1>
        <ul>
            <li><a href="About.aspx">About us</a></li>
            <li><a href="Practices.aspx">Practices</a></li>
            <li><a href="BusinessServices.aspx">Business services</a></li>
            <li><a href="IndividualServices.aspx">Individual services</a></li>
            <li><a href="Lawyers.aspx">Our lawyers</a></li>
            <li><a href="Career.aspx">Careers</a></li>
            <li><a href="News.aspx">News</a></li>
            <li><a href="Post.aspx">Posts</a></li>
            <li><a href="Testimonials.aspx">Testimonials</a></li>
            <li><a href="Contact.aspx">Contact us</a></li>
        </ul>
    </form>
</body>
</html>
