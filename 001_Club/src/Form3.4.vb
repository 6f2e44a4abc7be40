' Sends an SMS through one of three providers and also loads a report filtered by name and date.
' The provider is picked by the mode value in cell 11 of the first settings-grid row, and all its
' settings come from fixed cell indices of that same row, so the grid must be filled before Send
' is clicked. The message is built from the message box, the member name, the parameter text and
' numbers read from checked members. SmsControl1 is shared: typing feeds its Message for live
' counts, mode 2 loads credentials and recipients into it, and both mode 2 and the error handler
' clear its TelNumbers.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Private Sub SendButton_Click(sender As Object, e As EventArgs) Handles SendButton.Click
        If Me.GroupComboBox.Text = "" Then
            MsgBox("")
        Else
            Try
                ' Mode 2 sends through SmsControl1 with credentials from cells 0 to 2. An empty
                ' grid, a null cell or a non-numeric mode makes CDbl or ToString throw, which
                ' lands in the Catch below.
                If CDbl(Me.SettingsDataGridView.Rows(0).Cells(11).Value.ToString()) = 2 Then
                    Me.SmsControl1.UserName = Me.SettingsDataGridView.Rows(0).Cells(0).Value.ToString()
                    Me.SmsControl1.Password = Me.SettingsDataGridView.Rows(0).Cells(1).Value.ToString()
                    Me.SmsControl1.SenderName = Me.SettingsDataGridView.Rows(0).Cells(2).Value.ToString()
                    Me.SentCountLabel.Text = CStr(0)
                    Me.SendButton.Enabled = False
                    ' Substring takes the member name up to the position IndexOf returns. If the
                    ' searched text is absent, IndexOf gives -1, Substring throws, and the Catch
                    ' reports the error.
                    Dim message As Object = Me.MessageTextBox.Text.Replace("", Me.MemberNameComboBox.Text.Trim().Substring(0, Me.MemberNameComboBox.Text.Trim().IndexOf("")))
                    ' Late-bound call through CallByName, passing the trimmed parameter text; the
                    ' result replaces message.
                    message = CallByName(message, "", CallType.Get, "", Me.ParamTextBox.Text.Trim())
                    Dim numbers As Object
                    Dim separators As Char()
                    Dim recipients As String()
                    ' For each checked item, InStr gives the 1-based position of marker and Mid
                    ' keeps what follows it. For example, row "AB:123" with marker ":" gives
                    ' position 3, so Mid(row, 4) returns "123". Concatenating onto numbers works
                    ' from Nothing because & treats Nothing as empty text.
                    For Each item As Object In Me.MembersCheckedListBox.CheckedItems
                        Dim row As String = CallByName(item, "", CallType.Get, "").ToString()
                        Dim marker As String = ""
                        Dim position As Integer = InStr(row, marker)
                        Dim number As String = Mid(row, position + Len(marker))
                        numbers = numbers & number & ""
                    Next
                    ' If no member is checked, numbers is still Nothing and numbers.ToString()
                    ' throws, so the send is abandoned in the Catch.
                    message = CallByName(message, "", CallType.Get, "", numbers.ToString())
                    Me.SmsControl1.Message = CStr(message)
                    separators = New Char() {","c}
                    ' Recipients come from the comma-separated numbers box, not from the checked
                    ' members. A trailing comma yields an empty entry.
                    recipients = Me.NumbersTextBox.Text.Split(separators)
                    Me.SmsControl1.TelNumbers.AddRange(recipients)
                    Me.SmsControl1.Send()
                    ' The counter was reset to "0" above, so after this single Send it always
                    ' reads 1: CDbl("0") + 1 = 1.
                    Me.SentCountLabel.Text = CStr(CDbl(Me.SentCountLabel.Text) + 1)
                    Me.StatusLabel.Text = "Saved"
                    MsgBox("Saved")
                    ' DoEvents lets the form repaint the labels before the method continues.
                    Application.DoEvents()
                    ' Clearing TelNumbers stops these recipients from being sent again by the next
                    ' AddRange.
                    Me.SmsControl1.TelNumbers.Clear()
                    Me.SendButton.Enabled = True
                ElseIf CDbl(Me.SettingsDataGridView.Rows(0).Cells(11).Value.ToString()) = 1 Then
                    Dim smsClient As New OTSMS.sms()
                    Me.SentCountLabel.Text = CStr(0)
                    Me.SendButton.Enabled = False
                    Dim message As Object = Me.MessageTextBox.Text.Replace("", Me.MemberNameComboBox.Text.Trim().Substring(0, Me.MemberNameComboBox.Text.Trim().IndexOf("")))
                    message = CallByName(message, "", CallType.Get, "", Me.ParamTextBox.Text.Trim())
                    Dim numbers As Object
                    Dim smsOption As String
                    Dim result As Integer
                    For Each item As Object In Me.MembersCheckedListBox.CheckedItems
                        Dim row As String = CallByName(item, "", CallType.Get, "").ToString()
                        Dim marker As String = ""
                        Dim position As Integer = InStr(row, marker)
                        Dim number As String = Mid(row, position + Len(marker))
                        numbers = numbers & number & ""
                    Next
                    message = CallByName(message, "", CallType.Get, "", numbers.ToString())
                    smsOption = ""
                    result = CInt(smsClient.SendSms(Me.SettingsDataGridView.Rows(0).Cells(8).Value.ToString(), Me.SettingsDataGridView.Rows(0).Cells(9).Value.ToString(), Me.NumbersTextBox.Text, Me.SettingsDataGridView.Rows(0).Cells(10).Value.ToString(), message.ToString(), smsOption))
                    If result = 1 Then
                        Me.SentCountLabel.Text = CStr(CDbl(Me.SentCountLabel.Text) + 1)
                        Me.StatusLabel.Text = "Saved"
                    End If
                    Application.DoEvents()
                ElseIf CDbl(Me.SettingsDataGridView.Rows(0).Cells(11).Value.ToString()) = 3 Then
                    Me.SentCountLabel.Text = CStr(0)
                    Me.SendButton.Enabled = False
                    Dim message As Object = Me.MessageTextBox.Text.Replace("", Me.MemberNameComboBox.Text.Trim().Substring(0, Me.MemberNameComboBox.Text.Trim().IndexOf("")))
                    message = CallByName(message, "", CallType.Get, "", Me.ParamTextBox.Text.Trim())
                    Dim numbers As Object
                    Dim marker As String
                    Dim position As Integer
                    For Each item As Object In Me.MembersCheckedListBox.CheckedItems
                        Dim row As String = CallByName(item, "", CallType.Get, "").ToString()
                        marker = ""
                        position = InStr(row, marker)
                        Dim number As String = Mid(row, position + Len(marker))
                        numbers = numbers & number & ""
                    Next
                    message = CallByName(message, "", CallType.Get, "", numbers.ToString())
                    Dim result As Object = SendWebServiceSms(Me.SettingsDataGridView.Rows(0).Cells(12).Value.ToString(), Me.SettingsDataGridView.Rows(0).Cells(13).Value.ToString(), Me.SettingsDataGridView.Rows(0).Cells(14).Value.ToString(), CStr(Me.NumbersTextBox.Text), message.ToString())
                    If result = "" Then
                        Me.SentCountLabel.Text = CStr(CDbl(Me.SentCountLabel.Text) + 1)
                        Me.StatusLabel.Text = "Saved"
                    ElseIf result = "" Then
                        Me.SentCountLabel.Text = CStr(CDbl(Me.SentCountLabel.Text) + 1)
                        Me.StatusLabel.Text = "Saved"
                    End If
                    Application.DoEvents()
                End If
                ' Re-enables the button for every mode, including a mode value that matched no
                ' branch and so sent nothing.
                Me.SendButton.Enabled = True
            Catch ex As Exception
                Me.SmsControl1.TelNumbers.Clear()
                Me.SendButton.Enabled = True
                MsgBox("Save Error")
            End Try
        End If
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub MessageTextBox_TextChanged(sender As Object, e As EventArgs) Handles MessageTextBox.TextChanged
        Me.SmsControl1.Message = Me.MessageTextBox.Text
        ' SmsCount and CharCount are read back from SmsControl1 after its Message is updated, so
        ' these labels follow every keystroke.
        Me.SmsCountLabel.Text = CStr(Me.SmsControl1.SmsCount)
        Me.CharCountLabel.Text = CStr(Me.SmsControl1.CharCount)
        ' Text that CheckIfCharIsArabic accepts gets the lower limit of 262 characters; any other
        ' text allows 484.
        If Me.SmsControl1.CheckIfCharIsArabic(Me.MessageTextBox.Text) Then
            Me.MessageTextBox.MaxLength = 262
        Else
            Me.MessageTextBox.MaxLength = 484
        End If
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub NumericUpDown1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub MembersCheckedListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MembersCheckedListBox.SelectedIndexChanged
        Dim selectedIndex As Integer
        Dim lastIndex As Integer
        Dim i As Integer
        selectedIndex = Me.MembersCheckedListBox.SelectedIndex
        ' SelectedIndex is -1 when nothing is selected, and then the check states are left as they
        ' are.
        If selectedIndex <> -1 Then
            lastIndex = Me.MembersCheckedListBox.Items.Count - 1
            For i = 0 To lastIndex
                ' Every item is unchecked first, so selecting an item leaves it as the only
                ' checked one. The send loop then reads just that member.
                Me.MembersCheckedListBox.SetItemCheckState(i, CheckState.Unchecked)
            Next
            Me.MembersCheckedListBox.SetItemCheckState(selectedIndex, CheckState.Checked)
        End If
    End Sub

    Sub Fill_Form3()
        Dim reportDataSource As Microsoft.Reporting.WinForms.ReportDataSource
        Try
            ' Reset clears the earlier data sources, so the Add below doesn't stack a duplicate
            ' source on each call.
            Me.VarzeshReportViewer.Reset()
            reportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
            reportDataSource.Name = ""
            reportDataSource.Value = Me.finger1BindingSource
            Me.VarzeshReportViewer.LocalReport.DataSources.Add(reportDataSource)
            Me.VarzeshReportViewer.LocalReport.ReportEmbeddedResource = " "
            ' The fill is filtered by the name box and by the picker's date with its time part
            ' dropped, so any time chosen that day gives the same rows.
            Me.finger1TableAdapter.Fill(Me.clubDataSet61.finger1, Me.nameComboBox.Text, Me.DateTimePicker1.Value.Date)
            Me.VarzeshReportViewer.RefreshReport()
            ' Parameters and totals are set after the refresh, once the table holds the filtered
            ' rows; any failure here is shown with its exception message.
            SetReportParameters(Me.VarzeshReportViewer.LocalReport)
            RefreshTotals()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
