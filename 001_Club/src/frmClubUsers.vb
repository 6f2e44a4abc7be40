Option Explicit On
Imports System.Data.SqlClient

''' <summary>
''' The users of the program (TUSERS): name, password and the five permissions that the login hands on
''' (M1 the system menu, M2 the data menu, BUTTON1 save, BUTTON2 edit, BUTTON3 delete).
''' </summary>
Public Class frmClubUsers
    ''' <summary>
    ''' Sits between the TUSERS table and USERSLIST. Because the view is neither sorted nor
    ''' filtered, its Position is also the selected user's index in the table's Rows, which
    ''' CURRENTROW relies on.
    ''' </summary>
    Private WithEvents BS As New BindingSource
    ''' <summary>
    ''' Replaced by a new DataSet on every LOADUSERS; no changes are written back through it, since
    ''' every save goes through SQL commands.
    ''' </summary>
    Private ds As DataSet

    Private Sub frmClubUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LOADUSERS("")
    End Sub

    ''' <summary>
    ''' Reloads all users from the database in name order and rebinds the list, so the list always
    ''' shows what the database holds after a change.
    ''' </summary>
    Private Sub LOADUSERS(ByVal SELECTNAME As String)
        Dim DA As New SqlDataAdapter("SELECT USERNAME, USERPASSWORD, M1, M2, BUTTON1, BUTTON2, BUTTON3 FROM TUSERS ORDER BY USERNAME", New SqlConnection(constring4))
        ds = New DataSet
        DA.Fill(ds, "TUSERS")
        BS.DataSource = ds.Tables("TUSERS")
        USERSLIST.DataSource = BS
        USERSLIST.DisplayMember = "USERNAME"
        ' An empty name skips the search and keeps the default position. DISPLAYRECORD is then
        ' called directly, so the boxes show the selected row even if PositionChanged did not
        ' fire.
        If SELECTNAME <> "" Then BS.Position = BS.Find("USERNAME", SELECTNAME)
        DISPLAYRECORD()
    End Sub

    ''' <summary>The row of the user chosen in the list, or Nothing.</summary>
    Private Function CURRENTROW() As DataRow
        ' Or evaluates both sides. ds must already exist, which holds once Load has run LOADUSERS.
        ' Example: with 3 users, positions 0 to 2 give a row, and -1 or 3 give Nothing.
        If BS.Position < 0 Or BS.Position >= ds.Tables("TUSERS").Rows.Count Then Return Nothing
        Return ds.Tables("TUSERS").Rows(BS.Position)
    End Function

    Private Sub DISPLAYRECORD()
        Dim ROW As DataRow = CURRENTROW()
        ' With no selection, the boxes keep whatever they already held.
        If ROW Is Nothing Then Exit Sub
        ' Each column must hold a value, because CStr and CBool on DBNull throw
        ' InvalidCastException.
        TEXT1.Text = CStr(ROW("USERNAME"))
        TEXT2.Text = CStr(ROW("USERPASSWORD"))
        CHECK1.Checked = CBool(ROW("M1"))
        CHECK2.Checked = CBool(ROW("M2"))
        CHECK3.Checked = CBool(ROW("BUTTON1"))
        CHECK4.Checked = CBool(ROW("BUTTON2"))
        CHECK5.Checked = CBool(ROW("BUTTON3"))
    End Sub

    ''' <summary>
    ''' Also runs on a click in the list, so clicking the user already selected writes its stored
    ''' values over any unsaved typing.
    ''' </summary>
    Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged, USERSLIST.Click
        DISPLAYRECORD()
    End Sub

    ''' <summary>
    ''' Clears the boxes but leaves the list selection where it was, so pressing Edit right after
    ''' New would change that selected user.
    ''' </summary>
    Private Sub NEWBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEWBUTTON.Click
        CLEARDATA1(Me)
        CHECK1.Checked = False
        CHECK2.Checked = False
        CHECK3.Checked = False
        CHECK4.Checked = False
        CHECK5.Checked = False
        TEXT1.Focus()
    End Sub

    ''' <summary>A user needs a name and a password.</summary>
    Private Function CHECKDATA() As Boolean
        ' The name is trimmed before the check but the password is not, so a password made only of
        ' spaces passes.
        If TEXT1.Text.Trim = "" Or TEXT2.Text = "" Then
            MessageBox.Show("ادخل اسم المستخدم و كلمة المرور", "المستخدمون", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RtlReading)
            Return False
        End If
        Return True
    End Function

    ''' <summary>Whether a user other than the one at position OWN holds the typed name; says so.</summary>
    Private Function NAMETAKEN(ByVal OWN As Integer) As Boolean
        ' Searches the loaded list, not the database. OWN is -1 for a new user, so any match
        ' counts. Example: users A at 0 and B at 1; editing B and typing A finds 0, which is not
        ' 1, so the edit is refused.
        Dim FOUND As Integer = BS.Find("USERNAME", TEXT1.Text.Trim)
        If FOUND < 0 Or FOUND = OWN Then Return False
        MessageBox.Show("تم تسجيل بيانات المستخدم سابقاً", "تكرار بيانات مستخدم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
        Return True
    End Function

    ''' <summary>The parameters of a user's row, from the boxes.</summary>
    Private Sub ADDPARAMETERS(ByVal CMD As SqlCommand)
        ' The name is trimmed here just as in CHECKDATA and NAMETAKEN, so the stored name is the
        ' one that was checked.
        CMD.Parameters.Add("@USERNAME", SqlDbType.NVarChar, 50).Value = TEXT1.Text.Trim
        CMD.Parameters.Add("@USERPASSWORD", SqlDbType.NVarChar, 50).Value = TEXT2.Text
        CMD.Parameters.Add("@M1", SqlDbType.Bit).Value = CHECK1.Checked
        CMD.Parameters.Add("@M2", SqlDbType.Bit).Value = CHECK2.Checked
        CMD.Parameters.Add("@BUTTON1", SqlDbType.Bit).Value = CHECK3.Checked
        CMD.Parameters.Add("@BUTTON2", SqlDbType.Bit).Value = CHECK4.Checked
        CMD.Parameters.Add("@BUTTON3", SqlDbType.Bit).Value = CHECK5.Checked
    End Sub

    ''' <summary>
    ''' Opens a connection for this one command only. It then reloads the list and selects the typed
    ''' name, which after an insert or a rename is the row just written.
    ''' </summary>
    Private Sub RUNCOMMAND(ByVal CMD As SqlCommand)
        Dim CN As New SqlConnection(constring4)
        CMD.Connection = CN
        CMD.CommandType = CommandType.Text
        CN.Open()
        CMD.ExecuteNonQuery()
        CN.Close()
        LOADUSERS(TEXT1.Text.Trim)
    End Sub

    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        If Not CHECKDATA() Then Exit Sub
        ' -1 matches no position, so any existing user with that name blocks the insert.
        If NAMETAKEN(-1) Then Exit Sub
        Dim CMD As New SqlCommand
        CMD.CommandText = "INSERT INTO TUSERS (USERNAME, USERPASSWORD, M1, M2, BUTTON1, BUTTON2, BUTTON3) VALUES (@USERNAME, @USERPASSWORD, @M1, @M2, @BUTTON1, @BUTTON2, @BUTTON3)"
        ADDPARAMETERS(CMD)
        RUNCOMMAND(CMD)
    End Sub

    ''' <summary>Changes the user chosen in the list: name, password and permissions.</summary>
    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        ' OrElse stops before CHECKDATA when nothing is selected, so no message is shown in that
        ' case.
        If CURRENTROW() Is Nothing OrElse Not CHECKDATA() Then Exit Sub
        If NAMETAKEN(BS.Position) Then Exit Sub
        Dim CMD As New SqlCommand
        CMD.CommandText = "UPDATE TUSERS SET USERNAME = @USERNAME, USERPASSWORD = @USERPASSWORD, M1 = @M1, M2 = @M2, BUTTON1 = @BUTTON1, BUTTON2 = @BUTTON2, BUTTON3 = @BUTTON3 WHERE USERNAME = @OLDNAME"
        ADDPARAMETERS(CMD)
        ' The old name is read from the loaded row before RUNCOMMAND reloads the list, so a rename
        ' still finds its original row.
        CMD.Parameters.Add("@OLDNAME", SqlDbType.NVarChar, 50).Value = CStr(CURRENTROW()("USERNAME"))
        RUNCOMMAND(CMD)
    End Sub

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("TUSERS", "USERNAME", TEXT1, BS, True)
        ' The list is reloaded with no name to select, since the deleted user can no longer be
        ' found.
        LOADUSERS("")
    End Sub

End Class
