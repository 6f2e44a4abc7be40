Partial Class clubDataSet14

End Class
