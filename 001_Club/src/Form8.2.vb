Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reset to 0 by Check before a load, then shown in Label16 once the loaders for the chosen
    ''' option have run.
    ''' </summary>
    Private hQ4v6nW42SM As Integer
    ''' <summary>
    ''' Set to 1 by dg_mod when one of RadioButton1 to RadioButton4 is checked; bt enables Button1
    ''' only when this equals 1.
    ''' </summary>
    Private F7Mv67BxC0J As Integer
    ''' <summary>
    ''' Check does nothing unless this equals 1.
    ''' </summary>
    Private Hbbv6KIPyCQ As Integer

    ''' <summary>
    ''' Has no declared return type, so it returns Object: 0 when reading the source fails and 1
    ''' after the row loop ends. Check ignores the result.
    ''' </summary>
    Public Function classs()
        Dim myda As OleDb.OleDbDataAdapter
        Dim ds As New DataSet
        Dim cn3 As OleDb.OleDbConnection
        Dim cn4 As OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand
        Dim cn5 As OleDb.OleDbConnection
        Dim cnt2 As Integer
        Dim tmp As Integer

        ' The data source is the path in TextBox1, which Check fills from the ListBox1 selection
        ' before calling this.
        cn3 = New OleDb.OleDbConnection("Provider=microsoft.ace.oledb.12.0;data source=" & TextBox1.Text & "")
        myda = New OleDb.OleDbDataAdapter("", cn3)
        cn3.Open()
        ' If the fill fails, the connection is closed, the error is shown and the method returns 0
        ' before any command is built.
        Try
            myda.Fill(ds, "")
            cn3.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = ""
        Catch ex As Exception
            cn3.Close()
            MessageBox.Show(ex.Message)
            Return 0
        End Try

        cn4 = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        cn4.ConnectionString = My.Settings.nmsfileConnectionString
        cn5 = New OleDb.OleDbConnection(My.Settings.nmsfileConnectionString)
        cmd.CommandType = CommandType.Text

        ' The loop skips the first three rows and the last two. For example, with RowCount 10,
        ' cnt2 is 7, so rows 3 to 7 are used. With RowCount below 6, no row is used.
        cnt2 = DataGridView1.RowCount - 3
        For tmp = 3 To cnt2
            ' The DataMember test picks which three adjacent cells (10, 9, 8 or 9, 8, 7) are
            ' joined into the command text.
            If DataGridView1.DataMember.Equals("") Then
                cmd.CommandText = "" & DataGridView1.Rows(tmp).Cells(10).Value & "" & DataGridView1.Rows(tmp).Cells(9).Value & "" & DataGridView1.Rows(tmp).Cells(8).Value & ""
                cmd.Connection = cn4
            Else
                cmd.CommandText = "" & DataGridView1.Rows(tmp).Cells(9).Value & "" & DataGridView1.Rows(tmp).Cells(8).Value & "" & DataGridView1.Rows(tmp).Cells(7).Value & ""
                cmd.Connection = cn4
            End If
            ' Each row opens and closes the connection on its own. A failing row is closed and
            ' skipped without a message, so the remaining rows still run.
            Try
                cn4.Open()
                cmd.ExecuteNonQuery()
                cn4.Close()
                ' Lets the form repaint and handle input between rows during a long loop.
                Application.DoEvents()
            Catch ex As Exception
                cn4.Close()
            End Try
        Next

        cn5.Close()
        Return 1
    End Function

    ''' <summary>
    ''' Records that a source option was picked, then rechecks whether Button1 may be enabled.
    ''' </summary>
    Private Sub dg_mod(sender As Object, e As EventArgs)
        If RadioButton1.Checked Or RadioButton2.Checked Or RadioButton3.Checked Or RadioButton4.Checked Then
            F7Mv67BxC0J = 1
            bt(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Button1 is enabled only when RadioButton5 or RadioButton6 is checked and dg_mod has already
    ''' set the flag; this method never disables it.
    ''' </summary>
    Private Sub bt(sender As Object, e As EventArgs)
        If RadioButton5.Checked Or RadioButton6.Checked Then
            If F7Mv67BxC0J = 1 Then
                Button1.Enabled = True
            End If
        End If
    End Sub

    Private Sub Check(sender As Object, e As EventArgs)
        If Hbbv6KIPyCQ = 1 Then
            Try
                ' Both buttons are disabled while loading and re-enabled only at the end of a
                ' branch that finished. If an exception is caught, they stay disabled.
                hQ4v6nW42SM = 0
                Dim selected As Object = ListBox1.SelectedItem
                If selected IsNot Nothing Then TextBox1.Text = selected.ToString()
                Button1.Enabled = False
                Button2.Enabled = False
                If Not RadioButton5.Checked AndAlso RadioButton6.Checked Then
                    OiZv0L49yDi()
                    RvEv0DopcqP()
                End If
                If selected IsNot Nothing Then
                    If RadioButton1.Checked Then
                        DataGridView2.DataSource = Nothing
                        DataGridView2.Rows.Clear()
                        DataGridView3.Rows.Clear()
                        ' The binding is removed before Rows.Clear, because a WinForms grid
                        ' refuses to clear rows while it is data-bound.
                        DataGridView1.DataSource = Nothing
                        DataGridView1.Rows.Clear()
                        DataGridView4.Rows.Clear()
                        ' RadioButton1 loads through classs2, RadioButton2 and RadioButton3
                        ' through classs, and RadioButton4 through classs1. Only RadioButton4
                        ' skips student.
                        classs2()
                        student()
                        Label16.Text = "" & hQ4v6nW42SM & ""
                        Button1.Enabled = True
                        Button2.Enabled = True
                    ElseIf RadioButton2.Checked Then
                        DataGridView2.DataSource = Nothing
                        DataGridView2.Rows.Clear()
                        DataGridView3.Rows.Clear()
                        DataGridView1.DataSource = Nothing
                        DataGridView1.Rows.Clear()
                        DataGridView4.Rows.Clear()
                        classs()
                        student()
                        Label16.Text = "" & hQ4v6nW42SM & ""
                        Button1.Enabled = True
                        Button2.Enabled = True
                    ElseIf RadioButton3.Checked Then
                        DataGridView2.DataSource = Nothing
                        DataGridView2.Rows.Clear()
                        DataGridView3.Rows.Clear()
                        DataGridView1.DataSource = Nothing
                        DataGridView1.Rows.Clear()
                        DataGridView4.Rows.Clear()
                        classs()
                        student()
                        Label16.Text = "" & hQ4v6nW42SM & ""
                        Button1.Enabled = True
                        Button2.Enabled = True
                    ElseIf RadioButton4.Checked Then
                        DataGridView2.DataSource = Nothing
                        DataGridView2.Rows.Clear()
                        DataGridView3.Rows.Clear()
                        DataGridView1.DataSource = Nothing
                        DataGridView1.Rows.Clear()
                        DataGridView4.Rows.Clear()
                        classs1()
                        Label16.Text = "" & hQ4v6nW42SM & ""
                        Button1.Enabled = True
                        Button2.Enabled = True
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
End Class
