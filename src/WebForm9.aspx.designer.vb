Option Strict On
Option Explicit On


Partial Public Class WebForm9
End Class
