' A form that edits the stf1 value of Enter records. On load it takes the number from Form4's
' ST_NUM box, fills a first adapter, and sets both date pickers to today. A change to either
' picker refills a second adapter, filtered by that number and the date range between the pickers.
' Button1 writes every grid row back by serial and then disposes the form.
Imports System.Data.OleDb

Public Class Form55

    Private Sub Form55_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Form4 must already hold the number, because it becomes the filter for every date-range
        ' refill.
        TextBox1.Text = My.Forms.Form4.ST_NUMTextBox.Text
        Me.EnterTableAdapter.Fill(Me.ClubDataSet26.Enter)
        ' If this changes the picker's value, it raises ValueChanged, which runs the date-range
        ' refill below.
        DateTimePicker1.Value = Date.Now.ToShortDateString
        DateTimePicker2.Value = Date.Now.ToShortDateString
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim con As OleDb.OleDbConnection = New OleDb.OleDbConnection
        Dim com As OleDb.OleDbCommand = New OleDb.OleDbCommand
        con.ConnectionString = My.Settings.clubConnectionString
        Dim con1 As OleDb.OleDbConnection = New OleDb.OleDbConnection( _
  My.Settings.clubConnectionString)

        com.CommandType = CommandType.Text

        Try
            ' Each row is a separate update that opens and closes the connection. If one row
            ' fails, the loop stops: earlier rows stay updated and the error is shown.
            For i As Integer = 0 To (DataGridView1.Rows.Count - 1)
                Dim Emply1 As Object = DataGridView1.Rows(i).Cells(2).Value
                Dim conseria As Object = DataGridView1.Rows(i).Cells(4).Value

                com.CommandText = "update Enter Set stf1 = ? where serial = ?"
                com.Parameters.Clear()
                com.Parameters.AddWithValue("?", Convert.ToString(Emply1))
                ' OleDb binds ? placeholders by position, so the stf1 value must be added before
                ' the serial.
                com.Parameters.AddWithValue("?", conseria)
                com.Connection = con
                con.Open()
                com.ExecuteReader()
                con.Close()
                Application.DoEvents()

            Next
            con1.Close()
            MsgBox("تم التعديل")
            Me.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        Dim mo As Date
        Dim mo2 As Date
        ' Converting to a short date string and back drops the time of day. Picker 1 gives the
        ' start of the range and picker 2 the end.
        mo2 = CDate(DateTimePicker1.Value.ToShortDateString)
        mo = CDate(DateTimePicker2.Value.ToShortDateString)

        Me.EnterTableAdapter1.Fill(Me.ClubDataSet231.Enter, TextBox1.Text, mo2, mo)
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        Dim mo As Date
        Dim mo2 As Date
        mo2 = CDate(DateTimePicker1.Value.ToShortDateString)
        mo = CDate(DateTimePicker2.Value.ToShortDateString)

        ' This is the same refill as picker 1's handler, so a change to either end refreshes the
        ' range.
        Me.EnterTableAdapter1.Fill(Me.ClubDataSet231.Enter, TextBox1.Text, mo2, mo)
    End Sub
End Class
