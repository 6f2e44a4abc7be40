Imports System.IO
Imports System.Reflection
Imports Microsoft.Win32
Imports Club

''' <summary>A2, A4, A5 and A6: frmClubMain after the first user logged in.</summary>
Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' Captured when the test instance is built, before SignIn and the main window run, so Dispose
    ''' can put back the culture the test started under.
    ''' </summary>
    Private ReadOnly culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
    ' frmClubMain backs up into BACKUPFOLDER beside the program that runs (here the test runner); the tests remove it.
    Private ReadOnly backupFolder As String = Path.Combine(Application.StartupPath, "BACKUPFOLDER")
    ''' <summary>
    ''' The frmClubMain that MainWindow returns after the sign-in in the constructor; every test
    ''' drives its menus directly.
    ''' </summary>
    Private ReadOnly main As frmClubMain

    ''' <summary>
    ''' The order matters: the database is fresh and any leftover backup folder is gone before
    ''' signing in, so the Single and Empty checks on Backups see only the files this test makes.
    ''' </summary>
    Public Sub New()
        FreshDatabase()
        If Directory.Exists(backupFolder) Then Directory.Delete(backupFolder, True)
        SignIn("admin", "admin")
        main = MainWindow()
    End Sub

    ''' <summary>
    ''' Windows are closed first, then the backup folder is removed, so the next test again starts
    ''' with no backups.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeWindows()
        If Directory.Exists(backupFolder) Then Directory.Delete(backupFolder, True)
        Threading.Thread.CurrentThread.CurrentCulture = culture
    End Sub

    ''' <summary>
    ''' Gives an empty array when no backup has made the folder yet, so Assert.Empty holds before
    ''' the first backup; only files matching GALVETRA*.dmp count.
    ''' </summary>
    Private Function Backups() As String()
        Return If(Directory.Exists(backupFolder), Directory.GetFiles(backupFolder, "GALVETRA*.dmp"), New String() {})
    End Function

    ''' <summary>
    ''' Puts one row in each of TCLUB1 to TCLUB6, so the New File tests can see every count fall
    ''' from 1 to 0, or stay at 1 when the operation stops.
    ''' </summary>
    Private Sub FillTables()
        Execute("INSERT INTO TCLUB1 (A1, A2) VALUES (1, 'سامى'); INSERT INTO TCLUB2 (B1, B3) VALUES (1, 'الاولى');" &
                "INSERT INTO TCLUB3 VALUES (1, 'مدرس'); INSERT INTO TCLUB4 (D1, D3) VALUES (1, 'علي');" &
                "INSERT INTO TCLUB5 VALUES (1, 'الشمال'); INSERT INTO TCLUB6 (G1, G3) VALUES (1, 'علي')")
    End Sub

    ''' <summary>
    ''' Counts rows in the live CLUBDB.db under Folder, not in a backup; CLng turns the scalar into
    ''' the Long the asserts compare with.
    ''' </summary>
    Private Function Rows(ByVal table As String) As Long
        Return CLng(Scalar(Path.Combine(Folder, "CLUBDB.db"), "SELECT COUNT(*) FROM " & table))
    End Function

    <Fact>
    Public Sub MenusAndStatusBarAreReadable()
        Assert.Equal("النظام", MenuItem(main, "MAIN1").Text)
        ' Each pair is a main-menu item and the context-menu item that must show the same,
        ' non-empty text.
        For Each pair In {({"MENU1005", "CMENU5"}), ({"MENU1007", "CMENU7"}), ({"MENU1011", "CMENU11"}), ({"MENU1014", "CMENU14"})}
            Assert.NotEqual("", MenuItem(main, pair(0)).Text)
            Assert.Equal(MenuItem(main, pair(0)).Text, FindItem(main.ContextMenuStrip.Items, pair(1)).Text)
        Next
        ' Pumps messages for about 1.5 seconds so the window's timers can run before the status
        ' bar is read; the 20 ms sleep keeps the loop from spinning.
        Dim until As DateTime = Now.AddSeconds(1.5)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Dim status = CType(Box(main, "StatusStrip1"), StatusStrip).Items
        Assert.Equal("1", status("TSL1").Text)
        Assert.Contains(Now.Year.ToString(), status("TSL5").Text)
        Assert.Contains((New Globalization.HijriCalendar).GetYear(Now).ToString(), status("TSL6").Text)
    End Sub

    <Fact>
    Public Sub BackupWritesTheDatabaseToBackupFolder()
        ' One known row goes in first, so reading it back from the single backup file shows that
        ' the backup holds the data.
        Execute("INSERT INTO TCLUB3 VALUES (1, 'مدرس')")
        MenuItem(main, "MENU1006").PerformClick()
        Assert.Equal("مدرس", Scalar(Backups().Single(), "SELECT C2 FROM TCLUB3"))
    End Sub

    <Fact>
    Public Sub TimerBacksUpOnlyWhenBackupTimeIsYes()
        ' The registry key that the program keeps in its module field mykey; the test writes the
        ' backup settings there and removes them in Finally.
        Dim key = CType(ModuleField("mykey").GetValue(Nothing), RegistryKey)
        Dim tick = GetType(frmClubMain).GetMethod("Timer3_Tick", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim timer3 = CType(GetType(frmClubMain).GetProperty("Timer3", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(main), Timer)
        Try
            key.SetValue("BACKUPTIME", "NO")
            ' Timer3_Tick is invoked directly instead of waiting for the timer to fire. With
            ' BACKUPTIME set to NO, no file may appear and Timer3 must end up disabled.
            tick.Invoke(main, {main, EventArgs.Empty})
            Assert.Empty(Backups())
            Assert.False(timer3.Enabled)
            key.SetValue("BACKUPTIME", "YES")
            key.SetValue("BACKUPCOMBO", "1")
            ' With BACKUPTIME set to YES and BACKUPCOMBO set to "1", one tick must write exactly
            ' one backup.
            tick.Invoke(main, {main, EventArgs.Empty})
            Assert.Single(Backups())
        Finally
            ' Passing False makes DeleteValue skip a value that is missing instead of throwing, so
            ' cleanup also works when the test failed early.
            key.DeleteValue("BACKUPTIME", False)
            key.DeleteValue("BACKUPCOMBO", False)
        End Try
    End Sub

    <Fact>
    Public Sub NewFileBacksUpThenEmptiesTheTablesOnYes()
        FillTables()
        Answering(DialogResult.Yes, Sub() MenuItem(main, "MENU1007").PerformClick())
        For Each table In {"TCLUB1", "TCLUB2", "TCLUB3", "TCLUB4", "TCLUB5", "TCLUB6"}
            Assert.Equal(0L, Rows(table))
        Next
        ' The backup is taken before the tables are emptied, so it still holds the TCLUB4 row that
        ' FillTables added.
        Assert.Equal("علي", Scalar(Backups().Single(), "SELECT D3 FROM TCLUB4"))
    End Sub

    <Fact>
    Public Sub NewFileStopsAndKeepsTheTablesWhenTheBackupFails()
        FillTables()
        ' A plain file named BACKUPFOLDER blocks creating that directory, so the backup fails and
        ' New File must stop with all tables kept.
        File.WriteAllText(backupFolder, "")
        Try
            Dim shown = Answering(DialogResult.Yes, Sub() MenuItem(main, "MENU1007").PerformClick())
            Assert.Equal("تم ايقاف العملية ", shown.Last())
            Assert.Equal(1L, Rows("TCLUB4"))
        Finally
            ' Dispose checks Directory.Exists, which is false for a file, so without this delete
            ' the file would stay behind and block the backups of later tests.
            File.Delete(backupFolder)
        End Try
    End Sub

    <Fact>
    Public Sub NewFileStopsOnNo()
        FillTables()
        Dim shown = Answering(DialogResult.No, Sub() MenuItem(main, "MENU1007").PerformClick())
        ' Answering No shows the same stop message as a failed backup, and TCLUB4 keeps its row.
        Assert.Equal("تم ايقاف العملية ", shown.Last())
        Assert.Equal(1L, Rows("TCLUB4"))
    End Sub

    <Fact>
    Public Sub LogOutDisablesMenusAndLogInShowsTheLogin()
        MenuItem(main, "MENU1014").PerformClick()
        Assert.False(MenuItem(main, "MAIN1").Enabled)
        Assert.False(MenuItem(main, "MAIN2").Enabled)
        ' Logging out also clears the module flag BUTTON1, so screens opened later start without
        ' that permission.
        Assert.False(CBool(ModuleField("BUTTON1").GetValue(Nothing)))
        Assert.True(MenuItem(main, "MENU1015").Enabled)
        MenuItem(main, "MENU1015").PerformClick()
        ' Logging in again disposes this main window and leaves a visible login form open.
        Assert.True(main.IsDisposed)
        Assert.Contains(Application.OpenForms.OfType(Of frmClubLogin)(), Function(f) f.Visible)
    End Sub

End Class
