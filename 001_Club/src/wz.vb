' Steps the user through a tabbed form backed by an OleDb database. On load only the pages not
' removed stay visible, and later pages are added back as each step is reached. A confirmed prompt
' reveals the second page, and saveinfo writes four text box values into the kb row whose kid
' matches, then reveals the fourth page. Button3_Click returns to the first page, and execquery
' runs a single scalar command.
Imports System.Data.OleDb
Partial Public Class wz
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton

    Private Sub wz_Load(sender As System.Object, e As System.EventArgs)
        ' TabPage2 to TabPage5 are taken out here, so each one must be re-added before it can be
        ' selected.
        Me.TabControl1.TabPages.Remove(Me.TabPage2)
        Me.TabControl1.TabPages.Remove(Me.TabPage3)
        Me.TabControl1.TabPages.Remove(Me.TabPage4)
        Me.TabControl1.TabPages.Remove(Me.TabPage5)
        Me.rbnew.Checked = True
    End Sub

    Private Sub btn_Click(sender As System.Object, e As System.EventArgs)
        Dim i As Integer
        ' OK maps to DialogResult value 1, so only OK continues. Cancel returns 2, and Cancel is
        ' also the default button.
        i = MessageBox.Show("Вы действительно желдете сохранить изменения?", "Внимание", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        If i = 1 Then
            ' The Contains check keeps the page from being added again when it is already showing.
            If Not Me.TabControl1.Contains(Me.TabPage2) Then Me.TabControl1.Controls.Add(Me.TabPage2)
            Me.TabControl1.SelectTab(Me.TabPage2)
        End If
    End Sub

    Private Sub rbnew_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)
        Me.TabControl1.SelectTab(Me.TabPage1)
    End Sub

    Private Sub saveinfo(sender As System.Object, e As System.EventArgs)
        Try
            Dim dbconn As String = DBconstring()
            Dim conn As New OleDbConnection
            Dim cmd As New OleDbCommand

            conn.ConnectionString = (dbconn)
            Dim cone As New OleDbConnection(dbconn)
            ' OleDb binds ? markers by position, not by name, so the parameters below must stay in
            ' this order: sid, vid, fio, bd, then kid.
            cmd.CommandText = ("update kb set sid = ?,vid = ?,fio=?,bd=? where kid=?")
            cmd.Parameters.AddWithValue("sid", Me.TextBox8.Text)
            cmd.Parameters.AddWithValue("vid", Me.TextBox9.Text)
            cmd.Parameters.AddWithValue("fio", Me.Ta.Text)
            cmd.Parameters.AddWithValue("bd", Me.TextBox10.Text)
            cmd.Parameters.AddWithValue("kid", Me.da.Text)
            cmd.CommandType = CommandType.Text
            cmd.Connection = conn
            conn.Open()
            Try
                cmd.ExecuteNonQuery()
                ' Page 4 appears only when the update runs without an exception.
                If Not Me.TabControl1.Contains(Me.TabPage4) Then Me.TabControl1.Controls.Add(Me.TabPage4)
                Me.TabControl1.SelectTab(Me.TabPage4)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                conn.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub execquery()
        Dim conn As New OleDbConnection
        Dim cmd As New OleDbCommand

        conn.ConnectionString = DBconstring()
        Dim cone As New OleDbConnection(DBconstring())
        cmd.CommandType = CommandType.Text
        Dim nid As New Random
        cmd.CommandText = "SQL_QUERY"
        Try
            cmd.Connection = conn
            conn.Open()
            ' The scalar result is discarded. End then ends the whole application, while the Catch
            ' path only closes the connection and returns.
            cmd.ExecuteScalar()
            conn.Close()
            End
        Catch ex As Exception
            conn.Close()
        End Try
    End Sub

End Class
