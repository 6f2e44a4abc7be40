' Stands in for SQL Server's System.Data.SqlClient.SqlDataReader: reads the rows of an SQLite statement.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.SqlClient

    ''' <summary>
    ''' Unlike SqlClient's reader, this one has no Close or Dispose.
    ''' </summary>
    Public Class SqlDataReader
        Private ReadOnly _inner As SqliteDataReader

        Friend Sub New(ByVal inner As SqliteDataReader)
            _inner = inner
        End Sub

        Public Function Read() As Boolean
            Return _inner.Read()
        End Function

        Public ReadOnly Property FieldCount() As Integer
            Get
                Return _inner.FieldCount
            End Get
        End Property

        Public Function GetName(ByVal i As Integer) As String
            Return _inner.GetName(i)
        End Function

        Default Public ReadOnly Property Item(ByVal i As Integer) As Object
            Get
                Return _inner.GetValue(i)
            End Get
        End Property

    End Class

End Namespace
