Imports System.Net
Imports System.Text
Imports System.IO
Imports System.Text.RegularExpressions
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Private Sub btnSend_Click(ByVal a As Object, ByVal b As EventArgs)
        Try
            ' iGender.SelectedValue picks one of three ways of sending, 2, 1 or 3. Any other value
            ' sends nothing. Each branch resets tCount, fills the t* summary fields from the
            ' sender inputs and walks every grid row.
            If iGender.SelectedValue = 2 Then
                tCustomerName.Text = custName.Text
                tMobile.Text = TextBox16.Text
                tCity.Text = ComboBox18.Text
                ' Row 0 is always forced to checked, so the first row is sent even if the user did
                ' not tick it. An empty grid throws here, and the outer Catch shows the message
                ' box.
                dgList.Rows(0).Cells(0).Value = True
                ' tCount is reset on each click, but lCount is not reset in this method, so it
                ' keeps adding up across clicks.
                tCount.Text = 0
                lAll.Checked = False
                ' Each row has its own Try, so a failure on one row skips only that row and the
                ' loop goes on.
                For i As Integer = 0 To dgList.Rows.Count - 1
                    Try
                        If CType(dgList.Rows(i).Cells(0).Value, Boolean) = True Then
                            ' tCount.Text holds "0" after the reset, so VB turns it into a number
                            ' before adding 1 and stores the sum back as text.
                            tCount.Text = tCount.Text + 1
                            Dim a1 As String
                            a1 = tMobile.Text
                            Dim re() As String
                            Dim sa As String = a1
                            Dim re2 As String = ","
                            Dim array As Char() = re2.ToCharArray()
                            Dim y As New List(Of String)
                            ' Column 4 is split on commas, and each piece is sent as its own
                            ' message. For example, "0501,0502" gives two sendsms calls for this
                            ' row.
                            re = CType(Regex.Split(dgList(4, i).Value, re2), String())
                            For Each val As String In re

                                Dim o As New OTSMS.sms
                                Dim result As Integer
                                Dim vname As String
                                Dim vgender As String
                                Dim vcity As String
                                ' Columns 5, 2 and 3 give the name, city and gender values passed
                                ' with every message.
                                vname = dgList(5, i).Value.ToString
                                vcity = dgList(2, i).Value
                                vgender = dgList(3, i).Value.ToString
                                ' In this branch the sender number comes from TextBox16.Text, and
                                ' val is the single recipient number split out above.
                                result = o.sendsms(tUsername.Text, tPassword.Text, custName.Text, TextBox16.Text, tTitle.Text, val, vname, vcity, vgender, "1")

                                ' Only a return value of 1 counts as a success in lCount. Any
                                ' other result is ignored.
                                If result = 1 Then

                                    lCount.Text = CInt(lCount.Text) + 1


                                End If

                            Next

                        End If
                    Catch ex As Exception
                    Finally
                        ' The Finally runs for every row, checked or not, so 50 rows take at least
                        ' 5 seconds.
                        System.Threading.Thread.Sleep(100)
                    End Try
                Next

            ElseIf iGender.SelectedValue = 1 Then
                ' A single OTSMS.sms instance is reused for all rows in this branch.
                Dim o As New OTSMS.sms
                lAll.Checked = False
                Dim vname As String
                Dim vgender As String
                Dim vcity As String
                tCount.Text = 0
                tCustomerName.Text = custName.Text
                tMobile.Text = TextBox16.Text
                tCity.Text = ComboBox18.Text
                dgList.Rows(0).Cells(0).Value = True
                For i As Integer = 0 To dgList.Rows.Count - 1
                    Try
                        If CType(dgList.Rows(i).Cells(0).Value, Boolean) = True Then
                            tCount.Text = tCount.Text + 1
                            Dim result As Integer
                            vname = dgList(5, i).Value.ToString
                            vcity = dgList(2, i).Value
                            vgender = dgList(3, i).Value.ToString
                            ' Unlike branch 2, the whole column 4 value goes in one call without
                            ' splitting, and the sender is ComboBox8.Text instead of
                            ' TextBox16.Text.
                            result = o.sendsms(tUsername.Text, tPassword.Text, custName.Text, ComboBox8.Text, tTitle.Text, dgList(4, i).Value, vname, vcity, vgender, "1")

                            If result = 1 Then

                                lCount.Text = CInt(lCount.Text) + 1


                            End If

                        End If
                    Catch ex As Exception
                    Finally
                        System.Threading.Thread.Sleep(100)
                    End Try
                Next
            ElseIf iGender.SelectedValue = 3 Then
                Dim o As New OTSMS.sms
                lAll.Checked = False
                tCustomerName.Text = custName.Text
                tCount.Text = 0
                tMobile.Text = TextBox16.Text
                tCity.Text = ComboBox18.Text
                dgList.Rows(0).Cells(0).Value = True
                For i As Integer = 0 To dgList.Rows.Count - 1
                    Try
                        If CType(dgList.Rows(i).Cells(0).Value, Boolean) = True Then
                            tCount.Text = tCount.Text + 1
                            Dim result As Integer
                            Dim vname As String
                            Dim vgender As String
                            Dim vcity As String
                            vname = dgList(5, i).Value.ToString
                            vcity = dgList(2, i).Value
                            vgender = dgList(3, i).Value.ToString
                            ' tMobile.Text was just set to TextBox16.Text, so the sender matches
                            ' branch 2. Column 4 is again sent whole in one call.
                            Dim num As Object = tMobile.Text

                            result = o.sendsms(tUsername.Text, tPassword.Text, custName.Text, num, tTitle.Text, dgList(4, i).Value, vname, vcity, vgender, "1")

                            If result = 1 Then

                                lCount.Text = CInt(lCount.Text) + 1


                            End If

                        End If
                    Catch ex As Exception
                    Finally
                        System.Threading.Thread.Sleep(100)
                    End Try
                Next
            End If


        Catch ex As Exception
            ' Catches errors raised outside the per-row Try blocks, such as an empty grid or a
            ' failed SelectedValue comparison.
            MsgBox("خدمه الرسائل غير متوفره")
        End Try


    End Sub

    ''' <summary>
    ''' Keeps the length and part-count labels in step with the message text as the user types,
    ''' using whatever SmsControl1 reports.
    ''' </summary>
    Private Sub tTitle_TextChanged(ByVal a As Object, ByVal b As EventArgs)
        SmsControl1.Text = tTitle.Text
        lLength.Text = SmsControl1.Length
        lParts.Text = SmsControl1.Count
        ' The text-box limit depends on whether SmsControl1 finds Unicode characters in the text:
        ' 262 characters if it does, 484 if it does not.
        If SmsControl1.IsUnicode(tTitle.Text) Then
            tTitle.MaxLength = 262
        Else
            tTitle.MaxLength = 484
        End If
    End Sub

    Private Function getURLResult(ByVal caller As String, ByVal called As String, ByVal message As String, ByVal numbers As String, ByVal deviceId As String) As Object

        Const link As String = "http://www.otsv.net/api/smsout.aspx?class=sms&method_sendsms=SendSMS"
        ' Each value is URL-encoded and joined with a leading "&", because the base link already
        ' has a query string.
        Dim sms As String = "&caller=" & WebUtility.UrlEncode(caller) & "&called=" & WebUtility.UrlEncode(called) & "&message=" & WebUtility.UrlEncode(message) & "&numbers=" & WebUtility.UrlEncode(numbers) & "&deviceId=" & WebUtility.UrlEncode(Convert.ToString(deviceId))
        Dim parametersConcated As String = sms
        Dim result As String = Nothing
        Dim Str As Stream
        Dim resp As WebResponse
        ' The same parameter string is added to the URL and also written as the POST body.
        Dim req As WebRequest = WebRequest.Create(link & parametersConcated)
        req.Method = "POST"
        req.ContentType = "application/x-www-form-urlencoded"
        Dim byteArray As Byte() = System.Text.Encoding.UTF8.GetBytes(parametersConcated)
        req.ContentLength = byteArray.Length
        Str = req.GetRequestStream
        Str.Write(byteArray, 0, byteArray.Length)
        Str.Close()
        resp = req.GetResponse
        Str = resp.GetResponseStream
        Dim sr As StreamReader = New StreamReader(Str)
        result = sr.ReadToEnd
        ' DirectCast needs an HTTP response, which the http link gives. The status is read before
        ' the reader is closed.
        Dim status As String = DirectCast(resp, HttpWebResponse).StatusDescription
        sr.Close()
        Str.Close()
        resp.Close()
        ' If the response body is empty, the HTTP status description is returned instead.
        If Len(result) > 0 Then
            Return result
        Else
            Return status
        End If
    End Function

    ''' <summary>
    ''' Works like getURLResult but only sends caller and called. It wraps the stream writes and
    ''' reads in Try/Finally, so the request stream and response are closed even if a read or write
    ''' fails.
    ''' </summary>
    Private Function getURLBalance(ByVal caller As String, ByVal called As String) As String

        Const link As String = "http://www.otsv.net/api/smsout.aspx?class=sms&method_sendsms=chkbalance"

        Dim parametersConcated As String = "&caller=" & WebUtility.UrlEncode(caller) & "&called=" & WebUtility.UrlEncode(called)
        Dim result As String = Nothing
        Dim Str As Stream
        Dim resp As WebResponse
        Dim req As WebRequest = WebRequest.Create(link & parametersConcated)
        req.Method = "POST"
        req.ContentType = "application/x-www-form-urlencoded"
        Dim byteArray As Byte() = System.Text.Encoding.UTF8.GetBytes(parametersConcated)
        req.ContentLength = byteArray.Length
        Str = req.GetRequestStream
        Try
            Str.Write(byteArray, 0, byteArray.Length)
        Finally
            Str.Close()
        End Try
        resp = req.GetResponse
        Dim status As String = Nothing
        Try
            Str = resp.GetResponseStream
            Dim sr As StreamReader = New StreamReader(Str)
            result = sr.ReadToEnd
            status = DirectCast(resp, HttpWebResponse).StatusDescription
            sr.Close()
            Str.Close()
        Finally
            resp.Close()
        End Try
        ' Len treats Nothing as 0, so if the body is empty or was never read, the status text is
        ' returned.
        If Len(result) > 0 Then
            Return result
        Else
            Return status
        End If
    End Function

    Private Sub RadioButton3_CheckedChanged(ByVal a As Object, ByVal b As EventArgs)
        ' Acts only when the button becomes checked. Unchecking leaves iGender as it is.
        If RadioButton3.Checked Then
            iGender.Text = 3
        End If
    End Sub

    Private Sub btnBalance_Click(ByVal a As Object, ByVal b As EventArgs)
        ' Shows the raw server reply or the status text as it comes back. Request errors are not
        ' caught here and reach the caller of the event.
        MsgBox(getURLBalance(TextBox3.Text, ComboBox6.Text))
    End Sub

    Private Sub Label25_Click(ByVal a As Object, ByVal b As EventArgs)

    End Sub

    Private Sub Panel10_Paint(ByVal a As Object, ByVal b As EventArgs)

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal a As Object, ByVal b As LinkLabelLinkClickedEventArgs)
        ' Process.Start opens the address with the system's default handler for http links.
        System.Diagnostics.Process.Start("http://www.otsv.net/login.aspx")
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal a As Object, ByVal b As LinkLabelLinkClickedEventArgs)
        ' Opens a linked document the same way, through the default handler.
        System.Diagnostics.Process.Start("http://www.sms-la.net/upload/Custom/library/api-sendsms.docx")

    End Sub

End Class
