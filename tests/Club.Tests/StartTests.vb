Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports Club

' The club's windows share one database file and the module's permission flags, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives Club's windows as a user would: boxes, buttons, menus and message boxes.</summary>
Public Module ClubDriver

    ''' <summary>
    ''' CLUBDB.db is looked for in the test's base directory; FreshDatabase and Execute both build
    ''' its path from here.
    ''' </summary>
    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>Starts from a new CLUBDB (made again from CLUBDB.sql) with nobody logged in.</summary>
    Public Sub FreshDatabase()
        ' File.Delete does not throw when the file is absent, so this also works before any
        ' database exists.
        File.Delete(Path.Combine(Folder, "CLUBDB.db"))
        For Each name In {"M1", "M2", "BUTTON1", "BUTTON2", "BUTTON3"}
            ' These are shared module fields, hence the Nothing target; a login left over from an
            ' earlier test would otherwise leave them True.
            ModuleField(name).SetValue(Nothing, False)
        Next
    End Sub

    ''' <summary>A field of the module that the club's forms share (M1, M2, BUTTON1-3, constring4, mykey).</summary>
    Public Function ModuleField(ByVal name As String) As FieldInfo
        ' The module is found by its full name in the assembly that holds frmClubLogin; a name
        ' that is not a public field there gives Nothing, and the caller's SetValue or GetValue
        ' then fails.
        Return GetType(frmClubLogin).Assembly.GetType("Club.ClubModule").GetField(name)
    End Function

    Public Function Box(ByVal frm As Control, ByVal name As String) As Control
        ' Find searches nested containers as well; index 0 takes the first match and throws when
        ' no control has that name.
        Return frm.Controls.Find(name, True)(0)
    End Function

    ''' <summary>An item of a menu or of its drop-downs, by name.</summary>
    Public Function MenuItem(ByVal frm As Form, ByVal name As String) As ToolStripItem
        Return FindItem(frm.MainMenuStrip.Items, name)
    End Function

    ''' <summary>
    ''' Searches depth first, testing each item before its own drop-down, and returns the first
    ''' match or Nothing.
    ''' </summary>
    Public Function FindItem(ByVal items As ToolStripItemCollection, ByVal name As String) As ToolStripItem
        For Each item As ToolStripItem In items
            If item.Name = name Then Return item
            If TypeOf item Is ToolStripDropDownItem Then
                Dim found = FindItem(CType(item, ToolStripDropDownItem).DropDownItems, name)
                If found IsNot Nothing Then Return found
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>Runs act, answering each message box it shows with answer; returns the texts of those boxes.</summary>
    Public Function Answering(ByVal answer As DialogResult, ByVal act As Action) As List(Of String)
        Dim shown As New List(Of String)
        ' The timer ticks on the UI message loop, which keeps running while a modal message box
        ' waits, so the handler can read and close each box as it appears.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   ' The message box's form type and its private text field are
                                   ' looked up by name through reflection.
                                   If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                       shown.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                       ' Setting DialogResult on the modal box closes it and
                                       ' returns answer to the code that showed it; Exit For
                                       ' handles one box per tick.
                                       f.DialogResult = answer
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            ' Disposing stops the timer, so boxes shown after act returns are left alone.
            t.Dispose()
        End Try
        ' Texts are in the order the boxes appeared; an empty list means act showed none.
        Return shown
    End Function

    ''' <summary>Opens the login, types the name and password and presses OK; returns the messages shown.</summary>
    Public Function SignIn(ByVal user As String, ByVal password As String, Optional ByRef frm As frmClubLogin = Nothing) As List(Of String)
        frm = New frmClubLogin
        frm.Show()
        Box(frm, "TEXT1").Text = user
        Box(frm, "TEXT2").Text = password
        ' A ByRef parameter cannot be used inside a lambda, so the form is copied to a local
        ' first.
        Dim login As frmClubLogin = frm
        ' A successful login shows no box, so its result is an empty list.
        Return Answering(DialogResult.OK, Sub() CType(Box(login, "OKBUTTON"), Button).PerformClick())
    End Function

    ''' <summary>The main window that a login opened, or Nothing.</summary>
    Public Function MainWindow() As frmClubMain
        Return Application.OpenForms.OfType(Of frmClubMain)().FirstOrDefault()
    End Function

    ''' <summary>Closes every window without running their closing handlers (frmClubMain's ends the process).</summary>
    Public Sub DisposeWindows()
        ' The list is copied first because disposing a form removes it from OpenForms during the
        ' loop.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Opens a new connection for each call; COUNT(*) comes back as a Long, which is why the tests
    ''' compare with 1L.
    ''' </summary>
    Public Function Scalar(ByVal file As String, ByVal sql As String) As Object
        Using cn As New SqliteConnection("Data Source=" & file), cmd As New SqliteCommand(sql, cn)
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Sub Execute(ByVal sql As String)
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(Folder, "CLUBDB.db")), cmd As New SqliteCommand(sql, cn)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Module

''' <summary>A1: the login, and A3: the users screen whose users the login reads.</summary>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' Captured when the test starts and put back in Dispose, so a culture change made during one
    ''' test does not reach the next.
    ''' </summary>
    Private ReadOnly culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New()
        ' xUnit builds a new instance for every test, so each test starts from its own database.
        FreshDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeWindows()
        Threading.Thread.CurrentThread.CurrentCulture = culture
    End Sub

    <Fact>
    Public Sub KnownUserOpensMainWithPermissions()
        Dim loginForm As frmClubLogin = Nothing
        Assert.Empty(SignIn("admin", "admin", loginForm))
        Assert.NotNull(MainWindow())
        ' With the correct password the login raises no box, hides itself, and hands the user name
        ' to the main window; the admin account sets all five flags.
        Assert.Equal("admin", MainWindow().sName1)
        Assert.False(loginForm.Visible)
        For Each name In {"M1", "M2", "BUTTON1", "BUTTON2", "BUTTON3"}
            Assert.True(CBool(ModuleField(name).GetValue(Nothing)), name)
        Next
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Dim loginForm As frmClubLogin = Nothing
        ' The wrong password brings exactly one box, and the login stays open with no flags set.
        Assert.Equal({"اسم المستخدم او كلمة المرور غير صحيحة"}, SignIn("admin", "wrong", loginForm))
        Assert.Null(MainWindow())
        Assert.True(loginForm.Visible)
        Assert.False(CBool(ModuleField("M1").GetValue(Nothing)))
    End Sub

    <Fact>
    Public Sub UsersAddedChangedAndDeletedAreWhatTheLoginReads()
        Dim users As New frmClubUsers
        users.Show()
        CType(Box(users, "NEWBUTTON"), Button).PerformClick()
        Box(users, "TEXT1").Text = "sami"
        Box(users, "TEXT2").Text = "123"
        CType(Box(users, "CHECK2"), CheckBox).Checked = True
        CType(Box(users, "SAVEBUTTON"), Button).PerformClick()
        SignIn("sami", "123")
        Assert.NotNull(MainWindow())
        ' Only CHECK2 was ticked, so the expected flags are M2 alone.
        Assert.False(CBool(ModuleField("M1").GetValue(Nothing)))
        Assert.True(CBool(ModuleField("M2").GetValue(Nothing)))
        Assert.False(CBool(ModuleField("BUTTON1").GetValue(Nothing)))
        ' Disposed without its closing handler, so the next MainWindow() call finds the window
        ' opened by the next login.
        MainWindow().Dispose()

        Box(users, "TEXT2").Text = "456"
        CType(Box(users, "CHECK3"), CheckBox).Checked = True
        CType(Box(users, "EDITBUTTON"), Button).PerformClick()
        ' After the edit, the old password no longer logs in.
        Assert.NotEmpty(SignIn("sami", "123"))
        SignIn("sami", "456")
        Assert.True(CBool(ModuleField("BUTTON1").GetValue(Nothing)))
        MainWindow().Dispose()

        ' Deleting asks for confirmation, and that box is answered Yes.
        Answering(DialogResult.Yes, Sub() CType(Box(users, "DELETEBUTTON"), Button).PerformClick())
        Assert.NotEmpty(SignIn("sami", "456"))
        Assert.Null(MainWindow())
        ' Removing sami leaves admin able to log in.
        Assert.Empty(SignIn("admin", "admin"))
    End Sub

    <Fact>
    Public Sub UserNameTakenIsNotSavedTwice()
        Dim users As New frmClubUsers
        users.Show()
        CType(Box(users, "NEWBUTTON"), Button).PerformClick()
        Box(users, "TEXT1").Text = "admin"
        Box(users, "TEXT2").Text = "other"
        Assert.Equal({"تم تسجيل بيانات المستخدم سابقاً"}, Answering(DialogResult.OK, Sub() CType(Box(users, "SAVEBUTTON"), Button).PerformClick()))
        ' The fresh database holds only admin, so a count of one shows the second admin was not
        ' stored.
        Assert.Equal(1L, Scalar(Path.Combine(Folder, "CLUBDB.db"), "SELECT COUNT(*) FROM TUSERS"))
    End Sub

    <Fact>
    Public Sub UserNameTakenIsNotTakenByEdit()
        Dim users As New frmClubUsers
        users.Show()
        CType(Box(users, "NEWBUTTON"), Button).PerformClick()
        Box(users, "TEXT1").Text = "clerk"
        Box(users, "TEXT2").Text = "123"
        CType(Box(users, "SAVEBUTTON"), Button).PerformClick()
        Box(users, "TEXT1").Text = "admin"
        Assert.Equal({"تم تسجيل بيانات المستخدم سابقاً"}, Answering(DialogResult.OK, Sub() CType(Box(users, "EDITBUTTON"), Button).PerformClick()))
        ' The refused edit leaves clerk stored exactly once, under its own name.
        Assert.Equal(1L, Scalar(Path.Combine(Folder, "CLUBDB.db"), "SELECT COUNT(*) FROM TUSERS WHERE USERNAME = 'clerk'"))
    End Sub

End Class
