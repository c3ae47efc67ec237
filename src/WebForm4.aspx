<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="WebForm4.aspx.vb" Inherits="TEDx_Synono.WebForm4" %>
<!DOCTYPE html>
<html>
<head>
    <meta charset="utf-8" />
    <title>WebForm4</title>
</head>
<body>
    <h1><%= CV(orador, 1) %></h1>
    <div><%= CV(orador, 2) %></div>
    <p><%= CV(orador, 3) %></p>
    <div><%= CV(orador, 4) %></div>
    <p><a href="WebForm1.aspx">WebForm1</a></p>
</body>
</html>
