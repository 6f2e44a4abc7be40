Partial Public Class clubDataSet35
    Inherits Global.System.Data.DataSet
    
End Class
