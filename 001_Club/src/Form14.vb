Imports System.Drawing.Printing
Public Class Form14

    ''' <summary>
    ''' Closing the form from its close box brings back Form6, the same form the button path returns
    ''' to.
    ''' </summary>
    Private Sub Form14_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dim F As New Form
        F = Form6
        F.Show()
    End Sub

    Private Sub Form14_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim stDefaultPrinter As String = New Printing.PrintDocument().PrinterSettings.PrinterName
        ' Fills the combo with each installed printer name, in the order the system lists them; no
        ' item is preselected.
        For Each sPrinter As String In PrinterSettings.InstalledPrinters
            cboPrinter.Items.Add(sPrinter)
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim F As New Form
            ' Nothing selected compares equal to "" in VB, so the write is skipped but the dialog
            ' still hides.
            If cboPrinter.SelectedItem = "" Then
            Else

                ' Sets the Device key in the profile's windows section, which Windows reads as the
                ' default printer.
                Dim sbDevice As New System.Text.StringBuilder(256)
                ' Looks up the printer's entry under Devices, read into a buffer of up to 256
                ' characters; if there is no such entry, the "" default leaves the text empty.
                GetProfileString("Devices", CStr(cboPrinter.SelectedItem), "", sbDevice, sbDevice.Capacity)
                ' For a printer "P1" whose Devices entry is "winspool,Ne01:", this writes Device =
                ' "P1,winspool,Ne01:"; with no entry it writes "P1,".
                WriteString("windows", "Device", CStr(cboPrinter.SelectedItem) & "," & sbDevice.ToString())
                ' Also passes the plain name to SetDefaultPrinterW, so the default is set through
                ' the spooler as well as through the profile entry.
                SetDefaultPrinterApi(CStr(cboPrinter.SelectedItem))

            End If
            ' Hiding does not raise FormClosed, so Form6 is shown here.
            Me.Hide()
            F = Form6
            F.Show()
        Catch ex As Exception

        End Try



    End Sub
    Private Declare Function WriteProfileString Lib "kernel32" _
    Alias "WriteProfileStringA" _
    (ByVal lpszSection As String, _
    ByVal lpszKeyName As String, _
    ByVal lpszString As String) As Long

    Private Declare Function GetProfileString Lib "kernel32" _
    Alias "GetProfileStringA" _
    (ByVal lpAppName As String, _
    ByVal lpKeyName As String, _
    ByVal lpDefault As String, _
    ByVal lpReturnedString As System.Text.StringBuilder, _
    ByVal nSize As Integer) As Integer

    ''' <summary>
    ''' Declared Unicode so the name is passed as wide characters, matching the W entry point.
    ''' </summary>
    Private Declare Unicode Function SetDefaultPrinterApi Lib "winspool.drv" _
    Alias "SetDefaultPrinterW" _
    (ByVal pszPrinter As String) As Boolean

    Private Declare Function SendMessage Lib "user32" _
    Alias "SendMessageA" _
    (ByVal Hwnd As Long, _
    ByVal wMsg As Long, _
    ByVal wParam As Long, _
    ByVal lParam As String) As Long
    ''' <summary>
    ''' Passes the section, key and value straight to WriteProfileString; the result is kept only in
    ''' Ret.
    ''' </summary>
    Private Sub WriteString(ByVal Title As String, _
    ByVal Key As String, ByVal Value As String)

        Dim s As String
        Dim t As String
        Dim r As String
        Dim Ret As Long

        s = Title
        t = Key
        r = Value

        Ret = WriteProfileString(s, t, r)

    End Sub
End Class
