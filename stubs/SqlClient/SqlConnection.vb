' Stands in for SQL Server's System.Data.SqlClient.SqlConnection: the database named by the connection
' string's catalog is an SQLite file in the program's folder (Mono.Data.Sqlite), created from CLUBDB.sql when missing.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.SqlClient

    Public Class SqlConnection
        Implements IDisposable

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        Public ReadOnly Property State() As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        ''' <summary>The SQLite file that stands for the catalog (Initial Catalog or Database) of the connection string.</summary>
        Public ReadOnly Property DatabaseFile() As String
            Get
                Dim cs As New Common.DbConnectionStringBuilder()
                cs.ConnectionString = _connectionString
                Dim catalog As Object = Nothing
                If Not cs.TryGetValue("Initial Catalog", catalog) AndAlso Not cs.TryGetValue("Database", catalog) Then
                    Throw New InvalidOperationException("The connection string names no database.")
                End If
                Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, CStr(catalog) & ".db")
            End Get
        End Property

        Public Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection was not closed.")
            Dim file As String = DatabaseFile
            Dim create As Boolean = Not IO.File.Exists(file)
            Inner = New SqliteConnection("Data Source=" & file & ";Version=3")
            Inner.Open()
            If create Then
                ' A new database gets the tables of CLUBDB.sql, which ships beside the program.
                Using cmd As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CLUBDB.sql")), Inner)
                    cmd.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            If Inner IsNot Nothing Then
                Inner.Dispose()
                Inner = Nothing
            End If
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

    End Class

End Namespace
