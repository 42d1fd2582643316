Partial Public Class LogForm
End Class
