' Handles a club member form: it loads the data1 and uuuu tables into their datasets, shows a QR
' image from the path held in txt_qrcode, and can save member edits. Form4_Load runs first: it
' fills the tables, reads data1 once through getDatacome and then loads the picture.
' btn_edit_Click writes a bitmap of the qrcode control to disk and stores its path in txt_qrcode,
' which a later Form4_Load reads back. Both save handlers commit binding edits before calling
' TableAdapterManager.UpdateAll on clubDataSet68.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Imports System.IO
Imports System.Text.RegularExpressions

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so handlers can attach to the viewer's events; Form4_Load refreshes it
    ''' as its last step, after the data is filled.
    ''' </summary>
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer

    Private Sub Form4_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)

    End Sub

    Private Sub Form4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)

    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' License.Activate runs only when the stored LicenseKey equals License.Encrypt of the
        ' drive serial; when they differ the form still loads.
        Dim serial As String
        serial = CStr(License.GetHDDSerialN(""))
        If My.Settings.LicenseKey = License.Encrypt(serial) Then
            License.Activate()
        End If
        Me.Data1TableAdapter.Fill(Me.ClubDataSet.data1)
        ' Any failure filling uuuu is swallowed, so the form still opens with that table empty.
        Try
            Me.uuuuTableAdapter.Fill(Me.clubDataSet68.uuuu)
        Catch ex As Exception
        End Try
        getDatacome()
        ' An empty path or a failed load both leave ErrorImage shown instead of raising an error.
        Try
            If txt_qrcode.Text = "" Then
                PictureBox1.Image = PictureBox1.ErrorImage
                PictureBox1.Refresh()
            Else
                PictureBox1.Load(txt_qrcode.Text)
                PictureBox1.Refresh()
            End If
        Catch ex As Exception
            PictureBox1.Image = PictureBox1.ErrorImage
        End Try
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Builds the command text from id, opens the connection, reads at most one row and closes the
    ''' reader; the row's values are not used.
    ''' </summary>
    Sub getDataID(ByVal id As Integer)
        Dim con = New OleDbConnection()

        ' Create new command
        Dim com = New OleDbCommand()

        con.ConnectionString = My.Settings.clubConnectionString
        Dim con2 = New OleDbConnection(My.Settings.clubConnectionString)
        com.Connection = con

        ' Set type to Text
        com.CommandType = CommandType.Text
        com.CommandText = "" & id & ""

        Try
            ' Open connection
            con.Open()

            ' Create datareader object
            Dim re = com.ExecuteReader()
            re.Read()
            re.Close()

            ' Close connections
            con.Close()
            con2.Close()

        Catch ex As OleDbException
            MsgBox(ex.Message)
            con.Close()
            con2.Close()
        End Try
    End Sub

    Function clearall()
    End Function


    ''' <summary>
    ''' Runs the query on data1 and advances to the first row, but nothing is kept from it.
    ''' </summary>
    Sub getDatacome()
        Dim con = New OleDbConnection()

        ' Create new command
        Dim com = New OleDbCommand()

        Dim re As OleDbDataReader = Nothing
        con.ConnectionString = My.Settings.clubConnectionString
        Dim con2 = New OleDbConnection(My.Settings.clubConnectionString)
        com.Connection = con
        com.CommandType = CommandType.Text
        com.CommandText = "Select * from data1"
        Try
            ' Open connection
            con.Open()

            ' Create datareader object
            Try
                re = com.ExecuteReader()
                re.Read()
                re.Close()
            Catch ex As Exception
                If re IsNot Nothing Then
                    re.Close()
                End If
                con2.Close()
            End Try

            ' Close connections
            If re IsNot Nothing Then
                re.Close()
            End If
            con.Close()
            con2.Close()

        Catch ex As OleDbException
            If re IsNot Nothing Then
                re.Close()
            End If
            con2.Close()
        End Try
    End Sub

    Private Sub uuuuBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        getDatacome()
    End Sub

    Private Sub pictureboxicon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' EndEdit must come after Validate and before UpdateAll, or the pending edit on the
        ' current row would not be in the dataset when it is written back.
        Me.Validate()
        Me.uuuuBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.clubDataSet68)
    End Sub

    ''' <summary>
    ''' Accepts only a string of exactly ten decimal digits; the digit-only regex adds to IsNumeric,
    ''' which alone would pass signs or decimals. Digits 1, 3, 5, 7 and 9 are doubled and their
    ''' digits summed, digits 2, 4, 6 and 8 are added unchanged, and digit 10 is then checked
    ''' against the sum.
    ''' </summary>
    Public Function ID_Validation(ByVal SEGEL_NO As String) As Boolean
        Dim Result As Boolean
        Dim Tempcount As Integer
        Dim TempSum As Integer
        Dim Temp As String
        Dim SumText As String
        Dim ThisChr As Integer

        If IsNumeric(SEGEL_NO) AndAlso Regex.IsMatch(SEGEL_NO, "\A[0-9]*\z") Then
            If Len(SEGEL_NO) >= 10 Then
                If Len(SEGEL_NO) <= 10 Then
                    TempSum = 0
                    ' Example with "5555555555": each odd digit gives 5*2=10, which counts 1+0=1,
                    ' so 5 in all; the four even digits add 20; the total is 25.
                    For Tempcount = 1 To 9
                        If Tempcount = 1 Or Tempcount = 3 Or Tempcount = 5 Or Tempcount = 7 Or Tempcount = 9 Then
                            ThisChr = CInt(Mid(SEGEL_NO, Tempcount, 1)) * 2
                            Temp = ThisChr.ToString
                            If Len(Temp) = 1 Then
                                ThisChr = CInt(Mid(SEGEL_NO, Tempcount, 1)) * 2
                                Temp = "" & ThisChr.ToString
                            Else
                                ThisChr = CInt(Mid(SEGEL_NO, Tempcount, 1)) * 2
                                Temp = ThisChr.ToString
                            End If
                            TempSum = TempSum + CInt(Mid(Temp, 1, 1)) + CInt(Mid(Temp, 2, 1))
                        Else
                            TempSum = TempSum + CInt(Mid(SEGEL_NO, Tempcount, 1))
                        End If
                    Next
                    If Len(CStr(TempSum)) = 1 Then
                        SumText = "" & CStr(TempSum)
                    Else
                        SumText = TempSum.ToString
                    End If

                    ' The tenth digit must equal the second character of the sum, or 10 minus it.
                    ' For a sum of 25 that character is 5, so "5555555555" passes.
                    Result = CInt(Mid(SumText, 2, 1)) = CInt(Mid(SEGEL_NO, 10, 1)) Or CInt(Mid(SEGEL_NO, 10, 1)) = 10 - CInt(Mid(SumText, 2, 1))
                Else
                    Result = CBool("")
                End If
            Else
                Result = CBool("")
            End If
        Else
            Result = CBool("")
        End If
        Return Result
    End Function

    Private Sub btn_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim path As String
        Try
            Dim folder As String = ""
            path = Application.StartupPath & folder
            If Not Directory.Exists(path) Then
                Directory.CreateDirectory(path)
            End If
            If txt_name.Text <> "" Then
                If File.Exists(path & "" & txt_segel_no_.Text & "") Then
                    File.Delete(path & "" & txt_segel_no_.Text & "")
                End If

                ' The bitmap matches the control's size, and DrawImage scales the image to fill
                ' it. The Finally blocks dispose the Graphics and the bitmap even when drawing or
                ' saving throws.
                Dim bitmap = New System.Drawing.Bitmap(qrcode.Width, qrcode.Height)
                Try
                    Dim drawing = System.Drawing.Graphics.FromImage(bitmap)
                    Try
                        drawing.DrawImage(qrcode.Image, 0, 0, qrcode.Width, qrcode.Height)
                    Finally
                        drawing.Dispose()
                    End Try

                    bitmap.Save("" & txt_segel_no_.Text & txt_name.Text, System.Drawing.Imaging.ImageFormat.Bmp)
                    ' Stores the file path, not the image, so Form4_Load can later load the
                    ' picture from this path.
                    txt_qrcode.Text = "" & txt_segel_no_.Text & txt_name.Text
                Finally
                    bitmap.Dispose()
                End Try
            End If
            txt_code.Text = "" & txt_segel_no_.Text & ""
            ' Commits the edit and saves the dataset, then returns the buttons to browse mode: add
            ' and edit enabled; save, cancel and delete disabled.
            Me.Validate()
            Me.uuuuBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.clubDataSet68)
            btn_add.Enabled = True
            enabled1(True)
            btn_edit.Enabled = True
            e_edit(True)
            btn_save.Enabled = False
            btn_cancel.Enabled = False
            btn_delete.Enabled = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
