Partial Class att2000DataSet
    Partial Public Class CHECKINOUTDataTable

    End Class

End Class
