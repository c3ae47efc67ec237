<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="WebForm9.aspx.vb" Inherits="TEDx_Synono.WebForm9" %>
<!DOCTYPE html>
<html>
<head>
    <meta charset="utf-8" />
    <title>WebForm9</title>
</head>
<body>
    <h1>Media <%= media %></h1>
    <ul>
        <li><a href="WebForm9.aspx?m=1">Media 1</a></li>
        <li><a href="WebForm9.aspx?m=2">Media 2</a></li>
        <li><a href="WebForm9.aspx?m=3">Media 3</a></li>
    </ul>
    <p><a href="WebForm1.aspx">WebForm1</a></p>
</body>
</html>
