<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="WebForm5.aspx.vb" Inherits="TEDx_Synono.WebForm5" %>
<!DOCTYPE html>
<html>
<head>
    <meta charset="utf-8" />
    <title>WebForm5</title>
</head>
<body>
    <h1>WebForm5</h1>
    <p><a href="WebForm1.aspx">WebForm1</a></p>
</body>
</html>
