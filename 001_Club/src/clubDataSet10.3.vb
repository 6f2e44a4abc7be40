Partial Class clubDataSet10
    Partial Class d1DataTable

    End Class


    Partial Class d2DataTable

    End Class

End Class
