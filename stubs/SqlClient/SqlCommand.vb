' Stands in for SQL Server's System.Data.SqlClient.SqlCommand: runs the statement on the SQLite database of its
' SqlConnection. Of T-SQL only what the program's statements need and SQLite lacks is translated:
' BACKUP DATABASE x TO DISK = @file [WITH INIT] writes a copy of the connection's database to that file.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.SqlClient

    Public Class SqlCommand
        Public CommandText As String = ""
        Public CommandType As CommandType = CommandType.Text
        Public Connection As SqlConnection
        Private ReadOnly _parameters As New SqlParameterCollection()

        Private Shared ReadOnly BackupStatement As New Regex("^\s*backup\s+database\s+\S+\s+to\s+disk\s*=\s*(\S+?)(\s+with\s+init)?\s*;?\s*$", RegexOptions.IgnoreCase)

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SqlConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public ReadOnly Property Parameters() As SqlParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>The SQLite command for this statement, on the open connection.</summary>
        Friend Function ToSqlite() As SqliteCommand
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            End If
            Dim cmd As New SqliteCommand(CommandText, Connection.Inner)
            For Each p As SqlParameter In _parameters
                cmd.Parameters.AddWithValue(p.ParameterName, p.StatementValue())
            Next
            Return cmd
        End Function

        Public Function ExecuteNonQuery() As Integer
            Dim backup As Match = BackupStatement.Match(CommandText)
            If backup.Success Then
                Backup1(backup.Groups(1).Value, backup.Groups(2).Success)
                Return -1
            End If
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Function ExecuteReader() As SqlDataReader
            Return New SqlDataReader(ToSqlite().ExecuteReader())
        End Function

        ''' <summary>BACKUP DATABASE: a consistent copy of the connection's database into the file (a parameter or a quoted name).</summary>
        Private Sub Backup1(ByVal target As String, ByVal init As Boolean)
            Dim file As String
            If target.StartsWith("@") Then
                file = CStr(_parameters.First(Function(p) String.Equals(p.ParameterName, target, StringComparison.OrdinalIgnoreCase)).StatementValue())
            Else
                file = target.Trim("'"c, "N"c)
            End If
            file = file.Replace("\"c, IO.Path.DirectorySeparatorChar)
            If IO.File.Exists(file) Then
                If Not init Then Throw New IO.IOException("The backup file " & file & " already exists.")
                IO.File.Delete(file)
            End If
            Using cmd As New SqliteCommand("VACUUM INTO @file", Connection.Inner)
                cmd.Parameters.AddWithValue("@file", file)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

    End Class

End Namespace
