Option Strict On
Option Explicit On


Partial Public Class WebForm3
End Class
