' Looks up a member by the number typed into txt_num2d and shows that member's credit, name and
' score on a cashier form. On load, the form exits unless a stored activation code matches one
' derived from the disk serial, then picks a default cashier, fills its lists and stores the
' current date in db. Pressing Enter in the number box clears the display and runs database
' commands whose index depends on comparing Now with db, or with the close time for one cashier.
' The status label, the two buttons and a sound then show the result, and getDataID refills the
' member fields.
Imports System.Data.OleDb

Partial Public Class Form2d
    Inherits System.Windows.Forms.Form

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub txt_num_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub


    ''' <summary>
    ''' Set once in Form2d_Load and read in txt_num2d_KeyDown; until load runs it holds the default
    ''' Date, so db &lt;= Now is true and N_index becomes 3.
    ''' </summary>
    Dim db As Date
    Private Sub Form2d_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The setting must equal the code computed from the disk serial; on any mismatch End stops
        ' the whole application before any control is filled.
        Dim serial As String = myDecrypt(License.GetHDDSerialN(DecodeText(150464)))
        If My.Settings.Decryp_activ <> GetActivationCode(myEncrypt(serial)) Then
            End
        End If
        ' FindString returns -1 when no entry starts with the text, and SelectedIndex -1 leaves no
        ' cashier selected, so lblCashier gets an empty string.
        cboCashier.SelectedIndex = cboCashier.FindString(DecodeText(153010))
        lblCashier.Text = cboCashier.Text
        getDataList()
        getDatacome()
        getDataTime()
        ' CDate throws if Datenow() returns text that is not a date, which would abort the rest of
        ' the load.
        db = CDate(Datenow())
    End Sub

    Private Sub txt_num2d_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim num As String
        Dim con As OleDbConnection
        Dim cmd As OleDbCommand
        Dim dr As OleDbDataReader
        Dim con2 As OleDbConnection
        Dim tdate As Date
        Dim N_index As Integer

        ' An empty box ignores every key, F5 included.
        If txt_num2d.Text = "" Then
            Exit Sub
        End If

        If e.KeyCode = Keys.F5 Then
            Me.Refresh()
        End If

        ' Only Enter goes past here; F5 just repaints the form first.
        If e.KeyCode <> Keys.Return Then
            Exit Sub
        End If

        clearall()
        num = txt_num2d.Text
        ' The box is emptied before the queries so the next entry starts clean, even when a query
        ' fails.
        txt_num2d.Text = ""

        con = New OleDbConnection
        cmd = New OleDbCommand
        con.ConnectionString = My.Settings.connStr
        con2 = New OleDbConnection(My.Settings.connStr)
        cmd.Connection = con
        cmd.CommandType = CommandType.Text

        ' N_index is 1 while the load date is still ahead of Now, and 3 once it is reached; for
        ' example db at 18:00 with Now at 17:00 gives 1.
        tdate = Now
        N_index = 1
        If db <= tdate Then
            N_index = 3
        End If

        Try
            ' For this one cashier, the close time decides the index, and the branch ends with
            ' Exit Sub, so the shared command further down never runs for it.
            If cboCashier.Text = DecodeText(153034) Then
                Try
                    Dim t_index As Integer = 1
                    ' If GetCloseTime returns something CDate cannot convert, the inner Catch
                    ' shows the generic error state.
                    Dim closeTime As Date = CDate(GetCloseTime())
                    Dim nowTime As Date = Now
                    If closeTime <= nowTime Then
                        t_index = 3
                    End If

                    con2.Open()
                    con.Open()
                    ' Replace doubles each single quote so the number stays inside its quoted SQL
                    ' literal.
                    cmd.CommandText = DecodeText(153058) & t_index & DecodeText(153132) & Replace(num, "'", "''") & DecodeText(153242)
                    dr = cmd.ExecuteReader

                    ' Any returned row counts as success; no column of the reader is read.
                    If dr.HasRows Then
                        lblid_status.ForeColor = Color.Green
                        lblid_status.BackColor = Color.White
                        lblid_status.Text = DecodeText(153410)
                        txt_cash.Text = ""
                        btnSave.Enabled = False
                        Button1.Enabled = True
                        getDataID(num)
                        My.Computer.Audio.Play(My.Resources.sound_ok, AudioPlayMode.Background)
                        dr.Close()
                        con.Close()
                        con2.Close()
                    Else
                        lblid_status.BackColor = Color.White
                        lblid_status.ForeColor = Color.Red
                        getDataID(num)
                        lblid_status.Text = DecodeText(153466)
                        btnSave.Enabled = True
                        Button1.Enabled = False
                        My.Computer.Audio.Play(My.Resources.sound_error, AudioPlayMode.Background)
                        dr.Close()
                        con.Close()
                        con2.Close()
                    End If

                    ' Runs on both outcomes to refresh the data shown for this cashier.
                    getDatacome()
                    Exit Sub
                Catch ex As Exception
                    con.Close()
                    con2.Close()
                    lblid_status.BackColor = Color.White
                    lblid_status.ForeColor = Color.Red
                    lblid_status.Text = DecodeText(151004)
                    btnSave.Enabled = True
                    Button1.Enabled = False
                    My.Computer.Audio.Play(My.Resources.sound_error, AudioPlayMode.Background)
                    Exit Sub
                End Try
            Else
                ' For other cashiers this command runs first, and its reader is closed without
                ' being read; an OleDbException here skips the success steps below.
                cmd.CommandText = DecodeText(150470) & Replace(num, "'", "''") & DecodeText(150564) & N_index & DecodeText(141810)
                con.Open()
                dr = cmd.ExecuteReader
                lblid_status.ForeColor = Color.Green
                lblid_status.BackColor = Color.White
                con.Close()
                dr.Close()
                con2.Close()
            End If

            con2.Open()
            con.Open()
            ' Reached only for cashiers other than the special one; reaching the next lines
            ' without an exception is what sets the success state.
            cmd.CommandText = DecodeText(150572) & N_index & DecodeText(150646) & Replace(num, "'", "''") & DecodeText(150754)
            dr = cmd.ExecuteReader
            lblid_status.Text = DecodeText(150832)
            txt_cash.Text = ""
            btnSave.Enabled = False
            Button1.Enabled = True
            dr.Close()
            con.Close()
            con2.Close()
            getDataID(num)
            My.Computer.Audio.Play(My.Resources.sound_ok, AudioPlayMode.Background)

        Catch ex As OleDbException
            con.Close()
            con2.Close()
            If ex.Message = DecodeText(153522) Then
                lblid_status.BackColor = Color.White
                lblid_status.ForeColor = Color.Red
                getDataID(num)
                lblid_status.Text = DecodeText(150878)
                btnSave.Enabled = True
                Button1.Enabled = False
                My.Computer.Audio.Play(My.Resources.sound_error, AudioPlayMode.Background)
            ElseIf ex.Message = DecodeText(154120) Then
                lblid_status.BackColor = Color.White
                lblid_status.ForeColor = Color.Red
                lblid_status.Text = DecodeText(150928)
                btnSave.Enabled = True
                Button1.Enabled = False
                My.Computer.Audio.Play(My.Resources.sound_error, AudioPlayMode.Background)
            Else
                lblid_status.BackColor = Color.White
                lblid_status.ForeColor = Color.Red
                lblid_status.Text = DecodeText(151004)
                btnSave.Enabled = True
                Button1.Enabled = False
                My.Computer.Audio.Play(My.Resources.sound_error, AudioPlayMode.Background)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Fills the member fields from the first row the query returns; with no row, row(0) throws,
    ''' the outer Catch closes the connections, and the fields stay as clearall left them.
    ''' </summary>
    Sub getDataID(ByVal id As String)
        Dim con As OleDbConnection
        Dim cmd As OleDbCommand
        Dim con1 As OleDbConnection
        Dim row_id As OleDbDataReader

        con = New OleDbConnection
        cmd = New OleDbCommand
        con.ConnectionString = My.Settings.connStr
        con1 = New OleDbConnection(My.Settings.connStr)
        cmd.Connection = con
        cmd.CommandType = System.Data.CommandType.Text
        cmd.CommandText = DecodeText(154304) & Replace(id, "'", "''") & DecodeText(141580)

        Try
            con.Open()
            Dim row As OleDbDataReader = cmd.ExecuteReader

            row.Read()

            lblNameCredit.Text = row(0).ToString
            SHOW_Credit.Text = row(1).ToString
            txtcredit.Text = row(DecodeText(2780)).ToString
            NewCashCredit.Text = row(DecodeText(2754)).ToString

            ' change() runs after the credit fields are filled, so it sees the new values.
            change()

            Dim con_id As New OleDbConnection
            Dim cmd_id As New OleDbCommand

            con_id.ConnectionString = My.Settings.connStr
            Dim con2 As New OleDbConnection(My.Settings.connStr)
            cmd_id.Connection = con_id
            cmd_id.CommandType = System.Data.CommandType.Text
            ' Column 6 of the member row keys a second lookup for the user's name, and that name
            ' is taken from column 1 of the result.
            cmd_id.CommandText = DecodeText(141588) & Replace(row(6).ToString, "'", "''") & DecodeText(141652)
            Try
                con_id.Open()

                row_id = cmd_id.ExecuteReader

                row_id.Read()

                txtNameUserID.Text = row_id(1).ToString

            Catch ex As Exception
                con_id.Close()
                con2.Close()
            End Try

            lblScore_user.Text = row(8).ToString

            ' row_id is still Nothing when the name query threw before returning a reader.
            If row_id IsNot Nothing Then row_id.Close()
            con_id.Close()
            con2.Close()

            row.Close()
            con.Close()
            con1.Close()
        Catch ex As Exception
            con.Close()
            con1.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Blanks every field that getDataID fills, so a failed lookup does not leave the previous
    ''' member's data on screen; lblid_status is left unchanged.
    ''' </summary>
    Public Function clearall()
        lblNameCredit.Text = ""
        SHOW_Credit.Text = ""
        NewCashCredit.Text = ""
        txtNameUserID.Text = ""
        lblScore_user.Text = ""
        txt_cash.Text = ""
    End Function


End Class
