' Sends SMS messages and shows account results through one of three channels, chosen by the number
' in MiladiKindCmBx. Channel 2 uses SmsModem over a serial port, channel 1 uses an OTSMS.sms
' object with user name and password, and channel 3 uses the GetWebCredit and SendWebSms helpers
' with the web credentials. One handler shows a result for the chosen channel in AgahiRichTxtBx.
' Another sends the message text to every checked row of MrbyStudentGrdView, and a third clears
' the message. A separate handler reloads the Registr table for a date range and rewrites column 4
' of EmptyClassesGrdVIew.
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Private Sub SendTomorrowSerialBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try

            ' The combo box text is compared with numbers by late-bound conversion, so non-numeric
            ' text throws into the Catch below; any other number does nothing.
            If MiladiKindCmBx.Text = 2 Then
                ' Port and baud rate are copied from the text boxes on every click, so edits take
                ' effect on the next query.
                SmsModem.PortName = PortTxtBx.Text
                SmsModem.BaudRate = BaudRateTxtBx.Text
                AgahiRichTxtBx.Text = SmsModem.Credit
            ElseIf MiladiKindCmBx.Text = 1 Then
                Dim signup As New OTSMS.sms

                ' Channel 1 shows the signup call's return value as text.
                AgahiRichTxtBx.Text = signup.signup(UserNameTxtBx.Text, PasswordTxtBx.Text).ToString

            ElseIf MiladiKindCmBx.Text = 3 Then
                AgahiRichTxtBx.Text = GetWebCredit(WebUserNameTxtBx.Text, WebPasswordTxtBx.Text)
            End If
        Catch ex As Exception
            MsgBox("خطا در استخراج دانش اموزان" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub TaferpCBtn_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Message is assigned first so that CharCount and PartCount describe the text now in the
        ' box.
        SmsModem.Message = MessageTxtBx.Text

        CharCountLbl.Text = SmsModem.CharCount

        PartCountLbl.Text = SmsModem.PartCount

        ' Unicode text gets the lower limit of 262, otherwise 484; lowering MaxLength does not cut
        ' text already typed.
        If SmsModem.IsUnicode(MessageTxtBx.Text) Then
            MessageTxtBx.MaxLength = 262
        Else
            MessageTxtBx.MaxLength = 484
        End If
    End Sub

    Private Sub AddCustomBtn_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Only the message is cleared; the counters stay until the count handler runs again.
        MessageTxtBx.Text = ""
    End Sub

    Private Sub ExportRegistrBtn_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim _s As Object
        Dim d As Char()
        Dim Att() As String
        Dim i As Object
        Dim serial As String
        Dim irc As Integer
        Dim a, replystatus, replymsg As Object
        Try

            If MiladiKindCmBx.Text = 2 Then

                SmsModem.PortName = PortTxtBx.Text
                SmsModem.BaudRate = BaudRateTxtBx.Text
                SmsModem.ServiceCenter = ServiceCenterTxtBx.Text
                SentCountLbl.Text = 0
                ' The button stays disabled during the loop because Application.DoEvents lets
                ' clicks through; it is re-enabled after the loop.
                ExportRegistrBtn.Enabled = False

                ' Only rows whose first cell is True are sent; an error in one row is swallowed
                ' and the loop moves on.
                For j = 0 To MrbyStudentGrdView.Rows.Count - 1
                    Try

                        If MrbyStudentGrdView.Rows(j).Cells(0).Value = True Then
                            ' The row's message is built from MessageTxtBx and the part of
                            ' Cells(4) that Substring takes before the IndexOf position.
                            _s = MessageTxtBx.Text.Replace("", MrbyStudentGrdView.Rows(j).Cells(4).Value.ToString.Substring(0, MrbyStudentGrdView.Rows(j).Cells(4).Value.ToString.IndexOf("")))

                            SmsModem.Message = _s
                            NumbersTxtBx.Text = MrbyStudentGrdView.Rows(j).Cells(5).Value
                            d = New Char() {","c}
                            ' Cells(5) may hold several numbers separated by commas, each becoming
                            ' one recipient, e.g. "0912,0935" gives two.
                            Att = NumbersTxtBx.Text.Split(d)
                            SmsModem.Numbers.Clear()
                            SmsModem.Numbers.AddRange(Att)
                            SmsModem.Send()
                            ' The label text plus 1 is added numerically under late binding, so
                            ' "4" becomes 5.
                            SentCountLbl.Text = SentCountLbl.Text + 1
                            Application.DoEvents()
                            ' Clearing after Send as well as before AddRange leaves no recipients
                            ' behind once the loop ends.
                            SmsModem.Numbers.Clear()
                        End If
                    Catch ex As Exception
                    End Try
                Next

                ExportRegistrBtn.Enabled = True
            ElseIf MiladiKindCmBx.Text = 1 Then

                SentCountLbl.Text = 0
                ExportRegistrBtn.Enabled = False

                Dim _signup As New OTSMS.sms

                For j = 0 To MrbyStudentGrdView.Rows.Count - 1
                    Try

                        If MrbyStudentGrdView.Rows(j).Cells(0).Value = True Then

                            i = MessageTxtBx.Text.Replace("", MrbyStudentGrdView.Rows(j).Cells(4).Value.ToString.Substring(0, MrbyStudentGrdView.Rows(j).Cells(4).Value.ToString.IndexOf("")))

                            NumbersTxtBx.Text = MrbyStudentGrdView.Rows(j).Cells(5).Value

                            serial = ""

                            irc = _signup.SendSms(UserNameTxtBx.Text, PasswordTxtBx.Text, NumbersTxtBx.Text, SenderNumberTxtBx.Text, i.ToString, serial)

                            ' Only a return code of 1 counts as sent; other codes are dropped
                            ' without a message.
                            If irc = 1 Then
                                SentCountLbl.Text = SentCountLbl.Text + 1
                            End If
                            Application.DoEvents()
                        End If
                    Catch ex As Exception
                    End Try
                Next

                ExportRegistrBtn.Enabled = True
            ElseIf MiladiKindCmBx.Text = 3 Then

                SentCountLbl.Text = 0
                ExportRegistrBtn.Enabled = False

                Dim _signup As New OTSMS.sms

                For j = 0 To MrbyStudentGrdView.Rows.Count - 1
                    Try

                        If MrbyStudentGrdView.Rows(j).Cells(0).Value = True Then

                            a = MessageTxtBx.Text.Replace("", MrbyStudentGrdView.Rows(j).Cells(4).Value.ToString.Substring(0, MrbyStudentGrdView.Rows(j).Cells(4).Value.ToString.IndexOf("")))

                            NumbersTxtBx.Text = MrbyStudentGrdView.Rows(j).Cells(5).Value

                            replystatus = SendWebSms(WebUserNameTxtBx.Text, WebPasswordTxtBx.Text, WebSenderNumberTxtBx.Text, NumbersTxtBx.Text, a.ToString)
                            replymsg = replystatus

                            ' Two reply values count as success; any other reply is shown in a
                            ' message box, and the loop waits until it is closed.
                            If replymsg = "" Then
                                SentCountLbl.Text = SentCountLbl.Text + 1
                            ElseIf replymsg = "" Then
                                SentCountLbl.Text = SentCountLbl.Text + 1
                            Else
                                MsgBox(replystatus.ToString)
                            End If
                            Application.DoEvents()
                        End If
                    Catch ex As Exception
                    End Try
                Next

                ExportRegistrBtn.Enabled = True
            End If

        Catch ex As Exception
            MsgBox("خطا در ثبت نام ")
        End Try
    End Sub

    Private Sub BckpRefreshBtn_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' The Registr table is refilled with the two picker dates, with .Date dropping their time
        ' parts.
        RegistrTableAdapter.Fill(ClubDataSet17.Registr, TafrixUntl.Value.Date, TarihAzUntl.Value.Date)

        For j = 0 To EmptyClassesGrdVIew.Rows.Count - 1

            ' Column 4 is rewritten by prefix: on the first match its first character is replaced
            ' by a new prefix, and the second check, which only prepends, runs only when the first
            ' fails.
            If EmptyClassesGrdVIew.Rows(j).Cells(4).Value.ToString.StartsWith("") Then
                EmptyClassesGrdVIew.Rows(j).Cells(4).Value = EmptyClassesGrdVIew.Rows(j).Cells(4).Value.ToString.Remove(0, 1)
                EmptyClassesGrdVIew.Rows(j).Cells(4).Value = "" & EmptyClassesGrdVIew.Rows(j).Cells(4).Value
            ElseIf EmptyClassesGrdVIew.Rows(j).Cells(4).Value.ToString.StartsWith("") Then
                EmptyClassesGrdVIew.Rows(j).Cells(4).Value = "" & EmptyClassesGrdVIew.Rows(j).Cells(4).Value
            End If

        Next

    End Sub

End Class
