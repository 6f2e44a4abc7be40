' Fills the grid from Reg_M and shows Form4's ST_NUM value; Button1 then copies each grid row's
' third cell into REG's Save column where Id_M equals the fifth cell, and closes the form.
Imports System.Data.OleDb

Public Class SForm55


    Private Sub SForm55_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Reg_MTableAdapter.Fill(Me.ClubDataSet32.Reg_M)
        Me.TextBox1.Text = Form4.ST_NUMTextBox.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim CNN As New OleDbConnection
        Dim CMD As New OleDbCommand

        CNN.ConnectionString = My.Settings.clubConnectionString
        CMD.CommandType = CommandType.Text
        Try
            Dim x As Integer = DataGridView1.Rows.Count - 1
            Dim i As Integer
            Dim inn, del As Integer
            ' Each row opens, runs and closes the connection separately, so earlier rows stay
            ' written if a later one fails.
            For i = 0 To x
                inn = DataGridView1.Rows(i).Cells(2).Value
                del = DataGridView1.Rows(i).Cells(4).Value
                CMD.CommandText = "update REG set Save=" & inn & " WHERE [Id_M]= " & del & ""
                CMD.Connection = CNN
                CNN.Open()
                CMD.ExecuteReader()
                CNN.Close()
                System.Windows.Forms.Application.DoEvents()
            Next

            MsgBox("")
            ' Reached only when every row updated; an exception skips closing the form.
            Me.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            CNN.Close()
            CMD.Dispose()
            CNN.Dispose()
        End Try

    End Sub

End Class
