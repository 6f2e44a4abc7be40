' Sends a personalised SMS to each checked row of DataGridView1 through one of three delivery
' paths chosen by CmbMode, and gives three grids buttons that check or uncheck all their rows. For
' each checked row, the message is built from TxtMessage using values from cells 4 and 6. The
' phone number comes from cell 5 and is echoed into TxtNumero, and LblNbEnvoye counts the sends.
' Button11 is disabled while a send loop runs.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Imports SmsControl
Imports OTSMS

Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CmbMode.Text is compared as a number. Mode 2 sends through SmsControl1 with the login
    ''' fields, mode 1 through OTSMS.sms with the OT account fields, and mode 3 through
    ''' EnvoyerSmsWeb with the web account fields. Any other value sends nothing.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If CmbMode.Text = 2 Then
                Dim msg As Object
                Dim separateurs() As Char
                Dim numeros() As String

                ' The credentials and sender are set once on the shared control before the loop,
                ' so every row goes out with the same account.
                SmsControl1.UserName = TxtLogin.Text
                SmsControl1.Password = TxtMotPasse.Text
                SmsControl1.Sender = TxtExpediteur.Text
                ' LblNbEnvoye doubles as the counter. Its text plus 1 is added numerically, so
                ' three sent rows leave it at 3.
                LblNbEnvoye.Text = 0
                Button11.Enabled = False
                For i As Integer = 0 To DataGridView1.Rows.Count - 1
                    ' A failure on one row is caught and ignored here, so the loop moves on to the
                    ' next row and that row is not counted.
                    Try
                        ' Column 0 holds the check box that selects a row, and only checked rows
                        ' are sent.
                        If DataGridView1.Rows(i).Cells(0).Value = True Then
                            msg = TxtMessage.Text.Replace("", DataGridView1.Rows(i).Cells(4).Value.ToString.Substring(0, DataGridView1.Rows(i).Cells(4).Value.ToString.IndexOf(""))).ToString.Replace("", DataGridView1.Rows(i).Cells(6).Value)
                            SmsControl1.Message = msg
                            TxtNumero.Text = DataGridView1.Rows(i).Cells(5).Value
                            separateurs = New Char() {","c}
                            ' Cell 5 may hold several numbers separated by commas. For example,
                            ' "a,b" yields two recipients, yet the counter still rises by one for
                            ' that row.
                            numeros = TxtNumero.Text.Split(separateurs)
                            ' Clearing before adding keeps the previous row's numbers out of this
                            ' send.
                            SmsControl1.Recipients.Clear()
                            SmsControl1.Recipients.AddRange(numeros)
                            SmsControl1.Send()
                            LblNbEnvoye.Text = LblNbEnvoye.Text + 1
                            ' Lets the form repaint the counter and process events while the long
                            ' loop runs on the UI thread.
                            Application.DoEvents()
                            SmsControl1.Recipients.Clear()
                        End If
                    Catch ex As Exception
                    End Try
                Next
                Button11.Enabled = True
            ElseIf CmbMode.Text = 1 Then
                Dim sm As New OTSMS.sms
                Dim msg As Object
                Dim expediteur As String
                Dim idsms As Integer

                LblNbEnvoye.Text = 0
                Button11.Enabled = False
                For i As Integer = 0 To DataGridView1.Rows.Count - 1
                    Try
                        If DataGridView1.Rows(i).Cells(0).Value = True Then
                            msg = TxtMessage.Text.Replace("", DataGridView1.Rows(i).Cells(4).Value.ToString.Substring(0, DataGridView1.Rows(i).Cells(4).Value.ToString.IndexOf(""))).ToString.Replace("", DataGridView1.Rows(i).Cells(6).Value)
                            TxtNumero.Text = DataGridView1.Rows(i).Cells(5).Value
                            expediteur = ""
                            ' Only a return value of 1 is counted as a successful send. Any other
                            ' result leaves the counter unchanged.
                            idsms = sm.SendSms(TxtCompteOT.Text, TxtMotPasseOT.Text, TxtNumero.Text, TxtCleOT.Text, msg.ToString, expediteur)
                            If idsms = 1 Then
                                LblNbEnvoye.Text = LblNbEnvoye.Text + 1
                            End If
                            Application.DoEvents()
                        End If
                    Catch ex As Exception
                    End Try
                Next
                Button11.Enabled = True
            ElseIf CmbMode.Text = 3 Then
                Dim sm As New OTSMS.sms
                Dim msg As Object
                Dim reponse As Object

                LblNbEnvoye.Text = 0
                Button11.Enabled = False
                For i As Integer = 0 To DataGridView1.Rows.Count - 1
                    Try
                        If DataGridView1.Rows(i).Cells(0).Value = True Then
                            msg = TxtMessage.Text.Replace("", DataGridView1.Rows(i).Cells(4).Value.ToString.Substring(0, DataGridView1.Rows(i).Cells(4).Value.ToString.IndexOf(""))).ToString.Replace("", DataGridView1.Rows(i).Cells(6).Value)
                            TxtNumero.Text = DataGridView1.Rows(i).Cells(5).Value
                            ' The returned reply is compared against two expected texts, and a
                            ' match with either one counts the row as sent.
                            reponse = EnvoyerSmsWeb(TxtCompteWeb.Text, TxtMotPasseWeb.Text, TxtExpediteurWeb.Text, TxtNumero.Text, msg.ToString)
                            If reponse = "" Then
                                LblNbEnvoye.Text = LblNbEnvoye.Text + 1
                            ElseIf reponse = "" Then
                                LblNbEnvoye.Text = LblNbEnvoye.Text + 1
                            End If
                            Application.DoEvents()
                        End If
                    Catch ex As Exception
                    End Try
                Next
                Button11.Enabled = True
            End If
        Catch ex As Exception
            ' Reached when an error escapes the per-row handlers, for example when CmbMode.Text
            ' cannot be compared as a number. The whole send then ends with a message box.
            MsgBox("")
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Each selection button follows the same pattern on its own grid. Its current caption decides
    ''' whether column 0 is set to True or False on every row, and the caption is then rewritten.
    ''' </summary>
    Private Sub BtnSelection2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If BtnSelection2.Text = "" Then
            For i As Integer = 0 To DataGridView2.Rows.Count - 1
                DataGridView2.Rows(i).Cells(0).Value = True
            Next
            BtnSelection2.Text = ""
        Else
            For i As Integer = 0 To DataGridView2.Rows.Count - 1
                DataGridView2.Rows(i).Cells(0).Value = False
            Next
            BtnSelection2.Text = ""
        End If
    End Sub

    Private Sub BtnSelection3_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If BtnSelection3.Text = "" Then
            For i As Integer = 0 To DataGridView3.Rows.Count - 1
                DataGridView3.Rows(i).Cells(0).Value = True
            Next
            BtnSelection3.Text = ""
        Else
            For i As Integer = 0 To DataGridView3.Rows.Count - 1
                DataGridView3.Rows(i).Cells(0).Value = False
            Next
            BtnSelection3.Text = ""
        End If
    End Sub

    Private Sub BtnSelection1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If BtnSelection1.Text = "" Then
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(i).Cells(0).Value = True
            Next
            BtnSelection1.Text = ""
        Else
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(i).Cells(0).Value = False
            Next
            BtnSelection1.Text = ""
        End If
    End Sub

End Class
