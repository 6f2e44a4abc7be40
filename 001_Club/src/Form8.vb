' Reads students whose rail is '9' from a password-protected Jet database next to the executable
' and shows them in DataGridView1. It then copies grid rows into the register table of the
' database named by My.Settings.conString. SetRegisterValues builds the positional parameters for
' each insert, and the text in the grid's last column decides which cells feed which columns. If
' an insert fails, a second insert without the nam column is tried, and TextBox1 shows a running
' count of saved rows.
Imports System.Data.OleDb
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Count of rows saved so far; as a form field it keeps growing across repeated calls to
    ''' student.
    ''' </summary>
    Dim namber As Integer

    ''' <summary>
    ''' OleDb matches "?" placeholders by position, so values must come in the same order as the
    ''' column list; each value becomes a string, and Nothing or DBNull becomes empty text.
    ''' </summary>
    Private Sub SetRegisterValues(ByVal cmd As OleDbCommand, ByVal ParamArray values() As Object)
        cmd.Parameters.Clear()
        For Each v As Object In values
            cmd.Parameters.AddWithValue("?", Convert.ToString(v))
        Next
    End Sub

    Function student()
        Dim DataSet As New DataSet
        Dim con As New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0;data source=" & Application.StartupPath & "\db4.mdb;" & "Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        Dim DataAdapter As New OleDbDataAdapter("select * from student Where rail='9'", con)

        Try
            con.Open()
            DataAdapter.Fill(DataSet, "student")
            DataGridView1.DataSource = DataSet
            DataGridView1.DataMember = "student"
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Dim con2 As New OleDbConnection
        Dim command As New OleDbCommand
        con2.ConnectionString = My.Settings.conString
        Dim con1 As New OleDbConnection(My.Settings.conString)
        command.CommandType = CommandType.Text
        Dim rnd As New Random

        Dim ROW As Integer
        Dim row2 As Integer
        ' With 10 grid rows the loop covers rows 3 through 7, so the first three and the last two
        ' rows are never inserted.
        row2 = DataGridView1.RowCount - 3
        For ROW = 3 To row2

            ' When the last column holds this text, the data sits one column further right, so
            ' cells 5 down to 1 are used instead of 4 down to 0; the first cell fills both nam and
            ' tell, and his is left empty.
            If Me.DataGridView1.Item(Me.DataGridView1.ColumnCount - 1, ROW).Value.ToString() = "Ø§ÙØ­Ù" Then
                command.CommandText = "INSERT INTO register (nam,fath,fath0,date2,date3,tell,his) VALUES (?,?,?,?,?,?,?)"
                SetRegisterValues(command, Me.DataGridView1.Rows(ROW).Cells(5).Value, Me.DataGridView1.Rows(ROW).Cells(4).Value.ToString(), Me.DataGridView1.Rows(ROW).Cells(3).Value, Me.DataGridView1.Rows(ROW).Cells(2).Value, Me.DataGridView1.Rows(ROW).Cells(1).Value, Me.DataGridView1.Rows(ROW).Cells(5).Value, "")
                command.Connection = con2
            Else
                command.CommandText = "INSERT INTO register (nam,fath,fath0,date2,date3,tell,his) VALUES (?,?,?,?,?,?,?)"
                SetRegisterValues(command, Me.DataGridView1.Rows(ROW).Cells(4).Value, Me.DataGridView1.Rows(ROW).Cells(3).Value.ToString(), Me.DataGridView1.Rows(ROW).Cells(2).Value, Me.DataGridView1.Rows(ROW).Cells(1).Value, Me.DataGridView1.Rows(ROW).Cells(0).Value, Me.DataGridView1.Rows(ROW).Cells(4).Value, "")
                command.Connection = con2
            End If

            Try
                con2.Open()
                command.ExecuteNonQuery()
                con2.Close()
                ' Lets the form repaint and handle input between inserts, since the whole loop
                ' runs on the UI thread.
                Application.DoEvents()
                namber += 1
                TextBox1.Text = "ØªÙ Ø°Ø®ÙØ±Ø©" + (namber).ToString()
            Catch ex As Exception
                Dim con3 As New OleDbConnection
                Dim command3 As New OleDbCommand
                con3.ConnectionString = My.Settings.conString
                Try
                    If Me.DataGridView1.Item(Me.DataGridView1.ColumnCount - 1, ROW).Value.ToString() = "Ø§ÙØ­Ù" Then
                        ' The retry drops nam and puts the same cell into both tell and his.
                        command3.CommandText = "INSERT INTO register (fath,fath0,date2,date3,tell,his) VALUES (?,?,?,?,?,?)"
                        SetRegisterValues(command3, Me.DataGridView1.Rows(ROW).Cells(4).Value.ToString(), Me.DataGridView1.Rows(ROW).Cells(3).Value, Me.DataGridView1.Rows(ROW).Cells(2).Value, Me.DataGridView1.Rows(ROW).Cells(1).Value, Me.DataGridView1.Rows(ROW).Cells(5).Value, Me.DataGridView1.Rows(ROW).Cells(5).Value)
                        command3.Connection = con3
                    Else
                        command3.CommandText = "INSERT INTO register (fath,fath0,date2,date3,tell,his) VALUES (?,?,?,?,?,?)"
                        SetRegisterValues(command3, Me.DataGridView1.Rows(ROW).Cells(3).Value.ToString(), Me.DataGridView1.Rows(ROW).Cells(2).Value, Me.DataGridView1.Rows(ROW).Cells(1).Value, Me.DataGridView1.Rows(ROW).Cells(0).Value, Me.DataGridView1.Rows(ROW).Cells(4).Value, Me.DataGridView1.Rows(ROW).Cells(4).Value)
                        command3.Connection = con3
                    End If
                    con3.Open()
                    command3.ExecuteNonQuery()
                    con3.Close()
                    Application.DoEvents()
                    namber += 1
                    TextBox1.Text = "ØªÙ Ø°Ø®ÙØ±Ø©" + (namber).ToString()
                Catch ex2 As Exception
                    ' A row that fails both inserts is skipped and not counted.
                    con3.Close()
                End Try
                Application.DoEvents()
                ' After a failed insert the first connection may still be open; closing it here
                ' lets Open succeed on the next row.
                con2.Close()
            End Try
        Next

        Return 1

    End Function

End Class
