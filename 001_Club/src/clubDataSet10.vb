Partial Public Class clubDataSet10
End Class
