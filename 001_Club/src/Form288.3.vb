' Records club attendance for a member number typed or scanned into txtid. On Enter it adds an
' attendance row with kind 3, sets that member's club row to kind 3, and then loads the member's
' details and photo. Database errors are matched by SQLState to a red status message and a warning
' sound. On load, the form enables the number box when the stored licence matches a key built from
' the disk serial, puts the focus in the box, fills the header labels from the first club row and
' clears the status display. Each method opens and closes its own connections on the Getdata
' connection string.
Imports System.Data.OleDb
Imports System.Math
Imports Microsoft.Reporting
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.Threading
Partial Public Class Form288
    Inherits Form

    ''' <summary>
    ''' Holds the moment the form finished loading, because it is set as the last step of Load.
    ''' </summary>
    Dim timer As Date
    Private Sub Form288_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The disk serial is reversed before it is turned into a key. Only the licence match
        ' decides whether activatelicense runs, and the remaining load steps run either way.
        Dim hddsn As String = StrReverse(License.GetHDDSerialN(""))
        If Getlicense = License.GetFinalKey(License.PrimaryKey(hddsn)) Then
            activatelicense()
        End If
        gotoend()
        getDatacome()
        loadsettings()
        timer = Date.Now()
    End Sub

    ''' <summary>
    ''' Handles one scan. Return records attendance and F5 repaints the form; other keys do nothing.
    ''' </summary>
    Private Sub txtid_KeyDown(sender As Object, e As KeyEventArgs) Handles txtid.KeyDown
        Dim id As String
        Dim connect As OleDbConnection
        Dim sqlr As OleDbCommand
        Dim conwork As OleDbConnection
        Dim kind As Integer
        ' An empty box ends the handler before any key is checked, so F5 is ignored too when
        ' nothing has been typed.
        If txtid.Text = "" Then
            Exit Sub
        End If
        If e.KeyCode = Keys.F5 Then
            Me.Refresh()
        ElseIf e.KeyCode = Keys.Return Then
            ' The previous member's fields are blanked first, so a failed lookup cannot leave
            ' another member's details on screen.
            clearall()
            ' The number is copied before the box is emptied, which leaves the box ready for the
            ' next scan.
            id = txtid.Text
            txtid.Text = ""
            connect = New OleDbConnection
            sqlr = New OleDbCommand
            connect.ConnectionString = Getdata
            conwork = New OleDbConnection(Getdata)
            sqlr.Connection = connect
            sqlr.CommandType = CommandType.Text
            ' The same kind value, 3, goes into both the attendance row and the member's club row.
            kind = 3
            sqlr.CommandText = "insert into attendance (id, kind) values (?, ?)"
            sqlr.Parameters.AddWithValue("@id", id)
            sqlr.Parameters.AddWithValue("@kind", kind)
            Try
                connect.Open()
                Dim reader As OleDbDataReader
                ' The insert runs when the command executes. If it fails, control jumps to the
                ' Catch block and the green status is never shown.
                reader = sqlr.ExecuteReader
                lblmsg.BackColor = Color.Green
                lblmsg.ForeColor = Color.White
                connect.Close()
                reader.Close()
                conwork.Close()
                conwork.Open()
                connect.Open()
                ' The command is reused for the update. Its parameters are cleared and added again
                ' in the order of the placeholders, kind then id, because OleDb binds "?" by
                ' position and not by name.
                sqlr.CommandText = "update club set kind = ? where id = ?"
                sqlr.Parameters.Clear()
                sqlr.Parameters.AddWithValue("@kind", kind)
                sqlr.Parameters.AddWithValue("@id", id)
                Dim reader2 As OleDbDataReader
                reader2 = sqlr.ExecuteReader
                lblmsg.Text = "Welcome"
                txtnote.Text = ""
                picwrong.Visible = False
                picright.Visible = True
                reader2.Close()
                connect.Close()
                conwork.Close()
                ' Member details are loaded only after both statements have succeeded.
                getDataID(id)
                My.Computer.Audio.Play(My.Resources.ok, AudioPlayMode.Background)
            Catch ex As OleDbException
                connect.Close()
                conwork.Close()
                Dim i As Integer
                ' Each error in the collection repaints the status. When several errors are
                ' reported, the last one's message is what stays on screen.
                For i = 0 To ex.Errors.Count - 1
                    Dim m As String = ex.Errors(i).SQLState
                    ' State 3022 shows "Already registered" and still loads the member's details.
                    ' State 3201 shows "Member not registered" without loading them. Any other
                    ' state shows "Error".
                    If m = "3022" Then
                        lblmsg.ForeColor = Color.White
                        lblmsg.BackColor = Color.Red
                        getDataID(id)
                        lblmsg.Text = "Already registered"
                        txtnote.Text = ""
                        picwrong.Visible = True
                        picright.Visible = False
                        My.Computer.Audio.Play(My.Resources.wrong, AudioPlayMode.Background)
                    ElseIf m = "3201" Then
                        lblmsg.ForeColor = Color.White
                        lblmsg.BackColor = Color.Red
                        lblmsg.Text = "Member not registered"
                        txtnote.Text = ""
                        picwrong.Visible = True
                        picright.Visible = False
                        My.Computer.Audio.Play(My.Resources.wrong, AudioPlayMode.Background)
                    Else
                        lblmsg.ForeColor = Color.White
                        lblmsg.BackColor = Color.Red
                        lblmsg.Text = "Error"
                        txtnote.Text = ""
                        picwrong.Visible = True
                        picright.Visible = False
                        My.Computer.Audio.Play(My.Resources.wrong, AudioPlayMode.Background)
                    End If
                Next i
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reads the first club row for the id and fills the detail fields from columns read by
    ''' position (0, 1, 2, 8) and from the "clubs" column by name. Column 6 is then looked up in the
    ''' col table by namecol, and that row's column 1 is shown. If an exception occurs, the fields
    ''' filled up to that point are kept.
    ''' </summary>
    Public Sub getDataID(ByVal id As String)
        Dim connect As OleDbConnection
        Dim sqlr As OleDbCommand
        Dim workread As OleDbDataReader
        connect = New OleDbConnection
        sqlr = New OleDbCommand
        connect.ConnectionString = Getdata
        Dim conwork As OleDbConnection = New OleDbConnection(Getdata)
        sqlr.Connection = connect
        sqlr.CommandType = CommandType.Text
        sqlr.CommandText = "select * from club where id = ?"
        sqlr.Parameters.AddWithValue("@id", id)
        Try
            connect.Open()
            Dim reader As OleDbDataReader
            reader = sqlr.ExecuteReader
            reader.Read()
            txtname.Text = reader(0).ToString
            txtcode.Text = reader(1).ToString
            txtclub.Text = reader("clubs").ToString
            ' The photo lookup must run after txtcode is filled, because the photo's file name is
            ' the code.
            change()
            Dim connect1 As OleDbConnection = New OleDbConnection
            Dim sqlr1 As OleDbCommand = New OleDbCommand
            connect1.ConnectionString = Getdata
            Dim conwork1 As OleDbConnection = New OleDbConnection(Getdata)
            sqlr1.Connection = connect1
            sqlr1.CommandType = CommandType.Text
            sqlr1.CommandText = "select * from col where namecol = ?"
            sqlr1.Parameters.AddWithValue("@namecol", reader(6).ToString)
            ' If the col lookup fails, txtcol keeps its previous text while the other fields still
            ' fill.
            Try
                connect1.Open()
                workread = sqlr1.ExecuteReader
                workread.Read()
                txtcol.Text = workread(1).ToString
            Catch ex As Exception
                connect1.Close()
                conwork1.Close()
            End Try
            txtnameen.Text = reader(2).ToString
            txtcoden.Text = reader(8).ToString
            workread.Close()
            connect1.Close()
            conwork1.Close()
            reader.Close()
            connect.Close()
            conwork.Close()
        Catch ex As Exception
            connect.Close()
            conwork.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Blanks the six member detail fields.
    ''' </summary>
    Function clearall()
        txtname.Text = ""
        txtcode.Text = ""
        txtnameen.Text = ""
        txtcol.Text = ""
        txtcoden.Text = ""
        txtclub.Text = ""
    End Function

    ''' <summary>
    ''' Fills the header labels from columns 2, 3 and 4 of the first club row in id order.
    ''' </summary>
    Public Sub getDatacome()
        Dim connect As OleDbConnection
        Dim sqlr As OleDbCommand
        Dim reader As OleDbDataReader
        Dim conwork As OleDbConnection
        connect = New OleDbConnection
        sqlr = New OleDbCommand
        connect.ConnectionString = Getdata
        conwork = New OleDbConnection(Getdata)
        sqlr.Connection = connect
        sqlr.CommandType = CommandType.Text
        sqlr.CommandText = "select * from club order by id"
        Try
            connect.Open()
            Try
                reader = sqlr.ExecuteReader
                reader.Read()
                lblnameen.Text = reader(2).ToString
                lblsl.Text = reader(3).ToString
                lblinfo.Text = reader(4).ToString
                reader.Close()
            Catch ex As Exception
                ' After a read error only the reader is closed here, and the connection is closed
                ' after the inner Try in both cases.
                If reader IsNot Nothing Then reader.Close()
                conwork.Close()
            End Try
            If reader IsNot Nothing Then reader.Close()
            connect.Close()
            conwork.Close()
        Catch ex As OleDbException
            If reader IsNot Nothing Then reader.Close()
            connect.Close()
            conwork.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the header labels by calling getDatacome again.
    ''' </summary>
    Private Sub RefreshData(sender As Object, e As EventArgs)
        getDatacome()
    End Sub
    ' The club database, as everywhere else in the program.
    Private ReadOnly Property Getdata() As String
        Get
            Return My.Settings.clubConnectionString
        End Get
    End Property

    ' The stored licence key.
    Private ReadOnly Property Getlicense() As String
        Get
            Return My.Settings.Licesin
        End Get
    End Property

    ' Only a licensed copy can record a scan: the number box is enabled here.
    Private Sub activatelicense()
        txtid.Enabled = True
    End Sub

    ' Ready for the next scan.
    Private Sub gotoend()
        Me.ActiveControl = txtid
    End Sub

    ' The status display starts empty.
    Private Sub loadsettings()
        lblmsg.Text = ""
        picright.Visible = False
        picwrong.Visible = False
    End Sub

    ' The member's photo, Images\<number>.jpg in the program's folder.
    Public Sub change()
        ' For example, code 1045 gives StartupPath\Images\1045.jpg. When that file does not exist,
        ' the picture is cleared so the previous member's photo does not stay on screen.
        Dim photo As String = IO.Path.Combine(Application.StartupPath, "Images", txtcode.Text & ".jpg")
        If IO.File.Exists(photo) Then
            PictureBox3.ImageLocation = photo
        Else
            PictureBox3.Image = Nothing
        End If
    End Sub
End Class
