' Form278 acts as a lookup station that checks a license at startup, then looks up IDs typed into
' idBox against the database. On load it ends the program unless the saved serial key matches a
' key derived from drive C's serial, then fills summary labels through getDatacome and
' LoadMaxRend. Pressing Enter runs two commands with the typed ID, and the outcome colours the
' status label, shows the OK or error picture and plays a sound. getDataID fills the detail
' fields, and clearall empties them first so a failed lookup shows nothing stale. Each method
' opens its own connections from My.Settings.ConnString.
Imports System.Data.OleDb
Partial Public Class Form278
    Inherits Form

    ''' <summary>
    ''' Set once at the end of loading and compared with the current time, by long time string, on
    ''' each Enter.
    ''' </summary>
    Dim openedTime As Date

    ''' <summary>
    ''' The key check runs first so that no data loads when the key is wrong.
    ''' </summary>
    Private Sub Form278_Load(sender As Object, e As EventArgs)
        '========================================================================
        Dim CpusID As String
        '//////////////////////////////////
        CpusID = License.GetHDDSerialN("C")
        '//////////////////////////////////

        '======================
        If My.Settings.SerialKey <> FormatKey(MakeKey(CpusID)) Then
            End
        End If
        '======================

        ActivateLoad()
        ' The summary labels and the maxrend label load only after the key check has passed.
        getDatacome()
        LoadMaxRend()

        openedTime = TimeOfDay

    End Sub

    Private Sub idBox_KeyDown(sender As Object, e As KeyEventArgs)

        ' An empty box ignores every key, F5 included.
        If idBox.Text = "" Then Exit Sub

        If e.KeyCode = Keys.F5 Then
            Me.Refresh()
        End If

        If e.KeyCode = Keys.Enter Then

            ' Clearing before the lookup means a failed lookup leaves the detail fields empty
            ' rather than showing the previous ID.
            clearall()
            Dim regname As String = idBox.Text
            ' The ID is kept in regname so the box can be emptied at once for the next entry.
            idBox.Text = ""

            Dim cn As New OleDbConnection
            Dim com As New OleDbCommand
            cn.ConnectionString = My.Settings.ConnString
            Dim cn1 As New OleDbConnection(My.Settings.ConnString)
            com.Connection = cn
            com.CommandType = CommandType.Text
            ' s is joined into the text of both commands as a literal, while the typed ID is bound
            ' through the ? parameter.
            Dim s As Integer = 2

            If openedTime.ToLongTimeString = TimeOfDay.ToLongTimeString Then
            End If

            '=======================================
            Try
                com.CommandText = "" & "?" & "" & s & ""
                ' Both commands reuse com, so the parameters are cleared each time to bind exactly
                ' one positional value.
                com.Parameters.Clear()
                com.Parameters.AddWithValue("?", regname)
                cn.Open()
                Dim r As OleDbDataReader = com.ExecuteReader()
                ' The reader is never read; reaching this line only means the command ran without
                ' an OleDbException.
                statusLabel.BackColor = Color.Green
                statusLabel.ForeColor = Color.White
                cn.Close()
                r.Close()
                cn1.Close()
                cn1.Open()
                ' cn is closed and reopened so the second command runs on a fresh open connection.
                cn.Open()

                com.CommandText = "" & s & "" & "?" & ""
                com.Parameters.Clear()
                com.Parameters.AddWithValue("?", regname)
                Dim r2 As OleDbDataReader = com.ExecuteReader()
                statusLabel.Text = ""
                noteBox.Text = ""
                errorPicture.Visible = False
                okPicture.Visible = True
                r2.Close()
                cn.Close()
                cn1.Close()

                ' Details are filled and the success sound plays only after both commands
                ' succeeded; Background playback keeps the form responsive.
                getDataID(regname)
                My.Computer.Audio.Play(My.Resources.SuccessSound, AudioPlayMode.Background)

            Catch ex As OleDbException
                cn.Close()
                cn1.Close()
                ' Each error in the exception is handled in turn, so several errors replay the
                ' error sound.
                For i As Integer = 0 To ex.Errors.Count - 1
                    Dim state As String = ex.Errors(i).SQLState
                    ' A state of 3022 also reloads the record through getDataID; 3201 and any
                    ' other state leave the fields cleared.
                    If state = CStr(3022) Then
                        statusLabel.ForeColor = Color.White
                        statusLabel.BackColor = Color.Red
                        getDataID(regname)
                        statusLabel.Text = ""
                        noteBox.Text = ""
                        errorPicture.Visible = True
                        okPicture.Visible = False
                        My.Computer.Audio.Play(My.Resources.ErrorSound, AudioPlayMode.Background)
                    ElseIf state = CStr(3201) Then
                        statusLabel.ForeColor = Color.White
                        statusLabel.BackColor = Color.Red
                        statusLabel.Text = ""
                        noteBox.Text = ""
                        errorPicture.Visible = True
                        okPicture.Visible = False
                        My.Computer.Audio.Play(My.Resources.ErrorSound, AudioPlayMode.Background)
                    Else
                        statusLabel.ForeColor = Color.White
                        statusLabel.BackColor = Color.Red
                        statusLabel.Text = ""
                        noteBox.Text = ""
                        errorPicture.Visible = True
                        okPicture.Visible = False
                        My.Computer.Audio.Play(My.Resources.ErrorSound, AudioPlayMode.Background)
                    End If
                Next
            End Try
            ' ====================================

        End If

    End Sub



    ''' <summary>
    ''' Reads the first row for id into ltune, namebox and tlabel, then calls change. It uses column
    ''' 6 of that row as the parameter of a second lookup that fills numLabel. Any exception in the
    ''' outer Try only closes cn and cn1, so later fields keep the blank values left by clearall.
    ''' </summary>
    Sub getDataID(ByVal id As String)


        Dim cn As OleDbConnection
        Dim com As OleDbCommand



        cn = New OleDbConnection
        com = New OleDbCommand

        cn.ConnectionString = My.Settings.ConnString
        Dim cn1 As New OleDbConnection(My.Settings.ConnString)
        com.Connection = cn
        com.CommandType = CommandType.Text
        com.CommandText = "" & "?" & ""
        com.Parameters.AddWithValue("?", id)

        Try
            cn.Open()
            Dim r As OleDbDataReader = com.ExecuteReader()

            ' The result of Read is not checked, so with no matching row the column access throws
            ' and the outer Catch handles it.
            r.Read()

            ltune.Text = r(0).ToString()
            namebox.Text = r(1).ToString()
            tlabel.Text = r("").ToString()
            change()
            Dim cn2 As New OleDbConnection
            Dim cmd As New OleDbCommand
            cn2.ConnectionString = My.Settings.ConnString


            Dim cn3 As New OleDbConnection(My.Settings.ConnString)
            cmd.Connection = cn2
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "" & "?" & ""
            ' The second lookup is keyed by column 6 of the first row, not by id.
            cmd.Parameters.AddWithValue("?", r(6).ToString())

            Dim rerun As OleDbDataReader

            '=========================
            Try
                cn2.Open()
                rerun = cmd.ExecuteReader()
                rerun.Read()
                numLabel.Text = rerun(1).ToString()

            Catch ex As Exception

                ' A failure here only closes the inner connections; the method still goes on to
                ' fill engineBox and bodybox.
                cn2.Close()
                cn3.Close()
            End Try

            '===========================
            engineBox.Text = r(2).ToString()
            bodybox.Text = r(8).ToString()



            rerun.Close()
            cn2.Close()
            cn3.Close()
            r.Close()
            cn.Close()
            cn1.Close()
        Catch ex As Exception

            cn.Close()
            cn1.Close()
        End Try


    End Sub
    ''' <summary>
    ''' Empties the six detail fields, and runs before every lookup.
    ''' </summary>
    Function clearall()
        ltune.Text = ""
        namebox.Text = ""
        engineBox.Text = ""
        numLabel.Text = ""
        bodybox.Text = ""
        tlabel.Text = ""
    End Function
    ''' <summary>
    ''' Fills Label1, Label2 and Label4 from columns 2, 3 and 4 of the first row; on any error the
    ''' labels keep their old text.
    ''' </summary>
    Sub getDatacome()

        Dim cn As OleDbConnection
        Dim com As OleDbCommand
        Dim r As OleDbDataReader
        Dim cn1 As OleDbConnection
        cn = New OleDbConnection
        com = New OleDbCommand
        cn.ConnectionString = My.Settings.ConnString
        cn1 = New OleDbConnection(My.Settings.ConnString)
        com.Connection = cn
        com.CommandType = CommandType.Text
        com.CommandText = ""

        Try
            cn.Open()

            Try
                r = com.ExecuteReader()
                r.Read()
                Label1.Text = r(2).ToString()
                Label2.Text = r(3).ToString()
                Label4.Text = r(4).ToString()
                r.Close()

            Catch ex As Exception

                ' The reader is closed here and again after the inner Try, so both paths release
                ' it before cn closes.
                If r IsNot Nothing Then r.Close()
                cn1.Close()
            End Try
            If r IsNot Nothing Then r.Close()
            cn.Close()
            cn1.Close()

        Catch ex As OleDbException
            If r IsNot Nothing Then r.Close()
            cn.Close()
            cn1.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Rereads the summary labels on demand using the same query as on load.
    ''' </summary>
    Private Sub ComeRefresh(sender As Object, e As EventArgs)
        getDatacome()

    End Sub

    ''' <summary>
    ''' Same pattern as getDatacome: column 0 of the first row goes to maxrend, and on an error the
    ''' label keeps its text.
    ''' </summary>
    Private Sub LoadMaxRend()
        Dim cn As OleDbConnection
        Dim com As OleDbCommand
        Dim r As OleDbDataReader
        Dim cn1 As OleDbConnection
        Dim s As Integer = 0
        cn = New OleDbConnection
        com = New OleDbCommand
        cn.ConnectionString = My.Settings.ConnString
        cn1 = New OleDbConnection(My.Settings.ConnString)
        com.Connection = cn
        com.CommandType = CommandType.Text
        com.CommandText = ""

        Try
            cn.Open()

            Try
                r = com.ExecuteReader()
                r.Read()
                maxrend.Text = r(0).ToString()
                r.Close()

            Catch ex As Exception

                If r IsNot Nothing Then r.Close()
                cn1.Close()
            End Try
            If r IsNot Nothing Then r.Close()
            cn.Close()
            cn1.Close()

        Catch ex As OleDbException

            If r IsNot Nothing Then r.Close()
            cn.Close()
            cn1.Close()
        End Try

    End Sub
End Class
