Partial Class clubDataSet4

End Class
