' Sends a text message to each member row ticked in GridView1 through one of three SMS providers,
' chosen by the numeric value of Cbo_R_Form (1, 2 or 3); the same choice decides which credential
' boxes are read. cmdshow_Click loads the class rows and ticks them, cmdSend_Click shows the
' chosen provider's balance, and btn_export_Click builds one message per ticked row from the
' txt_MSG template. The template is filled from grid cells 4 and 6, the recipients come from cell
' 5, and lbl_SentCount counts the successes.
Imports System.Resources
Imports OTSMS
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Private Sub cmdUpdateSaleman_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Fills the class table for today's date only, then ticks column 0 on every row, so a send
    ''' right after loading goes to every member listed.
    ''' </summary>
    Private Sub cmdshow_Click(sender As Object, e As EventArgs)

        ClassTableAdapter.Fill(ClubDataSet18.[class], Date.Now.Date)
        For k As Integer = 0 To GridView1.Rows.Count - 1
            GridView1.Rows(k).Cells(0).Value = True
        Next
    End Sub

    ''' <summary>
    ''' Despite the button's name, this only reads the account balance. Val turns non-numeric combo
    ''' text into 0, which matches no branch, so nothing happens.
    ''' </summary>
    Private Sub cmdSend_Click(sender As Object, e As EventArgs)
        Try

            If Val(Cbo_R_Form.Text) = 2 Then
                SmsControl2.UserName = txt_UserName2.Text
                SmsControl2.Password = txt_Password2.Text
                txt_Balance.Text = CStr(SmsControl2.Balance)

            ElseIf Val(Cbo_R_Form.Text) = 1 Then
                Dim sms As New OTSMS.sms
                txt_Balance.Text = sms.GetBalance(txt_UserName1.Text, txt_Password1.Text).ToString()

            ElseIf Val(Cbo_R_Form.Text) = 3 Then
                txt_Balance.Text = GetSmsBalance(CStr(txt_UserName3.Text), CStr(txt_Password3.Text))
            End If
        Catch ex As Exception
            ' A failure in any provider branch, such as rejected credentials or no network, ends
            ' here with one decoded message box.
            MsgBox(DecodeString(142490))
        End Try

    End Sub

    Private Sub btn_export_Click(sender As Object, e As EventArgs)
        Try
            Dim namemem As Object
            Dim rrsmsOut As String
            Dim daleegmsg As Integer
            If Val(Cbo_R_Form.Text) = 2 Then

                Try
                    Dim bb As String()
                    Dim namm As Object

                    SmsControl1.UserName = txt_UserName2.Text
                    SmsControl1.Password = txt_Password2.Text
                    SmsControl1.Sender = txt_Sender2.Text
                    lbl_SentCount.Text = CStr(0)
                    ' The button stays disabled during the loop because Application.DoEvents lets
                    ' clicks through, and a second click would start another pass over the rows.
                    btn_export.Enabled = False
                    For k_2 As Integer = 0 To GridView1.Rows.Count - 1
                        Try
                            ' Only ticked rows are sent; the Object-to-Boolean comparison relies
                            ' on late binding.
                            If GridView1.Rows(k_2).Cells(0).Value = True Then
                                ' The placeholder in the template is replaced by the text in cell
                                ' 4 before the first separator. For example, if the separator
                                ' first appears at index 3, the first three characters are used.
                                ' If the separator is absent, IndexOf gives -1 and Substring
                                ' throws, so the catch below skips that row.
                                namm = txt_MSG.Text.Replace(DecodeString(142388), GridView1.Rows(k_2).Cells(4).Value.ToString.Substring(0, GridView1.Rows(k_2).Cells(4).Value.ToString.IndexOf(DecodeString(142394))))
                                ' The method whose name DecodeString(142400) yields is called
                                ' late-bound on the partly filled text, with a second decoded
                                ' string and cell 6's text; its result is the final message.
                                namm = CallByName(namm, DecodeString(142400), CallType.Method, DecodeString(141822), GridView1.Rows(k_2).Cells(6).Value.ToString())
                                SmsControl1.Message = CStr(namm)
                                txt_PN.Text = CStr(GridView1.Rows(k_2).Cells(5).Value)
                                Dim spl As Char() = {","c}
                                ' Cell 5 can hold several numbers separated by commas. For
                                ' example, "0501,0502" yields two recipients for one message.
                                bb = txt_PN.Text.Split(spl)
                                ' Numbers is cleared first so this send reaches only the current
                                ' row's numbers and none left from the previous row.
                                SmsControl1.Numbers.Clear()
                                SmsControl1.Numbers.AddRange(bb)
                                SmsControl1.Send()
                                ' The count rises whenever Send returns without throwing.
                                lbl_SentCount.Text = CStr(Val(lbl_SentCount.Text) + 1)
                                Application.DoEvents()
                                SmsControl1.Numbers.Clear()
                            End If
                        Catch ex As Exception

                        End Try
                    Next
                    btn_export.Enabled = True
                Catch ex As Exception

                End Try
            ElseIf Val(Cbo_R_Form.Text) = 1 Then
                Try
                    ' Provider 1 uses one sms instance for every row, passing the credentials on
                    ' each Send call.
                    Dim sms As New OTSMS.sms
                    lbl_SentCount.Text = CStr(0)
                    btn_export.Enabled = False
                    For k_2 As Integer = 0 To GridView1.Rows.Count - 1
                        Try
                            If GridView1.Rows(k_2).Cells(0).Value = True Then
                                namemem = txt_MSG.Text.Replace(DecodeString(142388), GridView1.Rows(k_2).Cells(4).Value.ToString.Substring(0, GridView1.Rows(k_2).Cells(4).Value.ToString.IndexOf(DecodeString(142394))))
                                namemem = CallByName(namemem, DecodeString(142400), CallType.Method, DecodeString(141822), GridView1.Rows(k_2).Cells(6).Value.ToString())
                                SmsControl1.Message = CStr(namemem)
                                txt_PN.Text = CStr(GridView1.Rows(k_2).Cells(5).Value)
                                Application.DoEvents()
                                rrsmsOut = DecodeString(142462)
                                daleegmsg = CInt(sms.Send(txt_UserName1.Text, txt_Password1.Text, txt_PN.Text, txt_Sender1.Text, namemem.ToString(), rrsmsOut))
                                ' Only a return value of 1 counts as sent; any other value leaves
                                ' the count unchanged with no notice.
                                If daleegmsg = 1 Then
                                    lbl_SentCount.Text = CStr(Val(lbl_SentCount.Text) + 1)
                                End If
                                Application.DoEvents()
                            End If
                        Catch ex As Exception

                        End Try
                    Next
                    btn_export.Enabled = True
                Catch ex As Exception

                End Try
            ElseIf Val(Cbo_R_Form.Text) = 3 Then
                Try
                    Dim sms_1 As New OTSMS.sms
                    Dim RrnamempCash As Object
                    Dim sendResult As Object
                    lbl_SentCount.Text = CStr(0)
                    btn_export.Enabled = False
                    For k_2 As Integer = 0 To GridView1.Rows.Count - 1
                        Try
                            If GridView1.Rows(k_2).Cells(0).Value = True Then
                                RrnamempCash = txt_MSG.Text.Replace(DecodeString(142388), GridView1.Rows(k_2).Cells(4).Value.ToString.Substring(0, GridView1.Rows(k_2).Cells(4).Value.ToString.IndexOf(DecodeString(142394))))
                                RrnamempCash = CallByName(RrnamempCash, DecodeString(142400), CallType.Method, DecodeString(141822), GridView1.Rows(k_2).Cells(6).Value.ToString())
                                SmsControl1.Message = CStr(RrnamempCash)
                                txt_PN.Text = CStr(GridView1.Rows(k_2).Cells(5).Value)
                                Application.DoEvents()
                                sendResult = SendSmsMessage(CStr(txt_UserName3.Text), CStr(txt_Password3.Text), CStr(txt_Sender3.Text), CStr(txt_PN.Text), RrnamempCash.ToString())
                                ' Either of the two decoded success replies counts as sent. Any
                                ' other reply opens a modal box for that row, which pauses the
                                ' loop until it is dismissed.
                                Select Case sendResult
                                    Case DecodeString(142484)
                                        lbl_SentCount.Text = CStr(Val(lbl_SentCount.Text) + 1)
                                    Case DecodeString(1768)
                                        lbl_SentCount.Text = CStr(Val(lbl_SentCount.Text) + 1)
                                    Case Else
                                        MsgBox(sendResult.ToString())
                                End Select
                                Application.DoEvents()
                            End If
                        Catch ex As Exception

                        End Try
                    Next
                    btn_export.Enabled = True
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
            MsgBox(DecodeString(142490))
        End Try
    End Sub

    Private Sub cash_Csh_Btn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btn_zakar_Click(sender As Object, e As EventArgs)
        ' Replaces whatever is in txt_MSG with a fixed decoded template.
        txt_MSG.Text = DecodeString(197764)
    End Sub
End Class
