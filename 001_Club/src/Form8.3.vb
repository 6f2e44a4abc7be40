' Imports rows from Excel workbooks, whose path comes from the tijian text box, into the cm table
' of the database named by the stConnString setting, and also offers two helpers that run one
' fixed statement against cm. classs2 reads the workbook's cm table and writes each non-empty
' first-column value into jt, choosing the bl key from six fixed strings in turn by a form-level
' counter. getExcelSheetNames lists the sheets of the caller's workbook connection, reads a fixed
' block from each, and for each row updates one cm column named by the row itself, after
' hasCmColumn confirms that column exists. Every database write opens and closes its own
' connection, and a failed write is skipped without stopping the loop.
Imports System.Data.OleDb
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts the rows handled by getExcelSheetNames, whether they succeed or not. It is never
    ''' reset here, so the count carries over between calls.
    ''' </summary>
    Dim s As Int32
    ''' <summary>
    ''' Holds the position in the six-key cycle used by classs2. It starts as Nothing, which CInt
    ''' turns into 0, and it keeps its value between calls, so a second import continues the cycle
    ''' where the first one stopped.
    ''' </summary>
    Dim sjIndex As Object

    ''' <summary>
    ''' Pairs the n-th non-empty first-column value of the workbook's cm table with a bl key chosen
    ''' in rotation, and stores that value in jt of the database row with that key.
    ''' </summary>
    Function classs2()
        Dim ds As New DataSet
        Dim Connection3 As New OleDbConnection
        Dim Command3 As New OleDbCommand
        Connection3.ConnectionString = "provider=microsoft.ace.oledb.12.0;data source=" & tijian.Text & ";Extended Properties=Excel 12.0;"
        Dim Connection5 As New OleDbConnection("provider=microsoft.ace.oledb.12.0;data source=" & tijian.Text & ";Extended Properties=Excel 12.0;")
        Command3.Connection = Connection3
        Command3.CommandType = CommandType.Text
        Command3.CommandText = "select * from cm"
        Try
            Connection3.Open()
            Dim dataread1 As OleDbDataReader = Command3.ExecuteReader
            Dim Connection4 As New OleDbConnection
            Dim Command4 As New OleDbCommand
            Connection4.ConnectionString = My.Settings.stConnString
            Dim Connection6 As New OleDbConnection(My.Settings.stConnString)
            Command4.CommandType = CommandType.Text

            Dim rnd1 As New Random
            ' Only indices 0 to 5 are filled, and the Mod 6 below keeps every lookup among them.
            Dim sj(6) As String
            sj(0) = "呆滞"
            sj(1) = "肥胖"
            sj(2) = "羸弱"
            sj(3) = "强壮"
            sj(4) = "粗狂"
            sj(5) = "矮小"

            While dataread1.Read
                ' Rows with an empty first cell are skipped and do not advance sjIndex.
                If dataread1(0).ToString <> "" Then
                    Command4.CommandText = "update cm set  jt=@jt  where bl=@bl"
                    Command4.Parameters.Clear()
                    Command4.Parameters.AddWithValue("@jt", dataread1(0).ToString)
                    ' For example, the first kept row uses sj(0), the sixth uses sj(5), and the
                    ' seventh wraps back to sj(0) because 6 Mod 6 is 0.
                    Command4.Parameters.AddWithValue("@bl", sj(CInt(sjIndex) Mod 6))
                    Command4.Connection = Connection4
                    ' The counter moves on before the update runs, so a failed update still uses
                    ' up its key.
                    sjIndex += 1
                    Try
                        ' Each row opens and closes the connection itself. DoEvents keeps the form
                        ' responsive during a long import.
                        Connection4.Open()
                        Command4.ExecuteNonQuery()
                        Connection4.Close()
                        Application.DoEvents()
                    Catch ex As Exception
                        Connection4.Close()
                    End Try
                End If
            End While
            dataread1.Close()
            Connection3.Close()

        Catch ex As Exception
            Connection3.Close()
            Return 0
        End Try
        ' This returns 0 when the workbook cannot be read, and 1 otherwise.
        Return 1
    End Function
    ''' <summary>
    ''' Blanks the tijian column in every row of the database cm table. Any error only closes the
    ''' connection.
    ''' </summary>
    Private Sub shuaxin()
        Dim Connection3 As New OleDbConnection
        Dim Command3 As New OleDbCommand
        Connection3.ConnectionString = My.Settings.stConnString
        Dim Connection4 As New OleDbConnection(My.Settings.stConnString)
        Command3.CommandType = CommandType.Text
        Dim rnd1 As New Random
        Command3.CommandText = "update cm set  tijian=''"
        Try
            Command3.Connection = Connection3
            Connection3.Open()
            Command3.ExecuteNonQuery()
            Connection3.Close()
            Application.DoEvents()
        Catch ex As Exception
            Connection3.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Runs a select over cm through ExecuteNonQuery and keeps no result. Any error only closes the
    ''' connection.
    ''' </summary>
    Private Sub shuaxin1()
        Dim Connection3 As New OleDbConnection
        Dim Command3 As New OleDbCommand
        Connection3.ConnectionString = My.Settings.stConnString
        Dim Connection4 As New OleDbConnection(My.Settings.stConnString)
        Command3.CommandType = CommandType.Text
        Dim rnd1 As New Random
        Command3.CommandText = "select * from cm"
        Try
            Command3.Connection = Connection3
            Connection3.Open()
            Command3.ExecuteNonQuery()
            Connection3.Close()
            Application.DoEvents()
        Catch ex As Exception
            Connection3.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns "1" after every sheet has been processed and "0" once a sheet cannot be read. The
    ''' Integer values are converted to the String return type.
    ''' </summary>
    Public Function getExcelSheetNames(ByVal oledbConn As OleDbConnection) As String
        Dim table As DataTable
        Dim Connection4 As OleDbConnection
        Dim Command3 As OleDbCommand
        Dim rnd1 As Random

        ' The caller's connection is opened only when it is closed or broken. It is closed again
        ' before the function returns.
        If oledbConn.State = ConnectionState.Broken Then
            oledbConn.Open()
        ElseIf oledbConn.State = ConnectionState.Closed Then
            oledbConn.Open()
        End If

        ' Each schema row describes one sheet of the caller's workbook, but the data itself is
        ' read below through a new connection built from tijian.Text.
        table = oledbConn.GetSchema("Tables")
        Connection4 = New OleDbConnection
        Command3 = New OleDbCommand
        Connection4.ConnectionString = My.Settings.stConnString
        Dim Connection5 As New OleDbConnection(My.Settings.stConnString)
        Command3.CommandType = CommandType.Text
        rnd1 = New Random

        For Each row As DataRow In table.Rows
            For Each col As DataColumn In table.Columns

                ' Only the TABLE_NAME cell is used, so each sheet is handled once.
                If col.ColumnName = "TABLE_NAME" Then

                    Dim ac As OleDbDataAdapter
                    Dim dt As New DataSet
                    Dim excelConn As New OleDbConnection("provider=microsoft.ace.oledb.12.0;data source=" & tijian.Text & ";Extended Properties=Excel 12.0;")
                    ' The sheet name from the schema is followed by a fixed range, so only rows 4
                    ' to 15 of columns B to K are read.
                    ac = New OleDbDataAdapter("select * from [" & row.Item(col) & "B4:K15]", excelConn)

                    excelConn.Open()

                    Try
                        ac.Fill(dt, "aa")
                        excelConn.Close()
                        ' In the B4:K15 range, index 0 is column B, 3 is column E, 5 is column G
                        ' and 9 is column K.
                        For Each row2 As DataRow In dt.Tables(0).Rows
                            Dim bl2
                            If row2(5).ToString = "编号" Then
                                ' This drops the last five characters, e.g. "AB1234567" becomes
                                ' "AB12". A value of five characters or fewer gives "", and the
                                ' row is still imported.
                                bl2 = row2(3).ToString.Substring(0, Math.Max(0, Len(row2(3).ToString) - 5))
                            Else
                                ' Rows whose column G differs from the header text get a leading
                                ' "1", so "AB1234567" becomes "1AB12".
                                bl2 = "1" & row2(3).ToString.Substring(0, Math.Max(0, Len(row2(3).ToString) - 5))
                            End If

                            ' Column B supplies both the cm column to update and the bl key of the
                            ' row, and column K supplies the new value. A column name cannot be
                            ' passed as a parameter, which is why it is checked against the schema
                            ' first.
                            Command3.CommandText = "update cm set [" & row2(0).ToString & "]=@a,qixue=@b where bl=@c"
                            Command3.Parameters.Clear()
                            Command3.Parameters.AddWithValue("@a", row2(9).ToString)
                            Command3.Parameters.AddWithValue("@b", bl2)
                            Command3.Parameters.AddWithValue("@c", row2(0).ToString)
                            Command3.Connection = Connection4

                            Try
                                Connection4.Open()
                                ' A missing column is turned into an exception, so the row falls
                                ' into the Catch below and no update is sent.
                                If Not hasCmColumn(Connection4, row2(0).ToString) Then
                                    Throw New ArgumentException(row2(0).ToString)
                                End If
                                Command3.ExecuteReader()
                                Connection4.Close()
                                Application.DoEvents()

                                ' The label is updated only on a success, while the Catch also
                                ' counts failed rows. So once any row fails, s exceeds the number
                                ' of imported rows.
                                Me.s = Me.s + 1
                                countLabel.Text = "成功导入" & Me.s
                            Catch ex As Exception
                                Me.s = Me.s + 1
                                Connection4.Close()
                            End Try

                        Next
                    Catch ex As Exception
                        ' The first sheet that fails to read stops all remaining sheets.
                        excelConn.Close()
                        oledbConn.Close()
                        getExcelSheetNames = 0
                        Exit Function
                    End Try
                End If
            Next

        Next
        oledbConn.Close()
        getExcelSheetNames = 1
    End Function

    ''' <summary>
    ''' Asks the connection, which must already be open, for the columns of table cm and compares
    ''' their names without regard to case. An empty schema result or no match gives False.
    ''' </summary>
    Private Function hasCmColumn(ByVal conn As OleDbConnection, ByVal name As String) As Boolean
        ' The four restrictions are catalog, schema, table and column, and only the table is
        ' fixed.
        Dim cols As DataTable = conn.GetSchema("Columns", New String() {Nothing, Nothing, "cm", Nothing})
        For Each c As DataRow In cols.Rows
            If String.Equals(c("COLUMN_NAME").ToString, name, StringComparison.OrdinalIgnoreCase) Then
                Return True
            End If
        Next
        Return False
    End Function
End Class
