' When the form is first shown, it copies TextBox2 into the tool-strip label and fills several
' data sets through table adapters, filtered by the date pickers or by today. It then rewrites
' column-4 values in five grids and checks a radio button chosen from TextBox1. All of that runs
' in one Try, so the first exception shows its text and skips every later step. The add-new
' handler and PriceCert share one save sequence: oplata commits the current edit,
' AddDataToolStripButton's click is raised, then TableAdapterManager writes the pending changes of
' ClubDataSet.
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Private Sub Form9_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.ToolStripLabel1.Text = Me.TextBox2.Text
        Try
            ' .Date drops the time part, so each range is bounded by midnight of the picked days;
            ' the next adapter and the one below filter on today's date alone.
            Me.ClassTableAdapter.Fill(Me.ClubDataSet18._class, CDate(DateTime1.Value.Date), CDate(DateTime2.Value.Date))
            Me.ClassTableAdapter1.Fill(Me.ClubDataSet19._class, CDate(Now.Date))
            Me.RegistrTableAdapter.Fill(Me.ClubDataSet17.Registr, CDate(TimeOfDay1.Value.Date), CDate(TimeOfDay2.Value.Date))

            ' Every row of DataGridView5, the new-row placeholder included, gets True in column 0.
            Dim g As Integer = (DataGridView5.Rows.Count - 1)
            For h As Integer = 0 To g
                DataGridView5.Rows(h).Cells(0).Value = True
            Next
            ' The save button is enabled only if ClubDataSet reports pending changes at this
            ' point, after the column-0 marks are written.
            Me.SaveToolStripButton.Enabled = Me.ClubDataSet.HasChanges()

            Me.RegistrTableAdapter7.Fill(Me.ClubdataSet7.Registr, CDate(Now.Date))

            Dim k As Integer = (DataGridView2.Rows.Count - 1)
            For n As Integer = 0 To k
                ' The new-row placeholder holds no value, so it is skipped before ToString is
                ' called; the loops on the other grids have no such skip, and a Nothing in their
                ' column 4 throws into the Catch.
                If DataGridView2.Rows(n).IsNewRow Then Continue For
                ' Only two exact matches change: "158422" is cut to its first character and
                ' prefixed, giving "1976261", while "1792" is prefixed whole, giving "1976261792";
                ' other values stay as they are.
                If DataGridView2.Rows(n).Cells(4).Value.ToString() = "158422" Then
                    DataGridView2.Rows(n).Cells(4).Value = DataGridView2.Rows(n).Cells(4).Value.ToString().Substring(0, 1)
                    DataGridView2.Rows(n).Cells(4).Value = "197626" & DataGridView2.Rows(n).Cells(4).Value
                ElseIf DataGridView2.Rows(n).Cells(4).Value.ToString() = "1792" Then
                    DataGridView2.Rows(n).Cells(4).Value = "197626" & DataGridView2.Rows(n).Cells(4).Value
                End If
            Next

            ' The same two rewrites repeat on column 4 of DataGridView3, 5, 8 and 1, in that
            ' order.
            Dim o As Integer = (DataGridView3.Rows.Count - 1)
            For s As Integer = 0 To o
                If DataGridView3.Rows(s).Cells(4).Value.ToString() = "158422" Then
                    DataGridView3.Rows(s).Cells(4).Value = DataGridView3.Rows(s).Cells(4).Value.ToString().Substring(0, 1)
                    DataGridView3.Rows(s).Cells(4).Value = "197626" & DataGridView3.Rows(s).Cells(4).Value
                ElseIf DataGridView3.Rows(s).Cells(4).Value.ToString() = "1792" Then
                    DataGridView3.Rows(s).Cells(4).Value = "197626" & DataGridView3.Rows(s).Cells(4).Value
                End If
            Next

            Dim t As Integer = (DataGridView5.Rows.Count - 1)
            For u As Integer = 0 To t
                If DataGridView5.Rows(u).Cells(4).Value.ToString() = "158422" Then
                    DataGridView5.Rows(u).Cells(4).Value = DataGridView5.Rows(u).Cells(4).Value.ToString().Substring(0, 1)
                    DataGridView5.Rows(u).Cells(4).Value = "197626" & DataGridView5.Rows(u).Cells(4).Value
                ElseIf DataGridView5.Rows(u).Cells(4).Value.ToString() = "1792" Then
                    DataGridView5.Rows(u).Cells(4).Value = "197626" & DataGridView5.Rows(u).Cells(4).Value
                End If
            Next

            Dim r8 As Integer = (DataGridView8.Rows.Count - 1)
            For q2 As Integer = 0 To r8
                If DataGridView8.Rows(q2).Cells(4).Value.ToString() = "158422" Then
                    DataGridView8.Rows(q2).Cells(4).Value = DataGridView8.Rows(q2).Cells(4).Value.ToString().Substring(0, 1)
                    DataGridView8.Rows(q2).Cells(4).Value = "197626" & DataGridView8.Rows(q2).Cells(4).Value
                ElseIf DataGridView8.Rows(q2).Cells(4).Value.ToString() = "1792" Then
                    DataGridView8.Rows(q2).Cells(4).Value = "197626" & DataGridView8.Rows(q2).Cells(4).Value
                End If
            Next

            Dim r1 As Integer = (DataGridView1.Rows.Count - 1)
            For j2 As Integer = 0 To r1
                If DataGridView1.Rows(j2).Cells(4).Value.ToString() = "158422" Then
                    DataGridView1.Rows(j2).Cells(4).Value = DataGridView1.Rows(j2).Cells(4).Value.ToString().Substring(0, 1)
                    DataGridView1.Rows(j2).Cells(4).Value = "197626" & DataGridView1.Rows(j2).Cells(4).Value
                ElseIf DataGridView1.Rows(j2).Cells(4).Value.ToString() = "1792" Then
                    DataGridView1.Rows(j2).Cells(4).Value = "197626" & DataGridView1.Rows(j2).Cells(4).Value
                End If
            Next

            ' Val reads the leading number of the text, so "2x" selects RadioButton2, while empty
            ' or non-numeric text gives 0 and leaves the radio buttons unchanged.
            If Val(Me.TextBox1.Text) = 1 Then
                Me.RadioButton1.Checked = True
            ElseIf Val(Me.TextBox1.Text) = 2 Then
                Me.RadioButton2.Checked = True
            ElseIf Val(Me.TextBox1.Text) = 3 Then
                Me.RadioButton3.Checked = True
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Try
            ' The edit is ended first so the row being typed is in the data set before UpdateAll
            ' saves it.
            oplata()
            ' PerformClick runs AddDataToolStripButton's Click handlers synchronously, before the
            ' save below.
            AddDataToolStripButton.PerformClick()
            Me.TableAdapterManager.UpdateAll(Me.ClubDataSet)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same three steps as the add-new handler but without a Try, so an exception from
    ''' them reaches the caller.
    ''' </summary>
    Private Sub PriceCert(ByVal sender As System.Object, ByVal e As System.EventArgs)
        oplata()
        AddDataToolStripButton.PerformClick()
        Me.TableAdapterManager.UpdateAll(Me.ClubDataSet)
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("www.sportcenter.example")
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
    End Sub

    ' Ends the edit of the current account row, so the save that follows writes it.
    Private Sub oplata()
        Me.SmsBindingSource.EndEdit()
    End Sub

End Class
