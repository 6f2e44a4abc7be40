' Handles a form's button events. One click checks the stored license value against the disk
' serial, reads the SYSDATE table, and shows the photo whose path is in ImagePathTextBox. Another
' click saves the current webcam frame as a JPEG and writes the saved name into ImagePathTextBox,
' where the first click later reads it. Each database call opens its own OleDb connection from
' My.Settings.strconn and closes it before returning.
Imports System.IO
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Partial Public Class Form40
    Inherits System.Windows.Forms.Form

    Private Sub RadButton1_Click(sender As Object, e As EventArgs)
        Dim serial As String
        TitleLabel.Text = DataTabPage.Text
        ' My.Settings.LicenseKey must equal this trimmed serial, upper-cased and reversed; any
        ' mismatch ends the whole process with End.
        serial = Trim(License.GetHDDSerialN(""))
        If My.Settings.LicenseKey <> StrReverse(UCase(serial)) Then
            End
        End If
        Try
            TitleLabel.Text = DataTabPage.Text
        Catch ex As Exception
            MsgBox(ex.Message & "")
        End Try
        getDatacome()
        Try
            ' An empty path shows the box's initial image, and a path that fails to load falls
            ' back to it as well.
            If ImagePathTextBox.Text <> "" Then
                PhotoPictureBox.Load(ImagePathTextBox.Text)
                PhotoPictureBox.Refresh()
            Else
                PhotoPictureBox.Image = PhotoPictureBox.InitialImage
                PhotoPictureBox.Refresh()
            End If
        Catch ex As Exception
            PhotoPictureBox.Image = PhotoPictureBox.InitialImage
        End Try
    End Sub
    Public Sub getDataID(id As Integer)
        Dim conn As New OleDbConnection, cmd As New OleDbCommand
        conn.ConnectionString = My.Settings.strconn
        Dim conn1 As New OleDbConnection(My.Settings.strconn)
        cmd.Connection = conn
        With cmd
            .CommandType = CommandType.Text
            ' The row is read and the reader closed without any values being kept.
            .CommandText = "SELECT * FROM SYSDATE WHERE id=" & id & ""
        End With
        Try
            conn.Open()
            Dim dr As OleDbDataReader = cmd.ExecuteReader
            With dr
                .Read()
                .Close()
            End With
            conn.Close()
            conn1.Close()
        Catch ex As OleDbException
            MsgBox(ex.Message)
            conn.Close()
            conn1.Close()
        End Try
    End Sub
    Public Function clearall()

    End Function
    Public Sub getDatacome()
        Dim conn As New OleDbConnection, cmd As New OleDbCommand
        Dim dr As OleDbDataReader = Nothing
        conn.ConnectionString = My.Settings.strconn
        Dim conn1 As New OleDbConnection(My.Settings.strconn)
        cmd.Connection = conn
        With cmd
            .CommandType = CommandType.Text
            .CommandText = "SELECT * FROM SYSDATE"
        End With
        Try
            conn.Open()
            Try
                ' The inner handler swallows reader errors, so control still reaches the closes
                ' below; the outer handler silently swallows a failed Open.
                dr = cmd.ExecuteReader
                With dr
                    .Read()
                    .Close()
                End With
            Catch ex As Exception
                If dr IsNot Nothing Then dr.Close()
                conn1.Close()
            End Try
            If dr IsNot Nothing Then dr.Close()
            conn1.Close()
            conn.Close()
        Catch ex As OleDbException
            If dr IsNot Nothing Then dr.Close()
            conn1.Close()
            conn.Close()
        End Try


    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)
        getDatacome()
    End Sub

    Private Sub RadButton3_Click(sender As Object, e As EventArgs)
        Me.Refresh()
        DataPanel.BringToFront()
        MainTabControl.SelectedTab = DataTabPage
    End Sub
    ''' <summary>
    ''' Doubles positions 1, 3, 5, 7 and 9 and sums each product's digits, adds positions 2, 4, 6
    ''' and 8 as they are, then compares the tenth digit with the sum's units digit or with ten
    ''' minus it. Example: 9090909095 gives five products of 18, each adding 9, for 45; the units
    ''' digit 5 equals the tenth digit, so the result is True.
    ''' </summary>
    Public Function ID_Validation(ByVal SEGEL_NO As String) As Boolean

        Dim i As Integer
        Dim Hold As String
        Dim Hold1 As Integer
        Dim Hold2 As String
        Dim Hold3 As Integer
        If Not IsNumeric(SEGEL_NO) Then
            ID_Validation = "เลข 13 หลักไม่ถูกต้อง"
            Exit Function
        End If
        If Len(SEGEL_NO) < 10 Then
            ID_Validation = "เลข 13 หลักไม่ถูกต้อง"
            Exit Function
        End If
        If Len(SEGEL_NO) > 10 Then
            ID_Validation = "เลข 13 หลักไม่ถูกต้อง"
            Exit Function
        End If
        Hold1 = 0
        For i = 1 To 9
            If i = 1 Or i = 3 Or i = 5 Or i = 7 Or i = 9 Then
                Hold3 = CInt(Mid(SEGEL_NO, i, 1)) * 2
                Hold = Hold3.ToString
                If Hold.Length = 1 Then
                    Hold3 = CInt(Mid(SEGEL_NO, i, 1)) * 2
                    Hold = "เลขไม่ถูกต้อง" & Hold3.ToString
                Else
                    Hold3 = CInt(Mid(SEGEL_NO, i, 1)) * 2
                    Hold = Hold3.ToString
                End If
                Hold1 = Hold1 + CInt(Mid(Hold, 1, 1)) + CInt(Mid(Hold, 2, 1))
            Else
                Hold1 = Hold1 + CInt(Mid(SEGEL_NO, i, 1))
            End If
        Next
        If Len(CStr(Hold1)) = 1 Then
            Hold2 = "เลขไม่ถูกต้อง" & Hold1
        Else
            Hold2 = Hold1.ToString
        End If
        ' For a two-digit sum, Mid(Hold2, 2, 1) is its units digit, such as 5 for 45.
        ID_Validation = CInt(Mid(Hold2, 2, 1)) = CInt(Mid(SEGEL_NO, 10, 1)) Or CInt(Mid(SEGEL_NO, 10, 1)) = 10 - CInt(Mid(Hold2, 2, 1))

    End Function
    Private Sub RadButton8_Click(sender As Object, e As EventArgs)
        Dim fullpath As String
        Try

            Dim savepath As String = "img\image"
            fullpath = Application.StartupPath & savepath

            If System.IO.Directory.Exists(fullpath) = False Then

                System.IO.Directory.CreateDirectory(fullpath)

            End If

            If PhotoNameTextBox.Text <> "" Then
                If File.Exists(fullpath & "\" & IdCardTextBox.Text & ".jpg") Then
                    File.Delete(fullpath & "\" & IdCardTextBox.Text & ".jpg")
                End If

                ' Copies the current webcam frame into a bitmap at the camera's own width and
                ' height.
                Dim bmp = New Bitmap(WebCam1.CamWidth, WebCam1.CamHeight)

                Dim graph As Graphics = Graphics.FromImage(bmp)
                graph.DrawImage(WebCam1.Image, 0, 0, WebCam1.CamWidth, WebCam1.CamHeight)
                graph.Dispose()
                ' The name joins the ID card text to the photo name with no folder, so the file is
                ' saved relative to the working directory; ImagePathTextBox stores that same
                ' string.
                bmp.Save("" & IdCardTextBox.Text & PhotoNameTextBox.Text, System.Drawing.Imaging.ImageFormat.Jpeg)
                ImagePathTextBox.Text = "" & IdCardTextBox.Text & PhotoNameTextBox.Text
                bmp.Dispose()
            End If

            ' After capture, the form switches to the data tab in edit mode and disables further
            ' capture.
            IdLabel.Text = "" & IdCardTextBox.Text & ""
            Me.Refresh()
            DataPanel.BringToFront()
            MainTabControl.SelectedTab = DataTabPage
            SaveButton.Visible = True
            enabled1(True)
            EditButton.Enabled = True
            e_edit(True)
            NameTextBox.ReadOnly = False
            CaptureButton.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' CreateDirectory leaves an existing folder as it is. For each .jpg whose name starts with
    ''' PrefixName, the text between the prefix and the extension is parsed, and the largest number
    ''' plus one is appended to the prefix. Example: with prefix "img" and files img3.jpg and
    ''' img12.jpg, Mid takes 9-3-4=2 characters, "12", so the result is "img13". With no matching
    ''' files the result is "img1". The returned name has no extension.
    ''' </summary>
    Public Shared Function NewFileName(path As String, PrefixName As String) As String
        Dim filename As FileInfo()

        Dim Directory As System.IO.DirectoryInfo

            Directory = System.IO.Directory.CreateDirectory(path)
            Dim num As Integer = 0
            filename = Directory.GetFiles("*.jpg")

            For Each fiile2 As FileInfo In filename

                Dim newid As Integer = 0

                If fiile2.Name.StartsWith(PrefixName) Then

                    ' Files whose middle part is not a whole number are skipped.
                    If Integer.TryParse(Mid(fiile2.Name, PrefixName.Length + 1, fiile2.Name.Length - PrefixName.Length - fiile2.Extension.Length), newid) Then
                        num = CInt(IIf(newid > num, newid, num))
                    End If
                End If
            Next

                num = num + 1
                Return PrefixName & num

    End Function

End Class
