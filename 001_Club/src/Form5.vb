''' <summary>
''' Search dialog that finds records in ST_DATA and moves Form4's ST_DATABindingSource to a chosen
''' record by its ST_NUM value. Button1_Click picks the search by ComboBox1's text. One branch fills
''' ClubDataSet1 through ST_DATATableAdapter and jumps straight to the first row. The other builds a
''' LIKE filter from the typed words and lists matches in DataGridView1, where double-clicking a row
''' makes the jump. After a successful jump the form disposes itself.
''' </summary>
Public Class Form5


    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    Private Sub ST_NUMTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles ST_NUMTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter runs the same search as the button, passing the key event args as plain
            ' EventArgs.
            Button1_Click(sender, e)
        End If
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Try
            ' The clicked cell only has to be non-empty, while column 0 always supplies the key. A
            ' header click (RowIndex -1) throws, and the outer Try swallows it.
            If Me.DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value IsNot Nothing Then
                Try
                    Dim n As String = Me.DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString
                    ' Find returns the index of the row whose ST_NUM equals n, and setting
                    ' Position makes that Form4's current record.
                    Form4.ST_DATABindingSource.Position = Form4.ST_DATABindingSource.Find("ST_NUM", n)
                    n = ""
                    Me.Dispose()
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim temp() As String
        Dim i As Integer
        Dim counter As Integer
        Dim right_code As String
        Dim num As String

        If ComboBox1.Text = "رقم التلميذ" Then
            Try
                Me.DataGridView1.DataSource = Me.STDATABindingSource
                Me.ST_DATATableAdapter.Fill(Me.ClubDataSet1.ST_DATA, ST_NUMTextBox.Text)
                Try
                    ' Rows(0) throws on an empty grid, and the empty Catch ignores it, so a search
                    ' with no match leaves the form open.
                    If Me.DataGridView1.Rows(0).Cells(0).Value IsNot Nothing Then
                        Try
                            num = Me.DataGridView1.Rows(0).Cells(0).Value.ToString
                            Form4.ST_DATABindingSource.Position = Form4.ST_DATABindingSource.Find("ST_NUM", num)
                            num = ""
                            Me.Dispose()
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    End If
                Catch ex As Exception
                End Try
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        ElseIf ComboBox1.Text = "اسم التلميذ" Then
            Try
                Me.DataGridView1.DataSource = Me.STDATABindingSource1
                ' Single quotes are doubled so they stay literal inside the SQL text. The text is
                ' split on single spaces, so "ab cd" gives two words.
                temp = Me.ST_NUMTextBox.Text.Replace("'", "''").Split(New Char() {" "c})

                ' counter ends equal to temp.Length.
                For i = 0 To temp.Length - 1
                    counter += 1
                Next

                right_code = "ST_NAME like '%" & temp(0) & "%'"
                If counter = 1 Then
                    right_code = "ST_NAME like '%" & temp(0) & "%'"
                Else
                    For i = 0 To temp.Length - 1
                        ' Each of words 1 to 4 adds an AND clause, so all of them must appear in
                        ' ST_NAME. For "ab cd" the filter becomes ST_NAME like '%ab%' AND ST_NAME
                        ' LIKE '%cd%'.
                        If i = 1 Then right_code = right_code & " AND  ST_NAME LIKE '%" & temp(i) & "%'"
                        If i = 2 Then right_code = right_code & " AND  ST_NAME LIKE '%" & temp(i) & "%'"
                        If i = 3 Then right_code = right_code & " AND  ST_NAME LIKE '%" & temp(i) & "%'"
                        If i = 4 Then right_code = right_code & " AND  ST_NAME LIKE '%" & temp(i) & "%'"
                    Next
                End If

                Me.ST_DATATableAdapter1.SelectCommand.CommandText = "Select * FROM ST_DATA WHERE " & right_code
                Me.ST_DATATableAdapter1.Fill(Me.ClubDataSet2.ST_DATA, ST_NUMTextBox.Text)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ' This runs after either branch and refills ClubDataSet2 with whatever command text
        ' ST_DATATableAdapter1 currently holds.
        Me.ST_DATATableAdapter1.Fill(Me.ClubDataSet2.ST_DATA, ST_NUMTextBox.Text)
    End Sub

    Private Sub Form5_Click(sender As Object, e As EventArgs) Handles Me.Click

    End Sub
End Class
