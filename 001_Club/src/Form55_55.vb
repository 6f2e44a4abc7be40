' Lists the Reg_M rows for the number shown in Form4's ST_NUMTextBox and lets the user delete
' them. Deletions go back to the database through TableAdapterManager. A separate routine writes
' one Reg_M row per grid row over its own OleDb connection.
Imports System.Data.OleDb
Public Class Form55_55

    Private Sub Form55_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Arabic culture is set before Fill, so values converted on this thread afterwards use
        ' Arabic formatting.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("ar")
        TextBox1.Text = Form4.ST_NUMTextBox.Text
        ' TextBox1.Text is the Fill parameter, so only Reg_M rows matching Form4's number are
        ' loaded.
        Me.Reg_MTableAdapter.Fill(Me.ClubDataSet52.Reg_M, TextBox1.Text)

    End Sub

    Private Sub Form55_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim MyCon As New OleDbConnection
        Dim Mycmd As New OleDbCommand
        MyCon.ConnectionString = My.Settings.clubConnectionString
        Mycmd.CommandType = CommandType.Text
        Try
            ' This is the last row index, so a grid of 3 rows gives i = 0 to 2.
            Dim co As Integer = DataGridView1.Rows.Count - 1

            For i As Integer = 0 To co
                ' A cell value that cannot convert to Integer throws here. The Catch shows the
                ' message, and rows inserted before it stay in the table.
                Dim p As Integer = DataGridView1.Rows(i).Cells(2).Value
                Dim Loadsav As Integer = DataGridView1.Rows(i).Cells(4).Value
                ' With p = 5 and Loadsav = 200 this builds VALUES (5,0,0,0,0,200).
                Mycmd.CommandText = "INSERT INTO Reg_M (التاريخ,السنة,الشهر,عدد,المبلغ,الاجمالي)" &
                 " VALUES (" & p & ",0,0,0,0," & Loadsav & ")"
                Mycmd.Connection = MyCon
                MyCon.Open()
                Mycmd.ExecuteReader()
                MyCon.Close()
                Application.DoEvents()

            Next
            MsgBox("تم الحفظ")
            Me.Dispose()
        Catch ss As Exception
            MsgBox(ss.Message)

        End Try
    End Sub

    Private Sub ContextMenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Same steps as the Delete menu item, but any failure here is silently ignored.
            RegMBindingSource.RemoveCurrent()
            RegMBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ClubDataSet52)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub حذفToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles حذفToolStripMenuItem.Click
        Try
            ' With no current row RemoveCurrent throws; that and any UpdateAll failure are
            ' reported to the user by the Catch below.
            RegMBindingSource.RemoveCurrent()
            ' EndEdit commits the removal before UpdateAll sends it to the database.
            RegMBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ClubDataSet52)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub
End Class
