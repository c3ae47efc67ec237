<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="WebForm7.aspx.vb" Inherits="TEDx_Synono.WebForm7" %>
<!DOCTYPE html>
<html>
<head>
    <meta charset="utf-8" />
    <title>WebForm7</title>
</head>
<body>
    <h1>WebForm7</h1>
    <p><a href="WebForm1.aspx">WebForm1</a></p>
</body>
</html>
