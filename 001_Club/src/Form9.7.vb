' Sends a bulk SMS to the checked rows of DgvSecondForm through one of three gateways, picked by
' the text of cmbupd. Choice 1 uses an OTSMS.sms object, choice 2 the SmsControl1 component and
' choice 3 the SendSms3 helper. Label3 counts the messages counted as sent, and PictureBox1 is
' hidden while the loop runs. A second handler reads the account balance into lblBalance through
' the same three routes, and isSending stops a send pass from starting while another is still
' running.
Imports System.Data.SqlClient
Imports System.Net.Dns
Imports System.IO.File
Imports OTSMS
Imports Microsoft.Reporting.WinForms

Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set when a send pass starts and cleared in its Finally block. A click that arrives during
    ''' Application.DoEvents therefore exits at once instead of starting a nested pass over the
    ''' grid.
    ''' </summary>
    Private isSending As Boolean


    ''' <summary>
    ''' Each row has its own Try, so a failing row is reported in a message box and the loop moves
    ''' on to the next row.
    ''' </summary>
    Private Sub btnupdateClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim smsText As Object
        Dim separators() As Char
        Dim numbers() As String
        Dim smsText1 As Object
        Dim result As String
        Dim status As Integer
        Dim smsText3 As Object
        Dim reply As Object
        If isSending Then Exit Sub
        isSending = True
        Try
            ' Under late binding the combo text is converted to a number before the comparison.
            ' Text that is not numeric throws, and the outer Catch handles it.
            If cmbupd.Text = 2 Then
                Try

                    ' The credentials are copied from the gateway-2 boxes on every click, so any
                    ' edits made since the last send take effect.
                    Me.SmsControl1.UserName = Me.txtUser2.Text
                    Me.SmsControl1.Password = Me.txtPass2.Text
                    Me.SmsControl1.Sender = Me.txtSender2.Text
                    ' Label3 doubles as the success counter. "0" plus 1 converts to the number 1
                    ' and is written back as "1", so each sent row bumps the displayed count.
                    Me.Label3.Text = 0
                    Me.PictureBox1.Visible = False
                    For h As Integer = 0 To DgvSecondForm.Rows.Count - 1
                        Try

                            ' Column 0 holds the checkbox, and only ticked rows are sent.
                            If DgvSecondForm.Rows(h).Cells(0).Value = True Then

                                ' The per-row text comes from the txtMessage template and the
                                ' values in cells 4 and 6 of the row.
                                smsText = Me.txtMessage.Text.Replace("", DgvSecondForm.Rows(h).Cells(4).Value.ToString().Substring(0, DgvSecondForm.Rows(h).Cells(4).Value.ToString().IndexOf(""))).ToString().Replace("", CStr(DgvSecondForm.Rows(h).Cells(6).Value))
                                Me.SmsControl1.Message = CStr(smsText)
                                Me.txtNumbers.Text = CStr(DgvSecondForm.Rows(h).Cells(5).Value)
                                separators = New Char() {","c}
                                ' The cell 5 value is split on commas, so "111,222" becomes two
                                ' recipients.
                                numbers = Me.txtNumbers.Text.Split(separators)
                                ' The list is cleared before AddRange so that numbers from the
                                ' previous row are not sent again.
                                Me.SmsControl1.Numbers.Clear()
                                Me.SmsControl1.Numbers.AddRange(numbers)
                                Me.SmsControl1.Send()
                                ' This is reached only if Send returns without throwing.
                                Me.Label3.Text = Me.Label3.Text + 1
                                ' Lets the form repaint the counter between rows, which is also
                                ' why the isSending guard is needed.
                                Application.DoEvents()
                                Me.SmsControl1.Numbers.Clear()

                            End If
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
                        End Try
                    Next
                    Me.PictureBox1.Visible = True

                Catch ex As Exception
                End Try


            ElseIf cmbupd.Text = 1 Then
                Try

                    ' A single gateway object is reused for every row in this pass.
                    Dim sms1 As New OTSMS.sms()

                    Me.Label3.Text = 0
                    Me.PictureBox1.Visible = False
                    For h As Integer = 0 To DgvSecondForm.Rows.Count - 1
                        Try

                            If DgvSecondForm.Rows(h).Cells(0).Value = True Then

                                smsText1 = Me.txtMessage.Text.Replace("", DgvSecondForm.Rows(h).Cells(4).Value.ToString().Substring(0, DgvSecondForm.Rows(h).Cells(4).Value.ToString().IndexOf(""))).ToString().Replace("", CStr(DgvSecondForm.Rows(h).Cells(6).Value))
                                Me.txtNumbers.Text = CStr(DgvSecondForm.Rows(h).Cells(5).Value)
                                result = ""
                                status = sms1.SendSms(Me.txtUser1.Text, Me.txtPass1.Text, Me.txtNumbers.Text, Me.txtSender1.Text, smsText1.ToString(), result)
                                ' Only a status of 1 counts as a success. Any other value leaves
                                ' the counter unchanged.
                                If status = 1 Then
                                    Me.Label3.Text = Me.Label3.Text + 1
                                End If
                                Application.DoEvents()
                            End If
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
                        End Try
                    Next
                    Me.PictureBox1.Visible = True

                Catch ex As Exception
                End Try


            ElseIf cmbupd.Text = 3 Then
                Try

                    Dim sms1 As New OTSMS.sms()

                    Me.Label3.Text = 0
                    Me.PictureBox1.Visible = False
                    For h As Integer = 0 To DgvSecondForm.Rows.Count - 1
                        Try

                            If DgvSecondForm.Rows(h).Cells(0).Value = True Then

                                smsText3 = Me.txtMessage.Text.Replace("", DgvSecondForm.Rows(h).Cells(4).Value.ToString().Substring(0, DgvSecondForm.Rows(h).Cells(4).Value.ToString().IndexOf(""))).ToString().Replace("", CStr(DgvSecondForm.Rows(h).Cells(6).Value))
                                Me.txtNumbers.Text = CStr(DgvSecondForm.Rows(h).Cells(5).Value)
                                reply = SendSms3(Me.txtUser3.Text, Me.txtPass3.Text, Me.txtSender3.Text, Me.txtNumbers.Text, smsText3.ToString())
                                If reply = "" Then
                                    Me.Label3.Text = Me.Label3.Text + 1
                                ElseIf reply = "" Then
                                    Me.Label3.Text = Me.Label3.Text + 1
                                End If
                                Application.DoEvents()

                            End If

                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
                        End Try

                    Next

                    Me.PictureBox1.Visible = True

                Catch ex As Exception
                End Try
            End If


        Catch ex As Exception


            MsgBox("")

        Finally
            ' Runs on success and on failure alike, so the guard never stays set.
            isSending = False
        End Try

    End Sub

    ''' <summary>
    ''' Empties the print text box.
    ''' </summary>
    Private Sub mnuprintinstant(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.txtPrint.Text = ""

    End Sub


    ''' <summary>
    ''' Uses the same cmbupd selector as the send handler and shows the balance for the chosen
    ''' gateway.
    ''' </summary>
    Private Sub btncfgClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            If cmbupd.Text = 2 Then
                Me.SmsControl2.UserName = Me.txtUser2.Text
                Me.SmsControl2.Password = Me.txtPass2.Text
                ' The balance for choice 2 is read through SmsControl2, not SmsControl1, using the
                ' gateway-2 credentials.
                Me.lblBalance.Text = CStr(Me.SmsControl2.GetBalance())

            ElseIf cmbupd.Text = 1 Then
                Dim msm As New OTSMS.sms()
                ' Creates a fresh gateway object on each click and passes the credentials directly
                ' to GetBalance.
                Me.lblBalance.Text = msm.GetBalance(Me.txtUser1.Text, Me.txtPass1.Text).ToString()

            ElseIf cmbupd.Text = 3 Then
                Me.lblBalance.Text = GetBalance3(Me.txtUser3.Text, Me.txtPass3.Text)
            End If

        Catch ex As Exception

            MsgBox("")
        End Try
    End Sub

End Class
