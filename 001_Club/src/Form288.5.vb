' Reads every mokalfat row over OLE DB into a DataTable and turns each row into an autocomplete
' entry for TextBox2, advancing a progress bar per row. Loading the form runs a1 once. The change
' method swaps PictureBox3's image using the date text and falls back to the control's ErrorImage
' on empty text or any failure.
Imports System.Data.OleDb
Partial Public Class Form288
    Inherits System.Windows.Forms.Form

    Private mokalfatTable As DataTable
    Private mokalfatSet As DataSet

    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource

    Public Sub a1()
        Dim oleConnect As New OleDbConnection


        ' The loop body runs exactly once, because Exit While follows the assignment.
        While True
            oleConnect.ConnectionString = GetConStr()
            Exit While
        End While
        OpenConnenction(oleConnect)

        Try
            mokalfatTable = New DataTable
            mokalfatSet = New DataSet
            mokalfatSet.Tables.Add(mokalfatTable)
            Call New OleDbDataAdapter("SELECT mokalfat.moid, mokalfat.mo, mokalfat.date1, mokalfat.time1, mokalfat.masse, mokalfat.kol, mokalfat.meghdar, mokalfat.henke, mokalfat.masul FROM mokalfat", oleConnect).Fill(mokalfatTable)
            Me.TextBox2.AutoCompleteCustomSource.Clear()
            ' The maximum equals the row count, so the counter ends exactly at Maximum and never
            ' exceeds it.
            Me.ProgressBar1.Maximum = mokalfatTable.Rows.Count
            ' i starts as Nothing, and late-bound Nothing + 1 yields 1 on the first row.
            Dim i As Object
            For Each myRow As DataRow In mokalfatTable.Rows
                ' Each entry is the first column, " - ", then the second, so a row with moid 7 and
                ' mo "x" becomes "7 - 7 - x".
                Me.TextBox2.AutoCompleteCustomSource.Add(myRow(0).ToString & " - " & myRow(1))
                i = i + 1
                Me.ProgressBar1.Value = i

            Next
            Me.ProgressBar1.Visible = False
            CloseConnection(oleConnect)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' The connection is closed on the failure path as well.
            CloseConnection(oleConnect)
        End Try

    End Sub
    Private Sub CheckConnection()
        Try
            If Me.InvokeRequired Then
                ' The method only re-enters itself on the UI thread and does no further work.
                Me.Invoke(New System.Windows.Forms.MethodInvoker(AddressOf CheckConnection))
            End If
        Catch ex As Exception
        End Try
    End Sub
    Public Sub change()
        Dim old As Image = Me.PictureBox3.Image


        Try

            If (PersianDateTextBox1.Text = "") Then
                Me.PictureBox3.Image = Me.PictureBox3.ErrorImage
                Me.PictureBox3.Refresh()

            Else
                Dim Sy1 As String = "date1 =#" + Me.PersianDateTextBox1.Text
                Me.PictureBox3.Image = Image.FromFile(Sy1)
                Me.PictureBox3.Refresh()
                Me.PictureBox3.Show()
                Me.PictureBox3.BringToFront()
            End If
        Catch ex As Exception
            Me.PictureBox3.Image = Me.PictureBox3.ErrorImage
            Me.PictureBox3.Refresh()
        End Try
        ' The previous image is disposed only if it was replaced and is not the shared ErrorImage.
        If old IsNot Nothing AndAlso old IsNot Me.PictureBox3.Image AndAlso old IsNot Me.PictureBox3.ErrorImage Then old.Dispose()
    End Sub

    Private Sub Form288_Load(sender As System.Object, e As System.EventArgs)
        a1()
    End Sub

    Private Sub ReportViewer1_Load(sender As System.Object, e As System.EventArgs)
        Me.TextBox2.Focus()
    End Sub

    Private Sub PersianDateTextBox1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
    End Sub

    Private Sub PersianDateTextBox1_TextChanged(sender As System.Object, e As System.EventArgs)
        Me.TextBox2.Focus()
    End Sub
End Class
