Partial Class clubDataSet23
End Class
