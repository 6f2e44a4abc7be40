' Form7 edits records of the Maindata table through MaindataBindingSource and writes them back
' with TableAdapterManager into clubDataSet12. It switches between a browse mode (fields
' read-only, navigator arrows on, Button2 off) and an edit mode (the reverse) by calling e_edit
' and enabled1 together. New and Edit enter edit mode, and Save and Undo return to browse mode.
' Save, Delete and Undo each commit with EndEdit followed by UpdateAll. F1, F2 and F10 call the
' Save, New and Delete handlers.
Partial Class Form7
    Inherits System.Windows.Forms.Form

    Friend WithEvents ROIBindingSource As System.Windows.Forms.BindingSource

    Private Sub SaveButton_Click(sender As Object, e As EventArgs)
        Try
            ' Each of the three lines keeps the first 11 characters already in the text box and
            ' appends the masked box's text; for example, "ABCDEFGHIJKLM" with masked text "12"
            ' becomes "ABCDEFGHIJK12".
            TextBox1.Text = Strings.Left(TextBox1.Text, 11) & "" & MaskedTextBox1.Text
            TextBox2.Text = Strings.Left(TextBox2.Text, 11) & "" & MaskedTextBox2.Text
            TextBox3.Text = Strings.Left(TextBox3.Text, 11) & "" & MaskedTextBox3.Text
            Me.Validate()
            ' EndEdit has to come before UpdateAll so that the pending row edit reaches the data
            ' set and is written.
            Me.MaindataBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.clubDataSet12)
            Panel1.Visible = True
            enabled1(True)
            e_edit(True)
            Button2.Enabled = False
            ' The table is filled again after the write, so the grid and the bindings show the
            ' stored data.
            Me.MaindataTableAdapter.Fill(Me.clubDataSet12.Maindata)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ToggleButton_Click(sender As Object, e As EventArgs)
        ' Disabling the group also hides Panel1, but enabling it again leaves Panel1 as it was.
        If GroupBox1.Enabled Then
            GroupBox1.Enabled = False
            Panel1.Visible = False
        Else
            GroupBox1.Enabled = True
        End If
    End Sub

    Private Sub DeleteButton_Click(sender As Object, e As EventArgs)
        Try
            If Me.Validate() And Me.MaindataBindingSource IsNot Nothing Then
                ' The No button is the default, so pressing Enter cancels the delete.
                If MessageBox.Show("", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    Me.MaindataBindingSource.RemoveCurrent()
                    Me.MaindataBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.clubDataSet12)
                    ' Refresh makes the bound controls pick up the position after the removed row.
                    Me.MaindataBindingSource.CurrencyManager.Refresh()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub NewButton_Click(sender As Object, e As EventArgs)
        Try
            ' AddNew adds an empty row and makes it current, and the form then switches to edit
            ' mode.
            Me.MaindataBindingSource.AddNew()
            BarcodeTextBox.Focus()
            enabled1(False)
            e_edit(False)
            Button2.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' True turns the four navigator move buttons on, which is the browse state.
    ''' </summary>
    Public Sub enabled1(value As Object)
        BindingNavigatorMoveFirstItem.Enabled = CBool(value)
        BindingNavigatorMovePreviousItem.Enabled = CBool(value)
        BindingNavigatorMoveNextItem.Enabled = CBool(value)
        BindingNavigatorMoveLastItem.Enabled = CBool(value)
    End Sub

    Private Sub Form7_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' F5 only repaints the form and does not reload data.
        If e.KeyCode = Keys.F5 Then
            Me.Refresh()
        End If
        If e.KeyCode = Keys.F1 Then
            SaveButton_Click(sender, e)
        End If
        If e.KeyCode = Keys.F2 Then
            NewButton_Click(sender, e)
        End If
        If e.KeyCode = Keys.F10 Then
            DeleteButton_Click(sender, e)
        End If
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
    End Sub

    Public Sub e_edit(value As Object)
        ' True locks the fields and disables Button3, so the argument is opposite to edit mode.
        BarcodeTextBox.ReadOnly = CBool(value)
        ST_NUMTextBox.ReadOnly = CBool(value)
        MaskedTextBox4.ReadOnly = CBool(value)
        ST_NAMETextBox.ReadOnly = CBool(value)
        MaskedTextBox1.ReadOnly = CBool(value)
        MaskedTextBox2.ReadOnly = CBool(value)
        MaskedTextBox3.ReadOnly = CBool(value)
        Button3.Enabled = CBool(value)
        ST_NUMTextBox1.ReadOnly = CBool(value)
    End Sub

    Private Sub EditButton_Click(sender As Object, e As EventArgs)
        e_edit(False)
        enabled1(False)
        Button2.Enabled = True
    End Sub

    Private Sub UndoButton_Click(sender As Object, e As EventArgs)
        Dim ctl As Object
        Dim txt As TextBox
        ' Only the form's direct child controls whose type is exactly TextBox are undone, so
        ' MaskedTextBox controls and boxes inside containers are skipped.
        For Each ctl In Me.Controls
            If ctl.GetType() Is GetType(TextBox) Then
                txt = CType(ctl, TextBox)
                If txt.CanUndo Then
                    txt.Undo()
                    txt.ClearUndo()
                End If
            End If
        Next
        e_edit(True)
        enabled1(True)
        Button2.Enabled = False
        ' An empty ST_NUMTextBox after undo is taken as an unfinished new row, which is then
        ' removed and the removal committed.
        If ST_NUMTextBox.Text = "" Then
            Try
                Me.MaindataBindingSource.RemoveCurrent()
                Me.MaindataBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.clubDataSet12)
                Me.MaindataBindingSource.CurrencyManager.Refresh()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub BackButton_Click(sender As Object, e As EventArgs)
        ' Form1 is shown, and this form stays open.
        My.Forms.Form1.Show()
    End Sub

#If False Then ' Repeats MaindataBindingNavigatorSaveItem_Click of Form7.vb; built once, there.
    Private Sub MaindataBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.MaindataBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.clubDataSet12)
    End Sub
#End If

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
    End Sub

    Private Sub MaskedTextBox1_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles MaskedTextBox1.MaskInputRejected
    End Sub
End Class
