Partial Class clubDataSet469999
End Class
