' Main window of a club application, with menu, context menu, tray icon and status bar. On load it
' calls GETATTACHDATABASENAME, reads the NEWEVENTS and LANGUAGE values from mykey to start or stop
' Timer2 and pick the keyboard input language, and enables the main menus from the shared M1 and
' M2 flags. Timer1 drives a status-bar tick counter and the current time and dates, and Timer3 can
' start an automatic backup through MENU1006_Click. Menu items open child forms, start Windows
' tools, back up the database, or back up and then empty six tables through NEWFILE. The CMENU
' handlers forward to the matching MENU handlers, and every procedure uses On Error Resume Next,
' so failures are skipped without notice.
Option Explicit On 
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Globalization

Public Class frmClubMain
    Private WithEvents BS As New BindingSource
    Private WithEvents BMB As BindingManagerBase
    Private HCal As HijriCalendar = New HijriCalendar()
    Public sName1 As String


    ''' <summary>
    ''' Sets the two main menu entries and their context-menu twins from the shared flags M1 and M2,
    ''' so both menus stay in step. MENU1014 calls it after clearing those flags.
    ''' </summary>
    Private Sub SHOWMENU()
        On Error Resume Next
        MAIN1.Enabled = M1
        MAIN2.Enabled = M2
        CMAIN1.Enabled = M1
        CMAIN2.Enabled = M2
    End Sub

    ''' <summary>
    ''' Disposes the shared SqlConnection1 and hides the tray icon before End, which stops the whole
    ''' program rather than just this form, so closing the main window always exits.
    ''' </summary>
    Private Sub frmClubMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        System.Windows.Forms.Application.DoEvents()
        SqlConnection1.Dispose()
        NotifyIcon1.Visible = False
        End
    End Sub

    Private Sub frmClubMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        System.Windows.Forms.Application.DoEvents()
        GETATTACHDATABASENAME()
        TBUTTON3.Enabled = True
        TBUTTON4.Enabled = True
        SHOWMENU()

        Dim rs As String
        Dim heb As String
        ' Missing registry values fall back to "NO" and "ARABIC". A NEWEVENTS value other than YES
        ' or NO leaves Timer2 in whatever state it already had.
        rs = CStr(mykey.GetValue("NEWEVENTS", "NO"))

        heb = CStr(mykey.GetValue("LANGUAGE", "ARABIC"))
        If rs = "YES" Then
            Timer2.Start()
        ElseIf rs = "NO" Then
            Timer2.Stop()
        End If
        ' Takes installed input language index 1 as the Arabic layout and index 0 as the English
        ' one. With only one layout installed, index 1 raises an error that is skipped, so the
        ' current language stays.
        If heb = "ARABIC" Then
            InputLanguage.CurrentInputLanguage = InputLanguage.InstalledInputLanguages(1)
        ElseIf heb = "ENGLISH" Then
            InputLanguage.CurrentInputLanguage = InputLanguage.InstalledInputLanguages(0)
        End If
    End Sub

    Private Sub TBUTTON2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBUTTON2.Click
        On Error Resume Next
        ' Opens the Windows Date and Time control panel applet through rundll32.
        Shell("rundll32.exe shell32.dll,Control_RunDLL timedate.cpl", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub TBUTTON3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBUTTON3.Click
        On Error Resume Next
        ' Switches to the second installed input language, then disables this button and enables
        ' TBUTTON4, so only the other choice can be clicked.
        System.Windows.Forms.InputLanguage.CurrentInputLanguage = System.Windows.Forms.InputLanguage.InstalledInputLanguages(1)
        TBUTTON3.Enabled = False
        TBUTTON4.Enabled = True
    End Sub

    Private Sub TBUTTON4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBUTTON4.Click
        On Error Resume Next
        ' Mirror of TBUTTON3: selects the first installed language and swaps which button is
        ' enabled.
        System.Windows.Forms.InputLanguage.CurrentInputLanguage = System.Windows.Forms.InputLanguage.InstalledInputLanguages(0)
        TBUTTON3.Enabled = True
        TBUTTON4.Enabled = False
    End Sub

    ''' <summary>
    ''' Tick counters for Timer1, shown in TSL1, TSL2 and TSL3. p rolls into n at 60, and n rolls
    ''' into q at 60.
    ''' </summary>
    Dim n As Long
    Dim p As Long
    Dim q As Long

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        System.Windows.Forms.Application.DoEvents()
        p = p + 1
        TSL1.Text = CStr(p)
        ' Once p reaches 60, it restarts at 1 rather than 0. Trace: ticks 1 to 60 show p as 1 to
        ' 60, then n becomes 1. The next rollover comes after 59 more ticks, at tick 119.
        If p = 60 Then
            n = n + 1
            p = 1
            TSL2.Text = CStr(n)
        End If
        If n = 60 Then
            q = q + 1
            n = 0
            TSL2.Text = CStr(n)
            TSL3.Text = CStr(q)
        End If
        Dim HCal As HijriCalendar = New HijriCalendar()
        Dim d As DateTime = DateTime.Now
        ' Replaces the UI thread's culture with ar-EG on every tick, so the Format calls for TSL4
        ' and TSL5, and any later culture-sensitive formatting on this thread, use Arabic month
        ' names and AM/PM markers.
        System.Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("ar-EG")
        Dim sarabic As CultureInfo
        sarabic = New CultureInfo("ar-SA")
        TSL4.Text = Format(Now(), "hh:mm:ss tt")
        TSL5.Text = Format(Now(), "dd--MMMM--yyyy")
        ' Formats the same moment with the ar-SA culture and its default calendar, so TSL6 can
        ' show a date that differs from the Gregorian one in TSL5.
        TSL6.Text = d.ToString("dd--MMMMM--yyyy", sarabic)
        NotifyIcon1.Text = "النوادى الرياضية"
    End Sub

    Private r As Integer
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        On Error Resume Next
        System.Windows.Forms.Application.DoEvents()
        Dim bb As String
        Dim Backupcombo As String
        ' r only ever grows, so the equality with BACKUPCOMBO holds on a single tick per run.
        ' Later ticks do not repeat the backup.
        bb = mykey.GetValue("BACKUPTIME", "NO")
        Backupcombo = CStr(mykey.GetValue("BACKUPCOMBO", "60"))
        ' Timer3 ticks every 10 s, so r counts ten-second steps. With the default BACKUPCOMBO of
        ' 60, the backup runs on tick 60, about 600 s after start. Timer3 stops itself when
        ' BACKUPTIME is not YES.
        If bb = "YES" And r = CDbl(Backupcombo) Then
            Timer3.Enabled = True
            MENU1006_Click(sender, e)
        ElseIf bb <> "YES" Then
            Timer3.Enabled = False
        End If
        r = r + 1
    End Sub

    Private Sub MENU1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1001.Click
        On Error Resume Next
        Shell("Calc.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub MENU1005_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1005.Click
        On Error Resume Next
        Dim FRM As New frmClubUsers
        FRM.Show()
    End Sub

    ''' <summary>
    ''' Removes every row from the named table through its own connection built from constring4. The
    ''' name is joined into the SQL text as it is, so callers pass only fixed table names, as
    ''' MENU1007 does.
    ''' </summary>
    Private Sub NEWFILE(ByVal TABLE As String)
        On Error Resume Next
        Dim myconnection As New SqlConnection(constring4)
        Dim mycommand As New SqlCommand
        Dim str As String
        With mycommand
            .CommandType = CommandType.Text
            .Connection = myconnection
            If myconnection.State = ConnectionState.Open Then myconnection.Close()
            myconnection.Open()
            str = "DELETE  FROM " & TABLE
            .CommandText = str
            .ExecuteNonQuery()
            myconnection.Close()
        End With
    End Sub

    ''' <summary>
    ''' Backs up the GALVETRA database with WITH INIT, which overwrites any backup sets already in
    ''' the target file. It runs from the menu, the context menu, Timer3, and MENU1007 before it
    ''' clears tables.
    ''' </summary>
    Private Sub MENU1006_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1006.Click
        On Error Resume Next
        Dim myconnection As New SqlConnection(constring4)
        Dim mycommand As New SqlCommand
        Dim BACKUP As String
        Dim TIMESRTING As String
        With mycommand
            .CommandType = CommandType.Text
            .Connection = myconnection
            If myconnection.State = ConnectionState.Open Then myconnection.Close()
            myconnection.Open()
            ' The file path is resolved by the SQL Server instance, so the folder made below under
            ' the startup path is the one written to only when the server runs on this machine.
            BACKUP = "backup database GALVETRA to disk=@PATHFILE with init"
            .CommandText = BACKUP
            ' The name holds day, month, year, 12-hour hour, minute and AM/PM. Two backups in the
            ' same minute therefore share a file, and the later one replaces the earlier.
            TIMESRTING = Format(Now(), "dd-MM-yyyy-hh-mm-tt")
            Dim mydir As String
            mydir = Application.StartupPath & "\BACKUPFOLDER"
            ' CreateDirectory does nothing when the folder already exists, so repeated backups
            ' need no check.
            IO.Directory.CreateDirectory(mydir)
            .Parameters.Add("@PATHFILE", SqlDbType.NVarChar, 255).Value = Application.StartupPath & "\BACKUPFOLDER\GALVETRA" & TIMESRTING & ".dmp"
            .ExecuteNonQuery()
            myconnection.Dispose()
        End With
    End Sub

    Private Sub MENU1007_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1007.Click
        On Error Resume Next
        Dim M As Integer
        ' The backup runs right after the prompt, whatever the answer. Only the delete step
        ' depends on it.
        M = MessageBox.Show("سيتم انشاء نسخه احتياطية من قاعدة البيانات الحالية" & vbCrLf & vbCrLf & "و مسح جميع بيانات الجداول الموجودة بالقاعده موافق؟", "ملف جديد", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
        MENU1006_Click(sender, e)
        ' MessageBox returns 6 for Yes (DialogResult.Yes), so answering No, or any earlier error,
        ' ends up in the Else message.
        If M = 6 And Err.Number = 0 Then
            Me.Cursor = Cursors.WaitCursor
            ' The tables are emptied only when the backup call raised no error (MENU1006 clears Err
            ' as it starts, and Err keeps its error after it returns), so the data can still be
            ' restored. Errors are skipped, so a failed delete leaves that table as it was and the
            ' next one still runs.
            NEWFILE("TCLUB1")
            NEWFILE("TCLUB2")
            NEWFILE("TCLUB3")
            NEWFILE("TCLUB4")
            NEWFILE("TCLUB5")
            NEWFILE("TCLUB6")
            ' Disposes the form's designer connection after the deletes, which use their own
            ' connections inside NEWFILE.
            SqlConnection1.Dispose()
            Me.Cursor = Cursors.Default
        Else
            MessageBox.Show("تم ايقاف العملية ", "ملف جديد", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
        End If
    End Sub

    Private Sub MENU1008_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1008.Click
        On Error Resume Next
        ' Each click creates a new instance, so repeated clicks open several independent windows
        ' of the same form. The same holds for the other child-form items.
        Dim FRM_1 As New frmClub1
        FRM_1.Show()
    End Sub

    Private Sub MENU1009_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1009.Click
        On Error Resume Next
        Dim FRM_2 As New frmClub2
        FRM_2.Show()
    End Sub

    Private Sub MENU1010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1010.Click
        On Error Resume Next
        Dim FRM_3 As New frmClub3
        FRM_3.Show()
    End Sub

    Private Sub MENU1011_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1011.Click
        On Error Resume Next
        Dim FRM_2 As New frmClub4
        FRM_2.Show()
    End Sub

    Private Sub MENU1012_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1012.Click
        On Error Resume Next
        Dim FRM_2 As New frmClub5
        FRM_2.Show()
    End Sub

    Private Sub MENU1013_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1013.Click
        On Error Resume Next
        Dim FRM_2 As New frmClub6
        FRM_2.Show()
    End Sub

    ''' <summary>
    ''' Logs out: clears the BUTTON and M permission flags, refreshes both menus through SHOWMENU,
    ''' and leaves only the login item (MENU1015) enabled.
    ''' </summary>
    Private Sub MENU1014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1014.Click
        On Error Resume Next
        BUTTON1 = False
        BUTTON2 = False
        BUTTON3 = False
        M1 = False
        M2 = False
        SHOWMENU()
        MENU1014.Enabled = False
        MENU1015.Enabled = True
    End Sub

    Private Sub MENU1015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU1015.Click
        On Error Resume Next
        ' Disposes this main window before opening a new frmClubLogin, so a new main form has to
        ' be created after the next login.
        Dispose()
        Dim FR As New frmClubLogin
        FR.Show()
        MENU1014.Enabled = True
        MENU1015.Enabled = False
    End Sub

    ''' <summary>
    ''' Context-menu items only call their MENU counterparts, so the tray or right-click path
    ''' behaves the same as the main menu. CMENU7, for example, also backs up and clears the tables.
    ''' </summary>
    Private Sub CMENU1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU1.Click
        On Error Resume Next
        Call MENU1001_Click(sender, e)
    End Sub

    Private Sub CMENU5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU5.Click
        On Error Resume Next
        Call MENU1005_Click(sender, e)
    End Sub

    Private Sub CMENU6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU6.Click
        On Error Resume Next
        Call MENU1006_Click(sender, e)
    End Sub

    Private Sub CMENU7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU7.Click
        On Error Resume Next
        Call MENU1007_Click(sender, e)
    End Sub

    Private Sub CMENU8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU8.Click
        On Error Resume Next
        Call MENU1008_Click(sender, e)
    End Sub

    Private Sub CMENU9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU9.Click
        On Error Resume Next
        Call MENU1009_Click(sender, e)
    End Sub

    Private Sub CMENU10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU10.Click
        On Error Resume Next
        Call MENU1010_Click(sender, e)
    End Sub

    Private Sub CMENU11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU11.Click
        On Error Resume Next
        Call MENU1011_Click(sender, e)
    End Sub

    Private Sub CMENU12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU12.Click
        On Error Resume Next
        Call MENU1012_Click(sender, e)
    End Sub

    Private Sub CMENU13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU13.Click
        On Error Resume Next
        Call MENU1013_Click(sender, e)
    End Sub

    Private Sub CMENU14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU14.Click
        On Error Resume Next
        Call MENU1014_Click(sender, e)
    End Sub

    Private Sub CMENU15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMENU15.Click
        On Error Resume Next
        Call MENU1015_Click(sender, e)
    End Sub

End Class
