<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="WebForm3.aspx.vb" Inherits="TEDx_Synono.WebForm3" %>
<!DOCTYPE html>
<html>
<head>
    <meta charset="utf-8" />
    <title>WebForm3</title>
</head>
<body>
    <h1><%= CV(equipa, 1) %></h1>
    <p><%= CV(equipa, 2) %></p>
    <div><%= CV(equipa, 3) %></div>
    <p><a href="WebForm1.aspx">WebForm1</a></p>
</body>
</html>
