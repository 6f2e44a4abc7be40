' Stands in for SQL Server's System.Data.SqlClient.SqlException: the error of a statement that the database refuses.
Namespace Global.System.Data.SqlClient

    Public Class SqlException
        Inherits Exception

        Public Sub New(ByVal message As String, Optional ByVal inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class

End Namespace
