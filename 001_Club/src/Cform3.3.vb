' Sends one message from the form through one of three routes chosen by cell 11 of the first dgSMS
' row. The routes hand the text and numbers to Form3_In, call OTSMS.sms.SendMms with settings from
' cells 8 to 10, or post to an HTTP gateway through SendGatewaySms with cells 12 to 14. Each route
' builds the text from txtContent, cboSender and txtSignature plus numbers from the checked
' lbSendlist entries. Each route also resets NgNbr, disables btnSend while working and calls
' unreadOnlytxt afterwards. txtContent_TextChanged keeps Form3_In and the SV and ND labels in step
' with the typed text, and btnSelectOne_Click narrows the checked list to one entry.
Imports System.Data.SqlClient
Imports System.Text
Imports System.IO
Imports System.Net
Imports System.Data.OleDb

Imports OTSMS.sms


Partial Public Class Cform3
    Inherits Form

    Private Sub btnSend_Click(ByVal sender As Object, ByVal e As EventArgs)
            Try
                ' The cell text is compared as a number, so "2" matches 2. Any value other than 1,
                ' 2 or 3 sends nothing and only reaches the re-enable at the end. An empty grid or
                ' a null cell throws and lands in the Catch.
                If dgSMS.Rows(0).Cells(11).Value.ToString() = 2 Then
                    ' Cells 0, 1 and 2 of the first row are copied into Form3_In so this route
                    ' uses the grid's settings.
                    Form3_In.Num = dgSMS.Rows(0).Cells(0).Value.ToString()
                    Form3_In.Content = dgSMS.Rows(0).Cells(1).Value.ToString()
                    Form3_In.Addsend = dgSMS.Rows(0).Cells(2).Value.ToString()


                    ' NgNbr counts successful sends for this click. The later NgNbr.Text + 1 turns
                    ' "0" into a number, so the label shows 1 after a send.
                    NgNbr.Text = 0


                    ' Disabled so a second click cannot start another send; the normal end and the
                    ' Catch both enable it again.
                    btnSend.Enabled = False

                    Dim message As Object = txtContent.Text.Replace("", Trim(cboSender.Text).Substring(0, Trim(cboSender.Text).IndexOf("")))
                    message = message.Replace("", Trim(txtSignature.Text))

                    Dim numbers As Object
                    Dim number As String
                    ' For each checked entry, Mid starts just past the marker's first occurrence,
                    ' so only the text after it is appended to numbers.
                    For Each item As Object In lbSendlist.CheckedItems
                        Dim line As String = item.Item("").ToString()
                        Dim marker As String = ""
                        Dim position As Integer = InStr(line, marker, CompareMethod.Binary)
                        number = Mid(line, position + Len(marker))
                        numbers = numbers & number & ""
                    Next
                    ' With no checked entries, numbers stays Nothing, so ToString raises and
                    ' control goes to the Catch.
                    message = message.Replace("", numbers.ToString())

                    Form3_In.Message = CStr(message)

                    Dim separator As Char() = New Char() {","c}
                    ' "0901,0902" gives two entries. Spaces around the commas are kept, since only
                    ' the comma splits.
                    Dim abc As String() = txtNumbers.Text.Split(separator)

                    ' The list is cleared before it is refilled and again after the send, so
                    ' numbers from an earlier click are never carried into addPhoneNumber.
                    Form3_In.PhoneNumbers.Clear()
                    Form3_In.PhoneNumbers.AddRange(abc)
                    Form3_In.addPhoneNumber()

                    NgNbr.Text = NgNbr.Text + 1
                    lblStatus.Text = "Gửi tin nhắn thành công"
                    MsgBox("Gửi tin nhắn thành công")
                    unreadOnlytxt()
                    Form3_In.PhoneNumbers.Clear()
                    btnSend.Enabled = True
                ElseIf dgSMS.Rows(0).Cells(11).Value.ToString() = 1 Then
                    ' A new OTSMS.sms is created on every click in this route, and no state is
                    ' kept between sends.
                    Dim xinchao As OTSMS.sms = New OTSMS.sms()
                    NgNbr.Text = 0
                    btnSend.Enabled = False

                    Dim message As Object = txtContent.Text.Replace("", Trim(cboSender.Text).Substring(0, Trim(cboSender.Text).IndexOf("")))
                    message = message.Replace("", Trim(txtSignature.Text))

                    Dim numbers As Object
                    Dim number As String
                    For Each item As Object In lbSendlist.CheckedItems
                        Dim line As String = item.Item("").ToString()
                        Dim marker As String = ""
                        Dim position As Integer = InStr(line, marker, CompareMethod.Binary)
                        number = Mid(line, position + Len(marker))
                        numbers = numbers & number & ""
                    Next
                    message = message.Replace("", numbers.ToString())

                    Dim validityPeriod As String = "1"
                    ' The raw txtNumbers text is passed unsplit, and the validity is fixed at "1"
                    ' rather than read from the grid.
                    Dim result As Integer = xinchao.SendMms(dgSMS.Rows(0).Cells(8).Value.ToString(), dgSMS.Rows(0).Cells(9).Value.ToString(), txtNumbers.Text, dgSMS.Rows(0).Cells(10).Value.ToString(), message.ToString(), validityPeriod)
                    ' Only a result of 1 updates the counter and status. Any other value leaves
                    ' them unchanged and shows no failure message.
                    If result = 1 Then

                        NgNbr.Text = NgNbr.Text + 1
                        lblStatus.Text = "Gửi tin nhắn thành công"
                        MsgBox("Gửi tin nhắn thành công")
                    End If
                    unreadOnlytxt()

                ElseIf dgSMS.Rows(0).Cells(11).Value.ToString() = 3 Then

                    Dim xinchao As OTSMS.sms = New OTSMS.sms()

                    NgNbr.Text = 0
                    btnSend.Enabled = False

                    Dim message As Object = txtContent.Text.Replace("", Trim(cboSender.Text).Substring(0, Trim(cboSender.Text).IndexOf("")))
                    message = message.Replace("", Trim(txtSignature.Text))

                    Dim numbers As Object
                    Dim number As String
                    For Each item As Object In lbSendlist.CheckedItems
                        Dim line As String = item.Item("").ToString()
                        Dim marker As String = ""
                        Dim position As Integer = InStr(line, marker, CompareMethod.Binary)
                        number = Mid(line, position + Len(marker))
                        numbers = numbers & number & ""
                    Next
                    message = message.Replace("", numbers.ToString())

                    ' Gateway credentials come from cells 12 and 13, the validity from cell 14. A
                    ' WebException from a failed HTTP status ends up in the Catch.
                    Dim result As Object = SendGatewaySms(dgSMS.Rows(0).Cells(12).Value.ToString(), dgSMS.Rows(0).Cells(13).Value.ToString(), message.ToString(), txtNumbers.Text, dgSMS.Rows(0).Cells(14).Value.ToString())

                    ' The result is the response body or the status text. Any reply other than
                    ' "success" or "ERROR" leaves lblStatus as it was.
                    If result = "success" Then
                        NgNbr.Text = NgNbr.Text + 1
                        lblStatus.Text = "Gửi tin nhắn thành công"
                    ElseIf result = "ERROR" Then
                        lblStatus.Text = "Gửi tin nhắn thất bại"
                    End If

                    unreadOnlytxt()

                End If

                btnSend.Enabled = True
            Catch ex As Exception
                ' Failures from the grid, the text handling or any send call all share this
                ' message and re-enable the button.
                btnSend.Enabled = True
                MsgBox("Không lấy dữ liệu được từ SQL Server")
            End Try

    End Sub


    Private Sub UnusedHandler1(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Runs on every edit, so Form3_In.Message always mirrors the box before a send reads it.
    ''' </summary>
    Private Sub txtContent_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        Form3_In.Message = txtContent.Text
        SV.Text = Form3_In.NumofSend
        ND.Text = Form3_In.NumofUnread


        ' When CheckUnicode is true the limit drops to 262, otherwise it is 484. MaxLength limits
        ' further typing and does not cut text already in the box.
        If Form3_In.CheckUnicode(txtContent.Text) Then

            txtContent.MaxLength = 262
        Else

            txtContent.MaxLength = 484


        End If

    End Sub


    Private Sub UnusedHandler2(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub UnusedHandler3(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
    ''' <summary>
    ''' With three entries and index 1 selected, all three are unchecked and then only index 1 is
    ''' checked. With no selection, nothing changes.
    ''' </summary>
    Private Sub btnSelectOne_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim selectedIndex As Integer
        Dim maxIndex As Integer
        selectedIndex = lbSendlist.SelectedIndex
        If selectedIndex = -1 Then
            Exit Sub
        End If
        maxIndex = lbSendlist.Items.Count - 1
        For i As Integer = 0 To maxIndex
            lbSendlist.SetItemCheckState(i, CheckState.Unchecked)
        Next
        lbSendlist.SetItemCheckState(selectedIndex, CheckState.Checked)
    End Sub

    ''' <summary>
    ''' The caller passes the message text as contacts and the number text as provider. Through the
    ''' positional mapping, the message reaches the message field and the numbers reach the contacts
    ''' field.
    ''' </summary>
    Private Function SendGatewaySms(ByVal maThamChieu As String, ByVal accesscode As String, ByVal contacts As String, ByVal provider As String, ByVal Validity As String) As Object
        Dim result As Object
        Dim data As String
        Dim postStream As Stream
        Dim Response As WebResponse
        Dim strId As String

        ' Values fill the fields by position, not by name. Every value is URL encoded.
        data = "cmd=sendmsg&productId=" & WebUtility.UrlEncode(maThamChieu) & "&accesscode=" & WebUtility.UrlEncode(accesscode) & "&message=" & WebUtility.UrlEncode(contacts) & "&contacts=" & WebUtility.UrlEncode(provider) & "&validity=" & WebUtility.UrlEncode(Trim(Validity))

        ' Create a new WebRequest object from the address.
        Dim Request As WebRequest = WebRequest.Create("https://www.sendit.vn/gateway/smsapi.jsp?" & data)

        ' Set the Method property of the Request object to POST.
        Request.Method = "POST"

        ' Convert the POST data to a byte array.
        Dim byteData() As Byte = System.Text.Encoding.ASCII.GetBytes(data)

        ' Set the ContentType property of the WebRequest.
        Request.ContentType = "application/x-www-form-urlencoded"

        ' Set the ContentLength property of the WebRequest.
        Request.ContentLength = byteData.Length

        ' Get the request stream.
        Response = Nothing
        ' The request stream is opened before the Try, so the Finally covers only the write and
        ' read steps that follow.
        postStream = Request.GetRequestStream()
        Try

        ' Write the data to the request stream.
        postStream.Write(byteData, 0, byteData.Length)

        ' Close the Stream object.
        postStream.Close()

        ' Get the response.
        Response = Request.GetResponse()

        ' Get the stream containing all content returned by the requested server.
        postStream = Response.GetResponseStream()

        ' Open the stream using a StreamReader for easy access.
        Dim myStreamReader As StreamReader = New StreamReader(postStream)

        ' Read the content fully up to the end.
        strId = myStreamReader.ReadToEnd()
        myStreamReader.Close()

        ' A non-empty body is returned as it stands. An empty body falls back to the HTTP status
        ' description, such as "OK".
        If Len(strId) > 0 Then
            result = strId
        Else
            result = DirectCast(Response, HttpWebResponse).StatusDescription
        End If
        Finally
            ' Clean up the streams and the response.
            postStream.Close()
            ' By this point postStream holds the response stream, so this closes the reader's
            ' source. The response is closed only if GetResponse returned.
            If Response IsNot Nothing Then Response.Close()
        End Try
        ' Returns the reply text that btnSend_Click compares against "success" and "ERROR".
        Return result
    End Function

End Class
