' Lets the user choose an installed printer, makes it the Windows default and records the outcome
' in modGlobal.PrinterSelected: 1 if a printer was chosen, 0 if not. In both cases the form then
' hides itself and shows Form3 modally.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Public Class ofForm13

    Private Declare Function WriteProfileString Lib "kernel32" Alias "WriteProfileStringA" (ByVal lpszSection As String, ByVal lpszKeyName As String, ByVal lpszString As String) As Long
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Long, ByVal msg As Long, ByVal wp As Long, ByVal lp As String) As Long
    Private Declare Unicode Function SetDefaultPrinterApi Lib "winspool.drv" Alias "SetDefaultPrinterW" (ByVal pszPrinter As String) As Boolean


    Private Sub ofForm13_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Closing the form sets PrinterSelected to 0 before showing Form3, so Form3 sees the same
        ' state as when no printer was picked.
        Me.Hide()
        With Form3
            modGlobal.PrinterSelected = 0
            .ShowDialog()
        End With

    End Sub

    Private Sub ofForm13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim _PrintDocument As New PrintDocument
            ' The default printer name read here is overwritten in the loop; the list ends up
            ' holding every installed printer name.
            Dim prmemo As String = _PrintDocument.PrinterSettings.PrinterName

            For Each pkSize As String In PrinterSettings.InstalledPrinters

                prmemo = pkSize
                cboPrinter.Items.Add(prmemo)

            Next

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' An empty selection takes the same path as closing the form.
            If cboPrinter.SelectedItem = "" Then
                Me.Hide()
                modGlobal.PrinterSelected = 0
                Form3.ShowDialog()

            Else

                SetDefaultPrinter(CStr(cboPrinter.SelectedItem), "", "")
                modGlobal.PrinterSelected = 1
                Me.Hide()
                Form3.ShowDialog()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SetDefaultPrinter(ByVal printerName As String, ByVal profileName As String, ByVal devMode As String)
        Dim what As String
        Try
            ' With empty profile and device-mode parts, a printer named Office gives the profile
            ' value "Office,,".
            Dim smem As String = printerName & "," & profileName & "," & devMode

            what = "devices"

            Dim myA As String = ","""""

            WriteProfileString(what, myA, smem)
            ' The default printer is set twice: once through the profile entry and once through
            ' SetDefaultPrinterW.
            SetDefaultPrinterApi(printerName)

        Catch ex As Exception

        End Try
    End Sub
End Class
