Partial Class clubDataSet469999
    Partial Class MokalfatDataTable
    End Class

End Class
