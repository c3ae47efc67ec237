Option Strict On
Option Explicit On


Partial Public Class WebForm5
End Class
