''' <summary>
''' Fills the Enter table of ClubDataSet66 when the form opens and writes changes back through
''' TableAdapterManager, either from the navigator's save button or after each grid cell edit.
''' </summary>
Public Class fForm8c

    Private Sub fForm8c_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.EnterTableAdapter.Fill(Me.ClubDataSet66.Enter)

    End Sub

    Private Sub EnterBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Try
            Me.Validate()
            Me.EnterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ClubDataSet66)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EnterDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Validate commits the focused control's value and EndEdit commits the current row before
    ''' UpdateAll, so an edit still in progress is included in the save; exceptions here are not
    ''' caught.
    ''' </summary>
    Private Sub EnterBindingNavigatorSaveItem_Click_1(sender As Object, e As EventArgs) Handles EnterBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.EnterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ClubDataSet66)
    End Sub

    Private Sub EnterBindingNavigator_RefreshItems(sender As Object, e As EventArgs) Handles EnterBindingNavigator.RefreshItems

    End Sub

    Private Sub EnterDataGridView_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles EnterDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Runs the same save sequence after every cell edit; any exception is caught and dropped, and
    ''' the changes stay pending in the dataset.
    ''' </summary>
    Private Sub EnterDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles EnterDataGridView.CellEndEdit
        Try
            Me.Validate()
            Me.EnterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ClubDataSet66)
        Catch ex As Exception
        End Try
    End Sub
End Class
