''' <summary>
''' Lists the installed printers in a combo box and, on a button click, makes the chosen one the
''' system default before showing Form2d modally. PrintFlag is set to 1 only when a printer was
''' applied, and to 0 when none was chosen or the form is closed. Each of these paths hides this
''' form and then shows Form2d. Every exception is swallowed silently.
''' </summary>
Public Class Form13

    Private Declare Function WriteProfileStringA Lib "kernel32" (ByVal p1 As String, ByVal p2 As String, ByVal p3 As String) As Long
    Private Declare Function SendMessageA Lib "user32" (ByVal hWnd As Long, ByVal wMsg As Long, ByVal wParam As Long, ByVal lParam As String) As Long
    ''' <summary>
    ''' The Unicode declaration marshals the name as a wide string for SetDefaultPrinterW.
    ''' </summary>
    Private Declare Unicode Function SetDefaultPrinterApi Lib "winspool.drv" Alias "SetDefaultPrinterW" (ByVal pszPrinter As String) As Boolean

    Private Sub Form13_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim MyFrm As New Form

        Me.Hide()
        MyFrm = Form2d
        PrintFlag = 0
        ' ShowDialog blocks, so this handler returns only after Form2d closes.
        MyFrm.ShowDialog()

    End Sub

    Private Sub Form13_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Dim defaultPrinterName As String

        Try
            Dim pDoc As New Printing.PrintDocument
            defaultPrinterName = pDoc.PrinterSettings.PrinterName

            ' Names are added in enumeration order, and a failure keeps those already added.
            For Each defaultPrinterName In Printing.PrinterSettings.InstalledPrinters
                Me.cboPrinter.Items.Add(defaultPrinterName)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim MyFrm As New Form

            ' With no selection, SelectedItem is Nothing, which VB's loose comparison treats as
            ' equal to "".
            If Me.cboPrinter.SelectedItem = "" Then
                Me.Hide()
                PrintFlag = 0
                MyFrm = Form2d
                MyFrm.ShowDialog()
                Exit Sub
            End If
            ' Empty driver and port give a device line such as "Laser,," for a printer named
            ' Laser.
            Call SetDefaultPrinter(CStr(Me.cboPrinter.SelectedItem), "", "")
            ' PrintFlag is set only after the default printer is applied.
            PrintFlag = 1
            Me.Hide()
            MyFrm = Form2d
            MyFrm.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SetDefaultPrinter(ByVal PrinterName As String, ByVal DriverName As String, ByVal PrinterPort As String)
        Dim DeviceLine As String

        Try
            DeviceLine = PrinterName & "," & DriverName & "," & PrinterPort
            ' Writes the device entry of the Windows section of the user profile; the spooler call
            ' then stores the full entry and announces the change, so the chosen printer becomes
            ' the system default.
            Call WriteProfileStringA("Windows", "Device", DeviceLine)
            Call SetDefaultPrinterApi(PrinterName)
        Catch ex As Exception
        End Try
    End Sub

End Class
