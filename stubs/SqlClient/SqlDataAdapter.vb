' Stands in for SQL Server's System.Data.SqlClient.SqlDataAdapter: fills a DataSet or DataTable from an SQLite query,
' opening and closing the connection itself when it was closed, as SqlDataAdapter does.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.SqlClient

    Public Class SqlDataAdapter
        Implements IDisposable

        Public SelectCommand As SqlCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As SqlConnection)
            SelectCommand = New SqlCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return Fill(dataSet, "Table")
        End Function

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Run(Function(a) a.Fill(dataSet, srcTable))
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Run(Function(a) a.Fill(dataTable))
        End Function

        Private Function Run(ByVal fill1 As Func(Of SqliteDataAdapter, Integer)) As Integer
            ' A SelectCommand or Connection left as Nothing fails here with a
            ' NullReferenceException, unlike SqlDataAdapter, whose Fill throws an
            ' InvalidOperationException for either.
            Dim connection As SqlConnection = SelectCommand.Connection
            Dim wasClosed As Boolean = connection.State <> ConnectionState.Open
            If wasClosed Then connection.Open()
            Try
                Using cmd As SqliteCommand = SelectCommand.ToSqlite(), a As New SqliteDataAdapter(cmd)
                    Return fill1(a)
                End Using
            Finally
                If wasClosed Then connection.Close()
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

End Namespace
