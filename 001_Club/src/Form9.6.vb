Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Private Sub txtMessage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Message is set first so the counts read next match the current text.
        Me.SmsControl1.Message = Me.txtMessage.Text
        Me.lblCharCount.Text = CStr(Me.SmsControl1.CharCount)
        Me.lblPartCount.Text = CStr(Me.SmsControl1.SmsCount)
        ' The limit is reset on every change. Text already longer than a new, lower limit is not
        ' cut.
        If Me.SmsControl1.CheckIfCharIsArabic(Me.txtMessage.Text) Then
            Me.txtMessage.MaxLength = 262
        Else
            Me.txtMessage.MaxLength = 484
        End If
    End Sub

    Private Sub btnLoadClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i, j As Integer
        ' Only the date parts are passed, so the range covers whole days.
        Me.classTableAdapter.Fill(Me.clubDataSet18._class, Me.dtpFrom.Value.Date, Me.dtpTo.Value.Date)

        For i = 0 To Me.DataGridView1.Rows.Count - 1
            Me.DataGridView1.Rows(i).Cells(0).Value = True
        Next

        For j = 0 To Me.DataGridView1.Rows.Count - 1
            If Me.DataGridView1.Rows(j).Cells(5).Value.ToString.StartsWith("") Then
                Me.DataGridView1.Rows(j).Cells(5).Value = Me.DataGridView1.Rows(j).Cells(5).Value.ToString.Remove(0, 1)
                Me.DataGridView1.Rows(j).Cells(5).Value = "" & Me.DataGridView1.Rows(j).Cells(5).Value
            ElseIf Me.DataGridView1.Rows(j).Cells(5).Value.ToString.StartsWith("") Then
                Me.DataGridView1.Rows(j).Cells(5).Value = "" & Me.DataGridView1.Rows(j).Cells(5).Value
            End If
        Next
    End Sub

    Private Sub btnTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.txtMessage.Text = ""
    End Sub

    Private Sub btnSent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Val yields 0 for empty or non-numeric text, so no branch runs and lblResult keeps
            ' its old text. Each channel reads its own message and number boxes.
            If Val(Me.txt_kind_send.Text) = 2 Then
                ' The second account's login; the result reaches lblResult through SendResult.
                Me.SmsControl1.UserName = Me.username1.Text
                Me.SmsControl1.Password = Me.password1.Text
                Me.SmsControl1.SenderName = Me.sender1.Text
                Me.SmsControl1.TelNumbers.Clear()
                Me.SmsControl1.TelNumbers.Add(Me.txtNumber.Text)
                Me.SmsControl1.Send()
            ElseIf Val(Me.txt_kind_send.Text) = 1 Then
                Dim chat As New OTSMS.sms
                Me.lblResult.Text = chat.Send(Me.txtmessage1.Text, Me.Cmbtel.Text).ToString
            ElseIf Val(Me.txt_kind_send.Text) = 3 Then
                Me.lblResult.Text = SendMessage(Me.txtmessage2.Text, Me.txtTel2.Text)
            End If
        Catch ex As Exception
            ' Every channel failure shows the same fixed box, and the exception detail is dropped.
            MsgBox("نتیجه ارسال پیام", MsgBoxStyle.OkOnly)
        End Try
    End Sub

    ' The third channel: the third account's login on the second SmsControl.
    Private Function SendMessage(ByVal message As String, ByVal tel As String) As String
        Me.SmsControl2.UserName = Me.TextBox3.Text
        Me.SmsControl2.Password = Me.TextBox8.Text
        Me.SmsControl2.SenderName = Me.TextBox9.Text
        Me.SmsControl2.Message = message
        Me.SmsControl2.TelNumbers.Clear()
        Me.SmsControl2.TelNumbers.Add(tel)
        Me.SmsControl2.Send()
        Return Me.lblResult.Text
    End Function

    Private Sub SmsControl_SendResult(ByVal sender As Object, ByVal ResultMsg As String) Handles SmsControl1.SendResult, SmsControl1.SendError, SmsControl2.SendResult, SmsControl2.SendError
        Me.lblResult.Text = ResultMsg
    End Sub
End Class
