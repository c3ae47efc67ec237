<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="WebForm1.aspx.vb" Inherits="TEDx_Synono.WebForm1" %>
<!DOCTYPE html>
<html>
<head>
    <meta charset="utf-8" />
    <title>TEDx Synono</title>
</head>
<body>
    <h1>TEDx Synono</h1>
    <ul>
        <li><a href="WebForm3.aspx">WebForm3</a></li>
        <li><a href="WebForm4.aspx">WebForm4</a></li>
        <li><a href="WebForm5.aspx">WebForm5</a></li>
        <li><a href="WebForm6.aspx">WebForm6</a></li>
        <li><a href="WebForm7.aspx">WebForm7</a></li>
        <li><a href="WebForm9.aspx">WebForm9</a></li>
    </ul>
</body>
</html>
