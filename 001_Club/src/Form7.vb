' Loads the maindata table into a bound data set, reads the row with the highest Id over a
' separate OleDb connection, saves bound edits back, and checks a ten-digit number with a
' checksum. The database methods use a module-level connectionString and a CloseConnection helper.
' They open a new connection on each call and close it before returning.
Imports System.Data.OleDb
Imports System.Text.RegularExpressions

Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A fill error is only shown in a message box, and getDatacome still runs afterwards.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.MaindataTableAdapter.Fill(Me.ClubDataSet12.maindata)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        getDatacome()

    End Sub

    ''' <summary>
    ''' The UPDATE has no WHERE clause, so it writes the id into DEPARTMENT on every row of
    ''' maindata. On an OleDbException both connections are closed before the exception is rethrown.
    ''' </summary>
    Sub getDataID(ByVal id As Integer)
        Dim connection As New OleDbConnection
        Dim Command As OleDbCommand
        Dim cn As OleDbConnection

        Command = New OleDbCommand
        connection.ConnectionString = connectionString
        cn = New OleDbConnection(connectionString)
        Command.Connection = connection
        Command.CommandType = CommandType.Text
        Command.CommandText = "update maindata set DEPARTMENT='" & id & "'"
        Try
            connection.Open()
            Dim dr As OleDbDataReader = Command.ExecuteReader
            dr.Read()
            dr.Close()
            CloseConnection(connection)
            CloseConnection(cn)
        Catch ex As OleDbException
            CloseConnection(connection)
            CloseConnection(cn)
            Throw
        End Try
    End Sub

    Function clearall() As Object
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads one record of the max-Id row and discards it, and the form's controls are not updated.
    ''' Errors raised by the reader are handled by the inner Try, so only an OleDbException from
    ''' Open reaches the outer handler.
    ''' </summary>
    Sub getDatacome()

        Dim connection As New OleDbConnection
        Dim Command As OleDbCommand
        Dim dr As OleDbDataReader = Nothing
        Dim cn As OleDbConnection

        Command = New OleDbCommand
        connection.ConnectionString = connectionString
        cn = New OleDbConnection(connectionString)
        Command.Connection = connection
        Command.CommandType = CommandType.Text
        Command.CommandText = "select * from maindata where Id in (select max(Id) from maindata)"
        Try
            connection.Open()

            Try
                dr = CType(Command.ExecuteReader, OleDbDataReader)
                dr.Read()
                dr.Close()
            Catch ex As Exception
                If dr IsNot Nothing Then dr.Close()
                CloseConnection(cn)
            End Try

            If dr IsNot Nothing Then dr.Close()
            CloseConnection(cn)
            CloseConnection(connection)
        Catch ex As OleDbException
            If dr IsNot Nothing Then dr.Close()
            CloseConnection(cn)
            CloseConnection(connection)
        End Try

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        getDatacome()

    End Sub

    Private Sub GLabel1_Click(sender As Object, e As EventArgs) Handles GLabel1.Click

    End Sub

    ''' <summary>
    ''' Validate and EndEdit push pending control edits into ClubDataSet12 so that UpdateAll writes
    ''' them.
    ''' </summary>
    Private Sub MaindataBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles MaindataBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.MaindataBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ClubDataSet12)

    End Sub

    Public Function ID_Validation(SEGEL_NO As String) As Boolean
        Dim minSearch As Integer
        Dim summary As Integer
        Dim nToS3 As String
        Dim secondChar As String
        Dim rawInt As Integer

        ' The regex limits input to ASCII digits, which IsNumeric alone would not do because it
        ' also accepts signs and decimal points.
        If Not IsNumeric(SEGEL_NO) OrElse Not Regex.IsMatch(SEGEL_NO, "\A[0-9]*\z") Then
            ' The string "False" converts to the Boolean False.
            ID_Validation = "False"
            Exit Function
        End If
        If Len(SEGEL_NO) < 10 Then
            ID_Validation = "False"
            Exit Function
        ElseIf Len(SEGEL_NO) > 10 Then
            ID_Validation = "False"
            Exit Function
        End If
        summary = 0
        ' Odd positions are doubled and their two digits summed. For example, 7 gives 14, which
        ' adds 1+4=5, and 3 gives "06", which adds 6. Even positions are added unchanged.
        For minSearch = 1 To 9
            If minSearch = 1 Or minSearch = 3 Or minSearch = 5 Or minSearch = 7 Or minSearch = 9 Then
                rawInt = CInt(Mid(SEGEL_NO, minSearch, 1)) * 2
                nToS3 = rawInt.ToString
                If Len(nToS3) = 1 Then
                    rawInt = CInt(Mid(SEGEL_NO, minSearch, 1)) * 2
                    nToS3 = "0" & rawInt.ToString
                Else
                    rawInt = CInt(Mid(SEGEL_NO, minSearch, 1)) * 2
                    nToS3 = rawInt.ToString
                End If
                summary = summary + CInt(Mid(nToS3, 1, 1)) + CInt(Mid(nToS3, 2, 1))
            Else
                summary = summary + CInt(Mid(SEGEL_NO, minSearch, 1))
            End If
        Next
        ' Padding to two characters makes the second character the units digit of the sum.
        If Len(CStr(summary)) = 1 Then
            secondChar = "0" & CStr(summary)
        Else
            secondChar = summary.ToString
        End If
        ' The check passes if digit 10 equals the sum's units digit or equals ten minus it. For a
        ' sum of 23, a final 3 or 7 is accepted.
        ID_Validation = CInt(Mid(secondChar, 2, 1)) = CInt(Mid(SEGEL_NO, 10, 1)) Or CInt(Mid(SEGEL_NO, 10, 1)) = 10 - CInt(Mid(secondChar, 2, 1))
    End Function
End Class
