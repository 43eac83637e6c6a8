Partial Public Class Form1
    Public Class TabPageManager
    End Class
End Class
