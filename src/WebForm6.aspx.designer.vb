Option Strict On
Option Explicit On


Partial Public Class WebForm6
End Class
