Option Explicit On
Imports System.Data.SqlClient
Imports Microsoft.Win32

''' <summary>
''' What the club's screens share: the connection string of the CLUBDB database, the program's settings key,
''' the permissions of the user who logged in, and the helpers of the data screens.
''' </summary>
Module ClubModule

    ' The CLUBDB database on the local server.
    Public constring4 As String = "Data Source=.;Initial Catalog=CLUBDB;Integrated Security=True"

    ' The program's settings (NEWEVENTS, LANGUAGE, BACKUPTIME, BACKUPCOMBO).
    Public mykey As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\CLUB")

    ' The permissions of the user who logged in: M1 the system menu, M2 the data menu,
    ' BUTTON1 save, BUTTON2 edit and BUTTON3 delete in the data screens.
    Public M1 As Boolean
    Public M2 As Boolean
    Public BUTTON1 As Boolean
    Public BUTTON2 As Boolean
    Public BUTTON3 As Boolean

    ''' <summary>
    ''' Attaches the database that constring4 names: opening it once creates it from CLUBDB.sql when it is missing.
    ''' </summary>
    Public Sub GETATTACHDATABASENAME()
        Dim CN As New SqlConnection(constring4)
        CN.Open()
        CN.Close()
    End Sub

    ''' <summary>
    ''' Empties the text boxes and combo boxes of a screen before a new record is typed in.
    ''' </summary>
    Public Sub CLEARDATA1(ByVal FRM As Control)
        Dim CTL As Control
        For Each CTL In FRM.Controls
            If TypeOf CTL Is TextBox Or TypeOf CTL Is ComboBox Then
                CTL.Text = ""
            ElseIf CTL.HasChildren Then
                CLEARDATA1(CTL)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Deletes the record whose key (KEYFIELD) is in TXT from TABLE, after asking when ASK is True.
    ''' </summary>
    Public Sub MYDELETERECORD(ByVal TABLE As String, ByVal KEYFIELD As String, ByVal TXT As TextBox, ByVal BS As BindingSource, ByVal ASK As Boolean)
        If BS.Count = 0 Or TXT.Text.Trim = "" Then Exit Sub
        If ASK Then
            If MessageBox.Show("هل تريد حذف هذا السجل؟", "حذف", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading) <> DialogResult.Yes Then Exit Sub
        End If
        Dim CN As New SqlConnection(constring4)
        Dim CMD As New SqlCommand
        CMD.Connection = CN
        CMD.CommandType = CommandType.Text
        ' TABLE and KEYFIELD are the fixed names that the screens pass.
        CMD.CommandText = "DELETE FROM " & TABLE & " WHERE " & KEYFIELD & " = @KEY"
        CMD.Parameters.Add("@KEY", SqlDbType.NVarChar).Value = TXT.Text.Trim
        CN.Open()
        CMD.ExecuteNonQuery()
        CN.Close()
    End Sub

    ''' <summary>
    ''' Fills a combo box with the values of one column of a table, each value once.
    ''' </summary>
    Public Sub FILLCOMBOBOX(ByVal TABLE As String, ByVal FIELD As String, ByVal CMB As ComboBox)
        Dim CN As New SqlConnection(constring4)
        Dim CMD As New SqlCommand
        Dim DR As SqlDataReader
        CMD.Connection = CN
        CMD.CommandType = CommandType.Text
        ' TABLE and FIELD are the fixed names that the screens pass.
        CMD.CommandText = "SELECT DISTINCT " & FIELD & " FROM " & TABLE & " ORDER BY " & FIELD
        CN.Open()
        DR = CMD.ExecuteReader
        CMB.Items.Clear()
        While DR.Read
            If Not IsDBNull(DR(0)) Then CMB.Items.Add(CStr(DR(0)))
        End While
        CN.Close()
    End Sub

End Module
