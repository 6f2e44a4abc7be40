Imports System.Data.OleDb
Partial Public Class Form2


    Inherits System.Windows.Forms.Form

    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    ''' <summary>
    ''' Holds the moment the form was first shown; the Enter handler compares only its hour and
    ''' minute with the current clock to choose the mode value sent with each scan.
    ''' </summary>
    Dim ate As Date
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    Private Sub Form2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        Me.Close()
    End Sub
    Private Sub Form2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub
    ''' <summary>
    ''' The stored serial must equal the encrypted drive serial before License.Unlock runs; the
    ''' list, data and report are loaded before ate is captured, so ate records the time after
    ''' loading finishes.
    ''' </summary>
    Private Sub Form2_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim hdd As String = CStr(License.GetHDDSerialN(""))
        If My.Settings.serial = License.Encrypt(hdd) Then
            License.Unlock()
        End If
        loadlist()
        getDatacome()
        loadreport()
        ate = date_now()
    End Sub
    ''' <summary>
    ''' The empty-text check comes first, so neither F5 nor Enter does anything while TextBox1 is
    ''' empty.
    ''' </summary>
    Private Sub Form2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim id As String
        Dim cn As OleDbConnection
        Dim cmd As OleDbCommand
        Dim con As OleDbConnection
        Dim i As Integer
        If TextBox1.Text = "" Then
            Return
        End If
        If e.KeyCode = Keys.F5 Then
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            ' Old detail labels are blanked before the lookup, so a failed lookup leaves them
            ' empty rather than showing the previous scan.
            clearall()
            id = TextBox1.Text
            ' The box is emptied right away, so the next scan starts clean whether or not the
            ' queries succeed.
            TextBox1.Text = ""
            cn = New OleDbConnection()
            cmd = New OleDbCommand()
            cn.ConnectionString = My.Settings.strcon
            con = New OleDbConnection(My.Settings.strcon)
            cmd.Connection = cn
            cmd.CommandType = CommandType.Text
            i = 1
            ' Both message boxes block until dismissed, so the queries run only after the user
            ' closes them.
            MsgBox(ate.ToShortTimeString)
            MsgBox(Now.ToShortTimeString)
            ' Seconds are dropped and the day is ignored: with ate 08:30, a scan at 08:31 gives i
            ' = 3, one at 08:30 keeps i = 1, and one at 00:10 after a start at 23:50 also keeps 1.
            If New TimeSpan(ate.Hour, ate.Minute, 0) < New TimeSpan(Now.Hour, Now.Minute, 0) Then
                i = 3
            End If
            ' The first command's text is built from the scanned id and i.
            cmd.CommandText = "" & id & "" & i & ""
            Try
                cn.Open()
                Dim dr As OleDbDataReader = cmd.ExecuteReader()
                ' Reaching this line means the first command ran without an OleDbException, so the
                ' green label marks an accepted scan.
                Label1.ForeColor = Color.Green
                Label1.BackColor = Color.White
                cn.Close()
                dr.Close()
                con.Close()
                con.Open()
                ' cmd is bound to cn, so cn must be open again before the second command runs with
                ' i and id in the reverse order.
                cn.Open()
                cmd.CommandText = "" & i & "" & id & ""
                Dim dr2 As OleDbDataReader = cmd.ExecuteReader()
                Label1.Text = ""
                TextBox3.Text = ""
                PictureBox1.Visible = False
                PictureBox2.Visible = True
                dr2.Close()
                cn.Close()
                con.Close()
                ' The details are reloaded only after both commands succeed.
                getDataID(id)
                My.Computer.Audio.Play(My.Resources.sound_ok, AudioPlayMode.Background)
            Catch ex As OleDbException
                ' Each error in the collection repeats the red feedback and sound, so one failure
                ' can play the error sound several times.
                For t As Integer = 0 To ex.Errors.Count - 1
                    Select Case ex.Errors(t).SQLState
                        Case 3022
                            Label1.BackColor = Color.White
                            Label1.ForeColor = Color.Red
                            ' Of the three cases, only this one reloads the record details, so the
                            ' operator still sees who was scanned.
                            getDataID(id)
                            Label1.Text = ""
                            TextBox3.Text = ""
                            PictureBox1.Visible = True
                            PictureBox2.Visible = False
                            My.Computer.Audio.Play(My.Resources.sound_error, AudioPlayMode.Background)
                        Case 3201
                            Label1.BackColor = Color.White
                            Label1.ForeColor = Color.Red
                            Label1.Text = ""
                            TextBox3.Text = ""
                            PictureBox1.Visible = True
                            PictureBox2.Visible = False
                            My.Computer.Audio.Play(My.Resources.sound_error, AudioPlayMode.Background)
                        Case Else
                            Label1.BackColor = Color.White
                            Label1.ForeColor = Color.Red
                            Label1.Text = ""
                            TextBox3.Text = ""
                            PictureBox1.Visible = True
                            PictureBox2.Visible = False
                            My.Computer.Audio.Play(My.Resources.sound_error, AudioPlayMode.Background)
                    End Select
                Next
            Finally
                ' Runs on success and failure alike, closing both connections even after an
                ' exception.
                cn.Close()
                con.Close()
            End Try
        End If
    End Sub



    ''' <summary>
    ''' Fills the detail labels from the first parkingman row whose id_tran matches, then uses
    ''' column 6 of that row to find a pro_img row for Label19.
    ''' </summary>
    Public Sub getDataID(ByVal id As String)
        Dim cn As OleDbConnection
        Dim cmd As OleDbCommand
        Dim con As OleDbConnection
        Dim dr1 As OleDbDataReader
        cn = New OleDbConnection()
        cmd = New OleDbCommand()
        cn.ConnectionString = My.Settings.strcon
        con = New OleDbConnection(My.Settings.strcon)
        cmd.Connection = cn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT * from parkingman  WHERE (id_tran = ?) ORDER BY id_tran DESC"
        cmd.Parameters.AddWithValue("?", id)
        Try
            cn.Open()

            Dim dr As OleDbDataReader = cmd.ExecuteReader()

            ' The Read result is not checked; if no row matches, dr(0) throws and the outer Catch
            ' only closes the connections, leaving the labels as clearall left them.
            dr.Read()
            Me.Label30.Text = dr(0).ToString
            Me.Label4.Text = dr(1).ToString
            TextBox2.Text = (dr("countlogin").ToString)
            change()
            Dim cn1 As New OleDbConnection
            Dim cmd1 As New OleDbCommand
            cn1.ConnectionString = My.Settings.strcon
            Dim con1 As New OleDbConnection(My.Settings.strcon)
            cmd1.Connection = cn1
            cmd1.CommandType = CommandType.Text
            ' The p_code filter uses the column-6 value inline, so it is compared exactly as
            ' stored in the parkingman row.
            cmd1.CommandText = "SELECT * from pro_img WHERE (p_code = " & dr(6).ToString & ")  ORDER BY id DESC"
            Try
                cn1.Open()

                dr1 = cmd1.ExecuteReader()
                dr1.Read()
                Me.Label19.Text = dr1(1).ToString
            Catch ex As Exception
                cn1.Close()
                con1.Close()
            End Try
            Me.Label2.Text = dr(2).ToString
            Me.Label18.Text = dr(8).ToString

            dr1.Close()
            cn1.Close()
            con1.Close()
            dr.Close()
            cn.Close()
            con.Close()
        Catch ex As Exception
            cn.Close()
            con.Close()
        End Try



    End Sub
    ''' <summary>
    ''' Clears only the record-detail fields; Label1, TextBox3 and the two picture boxes are set
    ''' separately by the Enter handler.
    ''' </summary>
    Function clearall()
        Me.Label30.Text = ""
        Me.Label4.Text = ""
        Me.Label2.Text = ""
        Me.Label19.Text = ""
        Me.Label18.Text = ""
        TextBox2.Text = ""
    End Function
End Class
