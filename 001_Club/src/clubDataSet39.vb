Partial Class clubDataSet39
End Class
