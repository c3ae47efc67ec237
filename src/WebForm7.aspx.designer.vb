Option Strict On
Option Explicit On


Partial Public Class WebForm7
End Class
