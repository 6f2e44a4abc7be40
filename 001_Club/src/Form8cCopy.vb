''' <summary>
''' Loads the Mokalfat table into ClubDataSet80 when the form opens, and writes changes back to the
''' database after each finished cell edit and after a row is deleted from the menu.
''' </summary>
Public Class Form8cCopy

    Private Sub Form8cCopy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MokalfatTableAdapter.Fill(Me.ClubDataSet80.Mokalfat)

    End Sub

    Private Sub Form8cCopy_ke(sender As Object, e As EventArgs)
        Me.Validate()
        Me.MokalfatBindingSource1.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ClubDataSet80)
    End Sub

    Private Sub MokalfatDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles MokalfatDataGridView.CellContentClick

    End Sub

    Private Sub MokalfatDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles MokalfatDataGridView.CellEndEdit
        ' Validate and EndEdit run first so the edited value reaches the DataSet row before
        ' UpdateAll sends it.
        Me.Validate()
        Me.MokalfatBindingSource1.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ClubDataSet80)
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        ' With no current row, as on an empty grid, nothing is removed or saved.
        If Me.MokalfatBindingSource1.Current Is Nothing Then Return
        Me.MokalfatBindingSource1.RemoveCurrent()
        Me.Validate()
        Me.MokalfatBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ClubDataSet80)
    End Sub
End Class
