Public Class Form540
    Private Sub Form540_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Fills the grid according to the ComboBox1 choice and the number typed in ST_NUMTextBox, and
    ''' for the first choice selects the first match on Form40 at once.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.ComboBox1.Text = "التسكين" Then
            Try
                Me.DataGridView1.DataSource = Me.STDATABindingSource
                ' Loads rows matching the typed number into the grid, which was bound to
                ' STDATABindingSource on the line above.
                Me.ST_DATATableAdapter.Fill(Me.ClubDataSet1.ST_DATA, Me.ST_NUMTextBox.Text)
                Dim er As String
                Try
                    ' When nothing matched, Rows(0) throws, the empty Catch swallows it, and the
                    ' form stays open.
                    If Not Me.DataGridView1.Rows(0).Cells(0).Value Is Nothing Then
                        Try
                            er = DataGridView1.Rows(0).Cells(0).Value.ToString
                            ' Moves Form40's record to the row whose ST_NUM equals the first cell
                            ' of the first row.
                            Form40.STDATABindingSource1.Position = Form40.STDATABindingSource1.Find("ST_NUM", er)
                            er = ""
                            ' Closes this picker once Form40 is positioned.
                            Me.Dispose()
                        Catch
                        End Try
                    End If
                Catch
                End Try

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        ElseIf Me.ComboBox1.Text = "الفصل" Then
            Try
                Me.DataGridView1.DataSource = Me.Max_regBindingSource
                Me.Max_regTableAdapter.Fill(Me.ClubDataSet57.Max_reg, Me.ST_NUMTextBox.Text)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        ' Runs after either branch, or when neither choice is selected, and sits outside every
        ' Try.
        Me.ST_DATATableAdapter1.Fill(Me.ClubDataSet2.ST_DATA, Me.ST_NUMTextBox.Text)
    End Sub
    Private Sub ST_NUMTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ST_NUMTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the number box runs the same search as the button.
            Button1_Click(sender, e)
        End If
    End Sub
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Try
            Dim er As String
            ' A header double-click gives RowIndex -1, which throws and is caught below.
            If Not Me.DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value Is Nothing Then
                Try
                    ' Always reads column 0 of the clicked row, whichever cell was clicked.
                    er = DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString
                    Form40.STDATABindingSource1.Position = Form40.STDATABindingSource1.Find("ST_NUM", er)
                    er = ""
                    Me.Dispose()
                Catch
                End Try
            End If
        Catch

        End Try

    End Sub
    Private Sub Form540_Initialized(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
