<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="WebForm6.aspx.vb" Inherits="TEDx_Synono.WebForm6" %>
<!DOCTYPE html>
<html>
<head>
    <meta charset="utf-8" />
    <title>WebForm6</title>
</head>
<body>
    <h1>WebForm6</h1>
    <p><a href="WebForm1.aspx">WebForm1</a></p>
</body>
</html>
