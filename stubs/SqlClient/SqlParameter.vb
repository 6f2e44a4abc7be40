' Stands in for SQL Server's System.Data.SqlClient.SqlParameter and SqlParameterCollection: a named value with its
' SQL Server type, converted as SQL Server's client converts it before it reaches the SQLite statement.
Imports System.Globalization

Namespace Global.System.Data.SqlClient

    Public Class SqlParameter
        Public ParameterName As String
        Public SqlDbType As SqlDbType
        Public Size As Integer
        Public Value As Object

        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, Optional ByVal size As Integer = 0)
            Me.ParameterName = parameterName
            Me.SqlDbType = dbType
            Me.Size = size
        End Sub

        ''' <summary>The value as the statement gets it; a parameter with no value is refused as SQL Server refuses it.</summary>
        Friend Function StatementValue() As Object
            If Value Is Nothing Then
                Throw New InvalidOperationException("The parameterized query expects the parameter '" & ParameterName & "', which was not supplied.")
            End If
            If Value Is DBNull.Value OrElse Not TypeOf Value Is String Then Return Value
            Dim text As String = CStr(Value)
            Select Case SqlDbType
                Case SqlDbType.Int
                    Return Convert.ToInt32(text, CultureInfo.CurrentCulture)
                Case SqlDbType.BigInt
                    Return Convert.ToInt64(text, CultureInfo.CurrentCulture)
                Case SqlDbType.DateTime, SqlDbType.SmallDateTime, SqlDbType.Date
                    Dim d As DateTime
                    If DateTime.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
                    ' The club's date boxes write dd/MM/yyyy.
                    Return DateTime.ParseExact(text, "dd/MM/yyyy", CultureInfo.InvariantCulture)
                Case Else
                    Return text
            End Select
        End Function
    End Class

    Public Class SqlParameterCollection
        Inherits Collections.ObjectModel.Collection(Of SqlParameter)

        Public Overloads Function Add(ByVal parameterName As String, ByVal dbType As SqlDbType) As SqlParameter
            Return Add(parameterName, dbType, 0)
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer) As SqlParameter
            Dim p As New SqlParameter(parameterName, dbType, size)
            MyBase.Add(p)
            Return p
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As SqlParameter
            Dim p As New SqlParameter(parameterName, SqlDbType.NVarChar)
            p.Value = value
            MyBase.Add(p)
            Return p
        End Function
    End Class

End Namespace
