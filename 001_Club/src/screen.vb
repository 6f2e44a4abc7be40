' Asks for confirmation before the form closes and, on Yes, commits pending binding-source edits
' and writes the dataset back through the table adapter; a save handler writes the Stud table, and
' context-menu items copy the grid's selected cells to the clipboard or paste.
Partial Public Class screen
    Inherits System.Windows.Forms.Form

    Private Sub screen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)

        Try
            ' Button2 is the default, so pressing Enter answers No and keeps the form open.
            If (MessageBox.Show("هل تريد الخروج نهائيا ", "raspy", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes) Then
                Me.Close()
                Me.ADSBindingSource.EndEdit()
                Me.ADSTableAdapter.Update(Me.BookDataSet)

            Else
                ' Cancelling the close is what keeps the form open after No.
                e.Cancel = True
            End If
        Catch ex As Exception
            ' Because Cancel stays unset here, the form still closes after a failed save.
            MsgBox("لم تتم العملية بنجاح", MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub ADSBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only the Stud table is written back here.
        Me.StudTableAdapter.Update(Me.BookDataSet.Stud)

    End Sub

    Private Sub نسخToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles نسخToolStripMenuItem.Click
        copyP()
    End Sub
    Private Sub لصقToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles لصقToolStripMenuItem.Click
        PasteP()
    End Sub
    Private Sub copyP()
        Dim CopyDAT As DataObject
        ' GetClipboardContent returns Nothing when no cells are selected, so the check below skips
        ' the clipboard.
        CopyDAT = CType(DataGridView1.GetClipboardContent, DataObject)
        If CopyDAT IsNot Nothing Then

            Clipboard.SetDataObject(CopyDAT)
        End If
    End Sub

End Class
