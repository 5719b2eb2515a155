Partial Public Class InsHistory5010DS
End Class
