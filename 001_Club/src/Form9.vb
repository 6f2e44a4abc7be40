' Updates a status label from SMS sent and failed events and a balance label from balance events,
' limits the phone box length by whether its text is numeric, and on closing hides the form, logs
' out the ComboBox5 entry, then saves the user settings.
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Private Sub Sms_MessageSent(ByVal sender As Object, ByVal message As String)
        SmsStatusLabel.Text = message
    End Sub

    ''' <summary>
    ''' Shares the status label with the sent handler, so the label shows whichever outcome arrived
    ''' last.
    ''' </summary>
    Private Sub Sms_MessageFailed(ByVal sender As Object, ByVal message As String)
        SmsStatusLabel.Text = message
    End Sub

    Private Sub Sms_BalanceReceived(ByVal sender As Object, ByVal message As String)
        SmsBalanceLabel.Text = message
    End Sub

    Private Sub PhoneTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' For example, "5551234" allows up to 15 characters, while "555-12" is not numeric and
        ' allows 11.
        If IsNumeric(PhoneTextBox.Text) Then
            PhoneTextBox.MaxLength = 15
        Else
            PhoneTextBox.MaxLength = 11
        End If
    End Sub

    Private Sub Form9_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        Try
            Me.Hide()
            ' A failed logout is written to the trace output and the save below still runs.
            CheckForm.LogOut(ComboBox5.Text)
        Catch ex As Exception
            System.Diagnostics.Trace.WriteLine(ex.ToString())
        End Try
        Me.UserSettings.Save(Me.SettingsFile)
    End Sub
End Class
