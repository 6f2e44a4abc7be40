' Drives a member-record screen with a browse mode and an edit mode, changing the current row of
' MemberBindingSource and writing changes back through MemberTableAdapter into ClubDataSet.
' enabled1 and e_edit are the shared switches: adding or editing locks the toolbar and unlocks the
' fields, and cancelling reverses both. Other handlers pick a member picture, open other forms as
' dialogs and fill a local report for the code in T_code.
Imports Microsoft.Reporting.WinForms

Partial Class Form40
    Inherits System.Windows.Forms.Form

    Private Sub B_search_Click(sender As Object, e As EventArgs)
        ' Hiding the group also unchecks the button, but showing it leaves Checked untouched.
        If GB_search.Visible Then
            GB_search.Visible = False
            B_search.Checked = False
        Else
            GB_search.Visible = True
        End If
    End Sub

    Private Sub B_del_Click(sender As Object, e As EventArgs)
        Try
            ' Validate runs first so a pending edit in the focused control is committed or
            ' rejected before the delete; with And, both operands are always evaluated.
            If Me.Validate And Me.MemberBindingSource IsNot Nothing Then
                If MessageBox.Show("ديل الملف", "هل تريد حذف هذا العميل", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    ' The order matters: the row is removed, the edit is ended, and then Update
                    ' sends the deletion to the database. Refresh then rebinds the controls to
                    ' whichever row becomes current.
                    Me.MemberBindingSource.RemoveCurrent()
                    Me.MemberBindingSource.EndEdit()
                    Me.MemberTableAdapter.Update(Me.ClubDataSet)
                    Me.MemberBindingSource.CurrencyManager.Refresh()
                    GB_main.Enabled = True
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub B_ad_Click(sender As Object, e As EventArgs)
        Try
            ' AddNew makes a blank row current, and the form then enters edit mode with the
            ' toolbar locked, so only the save group stays usable.
            Me.MemberBindingSource.AddNew()
            GB_main.Enabled = False
            T_code.Focus()
            enabled1(False)
            T_state.Enabled = True
            e_edit(False)
            ' New members start with T_max 999 and T_state 1. These numbers become text through
            ' implicit conversion.
            T_max.Text = 999
            T_state.Text = 1
            GB_save.Visible = True
        Catch ex As Exception
            ' If the add fails, the form returns to browse mode.
            e_edit(True)
            enabled1(True)
            GB_save.Visible = False
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The untyped argument goes straight to Enabled, so it must convert to Boolean: True in browse
    ''' mode, False while editing.
    ''' </summary>
    Sub enabled1(ByVal a)
        B_ad.Enabled = a
        B_EDIT.Enabled = a
        B_del.Enabled = a
        B_print.Enabled = a
    End Sub

    Private Sub Form40_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.F5 Then
            ' F5 only repaints the form and does not reload data; the other keys reuse the click
            ' handlers.
            Me.Refresh()
        End If
        If e.KeyCode = Keys.F1 Then
            B_help_Click(sender, e)
        End If
        If e.KeyCode = Keys.F2 Then
            B_ad_Click(sender, e)
        End If
        If e.KeyCode = Keys.F10 Then
            B_del_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' n True gives read-only browsing with search enabled; False unlocks the fields for editing.
    ''' </summary>
    Sub e_edit(ByVal n)
        T_code.ReadOnly = n
        serch_Image.Visible = n
        GB_main.Enabled = n
        T_serech.Enabled = n
        T_inc.ReadOnly = n
        T_name_en.ReadOnly = n
        N_price.ReadOnly = n
        T_sec_name.ReadOnly = n
    End Sub

    Private Sub B_EDIT_Click(sender As Object, e As EventArgs)
        T_state.Enabled = True
        e_edit(False)
        enabled1(False)
        GB_save.Visible = True
    End Sub

    Private Sub B_cancle_Click(sender As Object, e As EventArgs)
        Dim txt As TextBox
        ' Only the form's direct children are scanned, so text boxes inside group boxes are not
        ' undone, and the exact-type test skips TextBox subclasses.
        For Each ctl As Object In Me.Controls
            If ctl.GetType() Is GetType(TextBox) Then
                txt = CType(ctl, TextBox)
                If txt.Modified Then
                    txt.Undo()
                    txt.ClearUndo()
                End If
            End If
        Next
        e_edit(True)
        enabled1(True)
        GB_save.Visible = False
        BTN_pic.Enabled = False
        T_state.Enabled = False
        ' An empty T_inc marks a freshly added row, so cancelling deletes it and pushes that
        ' through Update, while edited existing rows are kept.
        If T_inc.Text = Nothing Then
            Try
                Me.MemberBindingSource.RemoveCurrent()
                Me.MemberBindingSource.EndEdit()
                Me.MemberTableAdapter.Update(Me.ClubDataSet)
                Me.MemberBindingSource.CurrencyManager.Refresh()
                GB_main.Enabled = True
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub B_multi_next_Click(sender As Object, e As EventArgs)
        Dim fr As New Form
        ' The Form created above is replaced at once, so the dialog shown is Form400.
        fr = Form400
        fr.ShowDialog()
    End Sub

    Private Sub B_multi_pre_Click(sender As Object, e As EventArgs)
        Form226.ShowDialog()
    End Sub

    Private Sub T_pic_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub BTN_pic_Click(sender As Object, e As EventArgs)
        Dim PP As String
        Using BROWS_PIC As New OpenFileDialog
            With BROWS_PIC
                .CheckFileExists = True
                .Multiselect = False
                .Filter = "All Files(*.*)|*.*"
                .FilterIndex = 2
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim oldImage As Image = PIC_PATH_IMAG.Image
                    PIC_PATH_IMAG.Image = Image.FromFile(.FileName)
                    PIC_member.Image = PIC_PATH_IMAG.Image
                    ' The previous picture is disposed only if it is not the box's initial or
                    ' error image, which stay owned by the PictureBox.
                    If oldImage IsNot Nothing AndAlso oldImage IsNot PIC_PATH_IMAG.InitialImage AndAlso oldImage IsNot PIC_PATH_IMAG.ErrorImage Then
                        oldImage.Dispose()
                    End If
                    PP = .FileName
                    T_pic.Text = PP
                End If
            End With
        End Using
    End Sub

    Private Sub B_VISA_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub BTN_pic_clear_Click(sender As Object, e As EventArgs)
        T_pic.Text = ""
        Try
            ' Clearing falls back to the default path in T_pic_def, or to the initial image if
            ' that path is empty or fails to load.
            If T_pic_def.Text = "" Then
                PIC_PATH_IMAG.Image = PIC_PATH_IMAG.InitialImage
                PIC_PATH_IMAG.Refresh()
            Else
                PIC_PATH_IMAG.Load(T_pic_def.Text)
                PIC_PATH_IMAG.Refresh()
            End If
        Catch ex As Exception
            PIC_PATH_IMAG.Image = PIC_PATH_IMAG.InitialImage
        End Try
    End Sub

    Private Sub B_btn_kit_cl_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub BTN_finger_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub B_next_grid_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub report_Click(sender As Object, e As EventArgs)
        Dim rds As ReportDataSource
        ' Reset drops earlier data sources so DataSet1 is added once per click. Its name must
        ' match the report's dataset, and the table is filled for T_code before rendering.
        Me.VhiewerN4.Reset()
        rds = New ReportDataSource()
        rds.Name = "DataSet1"
        rds.Value = Me.ReportBindingSource
        Me.VhiewerN4.LocalReport.DataSources.Add(rds)
        Me.VhiewerN4.LocalReport.ReportEmbeddedResource = "club.Report1.rdlc"
        Me.ReportTableAdapter.Fill(Me.ReportDataSet.ReportTable, T_code.Text)
        Me.VhiewerN4.RefreshReport()
    End Sub

    Private Sub BUTTON_find_cat_Click(sender As Object, e As EventArgs)
        Form83.ShowDialog()
    End Sub
End Class
