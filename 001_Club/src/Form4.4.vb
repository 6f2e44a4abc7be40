' Drives a record-editing screen: e_edit and enabled1 switch groups of controls on or off
' together, and the add, cancel and back handlers call them to enter or leave edit mode. Saving
' always runs the same order: DbData1.EndEdit, saverow, DataAdapter1.Update(DataTable1), then
' closing DbData1.Con. A failure closes the connection and shows the error. Function keys map onto
' the button handlers. NewFileName builds the next numbered file name in a folder, and findbutt11
' rebuilds a local report from BindingSource1.
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Partial Public Class Form4
    Inherits Form

    ''' <summary>
    ''' Takes the largest number found after PrefixName in the file names and adds 1. For example,
    ''' with prefix "rep", files rep3.txt, rep10.pdf and repX.txt give 3 and 10 (X does not parse),
    ''' so the result is "rep11". No match gives "rep1". The result has no extension. GetFiles
    ''' throws if the folder does not exist.
    ''' </summary>
    Public Shared Function NewFileName(ByVal path As String, PrefixName As String) As String
        Dim Num As Integer = Nothing
        Dim files As IO.FileInfo() = New IO.DirectoryInfo(path).GetFiles()
        Dim currentNum As Integer = 0
        For Each f As IO.FileInfo In files
            If f.Name.StartsWith(PrefixName) Then
                ' Cuts the prefix and the extension off the name. A name that is only prefix plus
                ' extension leaves an empty string, which fails to parse and is skipped.
                Dim str As String = f.Name.Substring(PrefixName.Length, f.Name.Length - PrefixName.Length - f.Extension.Length)
                If Integer.TryParse(str, currentNum) Then
                    ' Num starts at 0, so negative suffixes never lower the result below 1.
                    Num = Math.Max(currentNum, Num)
                End If
            End If
        Next

        Return PrefixName & (Num + 1).ToString()
    End Function
    Private Sub btnshow_Click(ByVal a As Object, ByVal b As EventArgs)

        Dim g% = 0
        ' Acts as a toggle: hiding rabtnsta also calls DbEdit1.Lock(False), while showing it does
        ' not.
        If rabtnsta.Visible Then
            rabtnsta.Visible = False
            DbEdit1.Lock(False)
        Else
            rabtnsta.Visible = True
        End If

    End Sub

    Private Sub btnsave_Click(ByVal a As Object, ByVal b As EventArgs)
        Try
            ' Both conditions must hold, and the user must confirm with Yes (No is the default
            ' button) before anything is written.
            If EditMode And DbData1 IsNot Nothing Then
                If MessageBox.Show(My.Resources.Form4_12, My.Resources.Form4_4, MessageBoxButtons.YesNo,
                            MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    DbData1.EndEdit()
                    DbData1.saverow()
                    DataAdapter1.Update(DataTable1)
                    DbData1.Con.Close()
                    btnsave.Enabled = True
                End If
            End If
        Catch ex As Exception
            ' Closes the connection only if one exists, since the failure may come before it is
            ' opened.
            If DbData1 IsNot Nothing AndAlso DbData1.Con IsNot Nothing Then DbData1.Con.Close()
            MessageBox.Show(ex.Message, My.Resources.Form4_4, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btncancel_Click(a As Object, b As EventArgs)
        Try
            ' Any exception here is discarded, and the UI reset steps after the failing one do not
            ' run.
            DbData1.cancelrow()
            btnsave.Enabled = False
            My_path.Focus()
            enabled1(False)
            flp1.Enabled = True
            flp2.Enabled = True
            e_edit(False)
            My_kf_nodeid.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    Public Sub enabled1(ByVal a)
        Txtage.Enabled = a
        Txtid.Enabled = a
        RadioButton1.Enabled = a
        RadioButton2.Enabled = a
    End Sub

    Private Sub btnshowflp1_Click(ByVal a As Object, ByVal b As EventArgs)
        flp1.Visible = True
    End Sub
    Private Sub btnhideflp1_Click(ByVal a As Object, ByVal b As EventArgs)
        flp1.Visible = False
    End Sub
    Private Sub btnshowflp2_Click(ByVal a As Object, ByVal b As EventArgs)
        flp2.Visible = True
    End Sub
#Region "键盘操作"
    ''' <summary>
    ''' Each key is tested on its own. F5 only repaints the form; it does not reload data.
    ''' </summary>
    Private Sub Form4_KeyDown(ByVal a As Object, ByVal b As KeyEventArgs)
        If b.KeyCode = Keys.F5 Then
            Me.Refresh()
        End If
        If b.KeyCode = Keys.F1 Then
            btnnew_Click(a, b)
        End If
        If b.KeyCode = Keys.F2 Then
            btncancel_Click(a, b)
        End If
        If b.KeyCode = Keys.F10 Then
            btnsave_Click(a, b)
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Called with True when adding, and with False by cancel and back, so these controls always
    ''' change together.
    ''' </summary>
    Public Sub e_edit(n)
        My_path.Enabled = n
        lblmsg.Visible = n
        btnsave.Enabled = n
        btndel.Enabled = n
        TextBox1.Enabled = n
        DbtL14.Enabled = n
        butquer.Enabled = n
        DbtL15.Enabled = n
    End Sub


    Private Sub btnback_Click(ByVal a As Object, ByVal b As EventArgs)
        flp1.Enabled = True
        flp2.Enabled = True
        e_edit(False)
        enabled1(False)
        My_kf_nodeid.Visible = True
    End Sub

    Private Sub btnadd_Click(ByVal a As Object, ByVal b As EventArgs)
        For Each ctl As Object In Me.Controls
            ' The exact type match skips TextBox subclasses. Me.Controls holds only controls
            ' placed directly on the form.
            If ctl.GetType() Is GetType(TextBox) Then
                Dim txt As TextBox = CType(ctl, TextBox)
                ' Runs before e_edit(True), so only text boxes that were already enabled get
                ' cleared.
                If txt.Enabled Then
                    txt.Clear()
                    txt.ClearUndo()
                End If
            End If
        Next
        e_edit(True)
        enabled1(True)
        My_kf_nodeid.Visible = False
        flp1.Enabled = False
        flp2.Enabled = False
        ' If TextBox1 is empty, which the loop above can cause, the save sequence runs at once
        ' without the confirmation prompt.
        If TextBox1.Text = "" Then
            Try
                DbData1.EndEdit()
                DbData1.saverow()
                DataAdapter1.Update(DataTable1)
                DbData1.Con.Close()
                btnsave.Enabled = True
            Catch ex As Exception
                If DbData1 IsNot Nothing AndAlso DbData1.Con IsNot Nothing Then DbData1.Con.Close()
                MessageBox.Show(ex.Message, My.Resources.Form4_4, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub enteradd_Click(ByVal a As Object, ByVal b As EventArgs)
        Dim form_add As New Form
        My.Forms.Form1.Show()
    End Sub

    Private Sub btnhideflp2_Click(ByVal a As Object, ByVal b As EventArgs)
        flp2.Visible = False
    End Sub

    Private Sub findbutt11_Click(ByVal a As Object, ByVal b As EventArgs)
        Dim rp1 As ReportDataSource
        ' Reset removes earlier data sources and settings, so the data source and report path must
        ' be set again after it.
        Reportview1.Reset()
        rp1 = New ReportDataSource
        rp1.Name = My.Resources.KF_AskId
        rp1.Value = BindingSource1
        Reportview1.LocalReport.DataSources.Add(rp1)
        Reportview1.LocalReport.ReportPath = My.Resources.SR_rpt_kf
        ' Arguments are evaluated left to right, so the p1 prompt appears before the p2 prompt.
        ReportHelper.SetParameters(cmbclassid.SelectedValue, InputBox(My.Resources.p1), InputBox(My.Resources.p2), My_path.Text)
        Reportview1.RefreshReport()
    End Sub

    Private Sub btnopen_Click(ByVal a As Object, ByVal b As EventArgs)
        ' Shows the default Form5 instance, so repeated clicks reuse the same form.
        My.Forms.Form5.Show()
    End Sub
End Class
