Partial Public Class Problem3pic
End Class
