Partial Public Class F5xx8

End Class
