' Loads the class table into a dataset when the form opens, then writes changes back to the
' database from the navigator's save button and after each cell edit. A menu item deletes the
' current class row after a Yes/No prompt that defaults to No, and undoes pending dataset changes
' if that save fails.
Imports System.Data.SqlClient
Public Class Form8c

    Private Sub Form8c_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClassTableAdapter.Fill(Me.ClubDataSet37._class)

    End Sub

    Private Sub BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            ' EndEdit commits the row still being edited into the dataset, so UpdateAll can see
            ' it.
            Me.ClassBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ClubDataSet37)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub ClassDataGridView_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ClassDataGridView.CellEndEdit
        Try
            Me.Validate()
            Me.ClassBindingSource.EndEdit()
            ' UpdateAll sends every pending change in the dataset, not only the cell just edited.
            Me.TableAdapterManager.UpdateAll(Me.ClubDataSet37)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub حذفالصفوجميعالطلابالمرتبطينفيهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles حذفالصفوجميعالطلابالمرتبطينفيهToolStripMenuItem.Click
        Try
            If MessageBox.Show("حذف جميع الطلاب والمرتبطين به", "تأكيد حذف!", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                Me.ClassBindingSource.RemoveCurrent()
                Me.ClassBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.ClubDataSet37)
            End If

        Catch ex As Exception
            ' Discards every pending dataset change, which restores the removed row.
            Me.ClubDataSet37.RejectChanges()
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
