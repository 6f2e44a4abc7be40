Partial Class clubDataSet35
    Partial Class allDataTable

    End Class

End Class
