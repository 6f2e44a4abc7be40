Partial Class clubDataSet73

    Partial Public Class classDataTable

    End Class

End Class
