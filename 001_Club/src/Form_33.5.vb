' Prints a list of page streams as metafiles and sends SMS messages through one of three providers
' picked by a numeric code in the selected grid row. Print resets the page index and wires the
' PrintPage handler. The handler then draws one stream per call until the list is used up.
' btntel_Click builds the message from the form's text boxes and the checked list items, then
' sends it through the oSmsDll component, an OTSMS.sms object or SendHttpSms. UpdateMessageLength
' and CheckOnlySelected keep the message counters and the checked list in step with user input.
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports System.Net
Imports System.Text

Partial Public Class Form_33
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index of the next page stream to draw; Print sets it to zero and each PrintPage call
    ''' advances it by one.
    ''' </summary>
    Private currentPageIndex As Integer
    ''' <summary>
    ''' One stream per printed page, each read as a Metafile; Print refuses to start when this is
    ''' Nothing or empty.
    ''' </summary>
    Private reportPageSetup As IList(Of System.IO.Stream)
    Private reportPrintDocument As System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' Runs once per printed page, drawing the stream at currentPageIndex across the whole sheet.
    ''' </summary>
    Private Sub reportPrintDocument_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Using pageImage As New Metafile(reportPageSetup(currentPageIndex))
                ' The Graphics origin sits at the printable area's corner, so subtracting the hard
                ' margins moves the rectangle back to the sheet's edge; with a 15-unit hard margin
                ' X and page left 0, the rectangle starts at -15.
                Dim adjustedRect As New Rectangle(ev.PageBounds.Left - CInt(ev.PageSettings.HardMarginX), _
                                                  ev.PageBounds.Top - CInt(ev.PageSettings.HardMarginY), _
                                                  ev.PageBounds.Width, _
                                                  ev.PageBounds.Height)
                ' The white fill gives transparent parts of the metafile a white background.
                ev.Graphics.FillRectangle(Brushes.White, adjustedRect)
                ev.Graphics.DrawImage(pageImage, adjustedRect)
            End Using
            currentPageIndex += 1
            ' With 3 streams, the third call leaves the index at 3 and 3 < 3 is false, so the
            ' print loop ends.
            ev.HasMorePages = (currentPageIndex < reportPageSetup.Count)
        Catch ex As Exception
            ' An error before HasMorePages is set leaves it at its default of False, so the job
            ' stops after the message.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Print()
        Try
            If Me.reportPageSetup Is Nothing Then
                Throw New Exception("ไม่มีไฟล์ XML สำหรับพิมพ์งาน")
            End If
            If Me.reportPageSetup.Count = 0 Then
                Throw New Exception("ไม่มีไฟล์ XML สำหรับพิมพ์งาน")
            End If

            If Me.reportPrintDocument.PrinterSettings.IsValid Then
                ' Removing the handler before adding it keeps repeated Print calls from attaching
                ' it twice, which would advance the index twice per page event.
                RemoveHandler Me.reportPrintDocument.PrintPage, AddressOf reportPrintDocument_PrintPage
                AddHandler Me.reportPrintDocument.PrintPage, AddressOf reportPrintDocument_PrintPage
                ' Each job restarts from the first stream.
                Me.currentPageIndex = 0
                Me.reportPrintDocument.Print()
            Else
                Throw New Exception("ไม่มีเครื่องพิมพ์")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cell 11 of the selected row picks the provider: 2 uses oSmsDll, 1 uses OTSMS.sms and 3 posts
    ''' over HTTP. Any other value sends nothing and only re-enables btnOK. With no row selected,
    ''' SelectedRows(0) throws and the Catch reports it.
    ''' </summary>
    Private Sub btntel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            If CDbl(DataGridView1.SelectedRows(0).Cells(11).Value.ToString) = 2 Then
                ' Cells 0 to 2 hold this provider's user name, password and sender.
                oSmsDll.UserName = DataGridView1.SelectedRows(0).Cells(0).Value.ToString
                oSmsDll.Password = DataGridView1.SelectedRows(0).Cells(1).Value.ToString
                oSmsDll.Sender = DataGridView1.SelectedRows(0).Cells(2).Value.ToString
                lblNum.Text = 0
                btnOK.Enabled = False

                Dim strMessage As Object = tbSMS.Text.Replace("", Trim(txtName.Text).Substring(0, Trim(txtName.Text).IndexOf("")))
                Dim names As Object = ""
                Dim firstName As String
                For Each lg As Object In cblruam.CheckedItems
                    Dim itemText As String = lg.Item("").ToString
                    Dim key As String = "firstname"
                    ' InStr is 1-based, so for "xfirstnameAnn" pos is 2 and Mid starts at 2 + 9 =
                    ' 11, giving "Ann".
                    Dim pos As Integer = InStr(itemText, key)
                    firstName = Mid(itemText, pos + Len(key))
                    names = names & firstName & ""
                Next
                strMessage = strMessage.Replace("", names.ToString)

                oSmsDll.Message = CStr(strMessage)
                ' "0811,0822" becomes two recipients; the parts are not trimmed.
                Dim numbers() As String = cbto.Text.Split(","c)
                ' Clearing first keeps recipients from an earlier send out of this one.
                oSmsDll.Recipients.Clear()
                oSmsDll.Recipients.AddRange(numbers)
                oSmsDll.Send()

                ' VB converts "0" + 1 numerically, so the label shows 1 after a successful send.
                lblNum.Text = CStr(lblNum.Text + 1)

                TextBox5.Text = "ส่ง SMS เสร็จเรียบร้อย"
                MsgBox("ส่ง SMS เสร็จเรียบร้อย")
                Call tolink()
                oSmsDll.Recipients.Clear()
                btnOK.Enabled = True

            ElseIf CDbl(DataGridView1.SelectedRows(0).Cells(11).Value.ToString) = 1 Then

                Dim sms As New OTSMS.sms()
                lblNum.Text = 0
                btnOK.Enabled = False

                Dim strMessage1 As Object = tbSMS.Text.Replace("", Trim(txtName.Text).Substring(0, Trim(txtName.Text).IndexOf("")))
                Dim names1 As Object = ""
                Dim firstName1 As String
                For Each lg1 As Object In cblruam.CheckedItems
                    Dim itemText1 As String = lg1.Item("").ToString
                    Dim key1 As String = "firstname"
                    Dim pos1 As Integer = InStr(itemText1, key1)
                    firstName1 = Mid(itemText1, pos1 + Len(key1))
                    names1 = names1 & firstName1 & ""
                Next
                strMessage1 = strMessage1.Replace("", names1.ToString)

                ' Cells 8 to 10 feed this provider, and a return value of 1 counts as sent; any
                ' other value shows nothing, leaving the counter at 0.
                Dim rest As Integer = sms.sendmessageall(DataGridView1.SelectedRows(0).Cells(8).Value.ToString, DataGridView1.SelectedRows(0).Cells(9).Value.ToString, cbto.Text, DataGridView1.SelectedRows(0).Cells(10).Value.ToString, strMessage1.ToString, "")

                If rest = 1 Then
                    lblNum.Text = CStr(lblNum.Text + 1)

                    TextBox5.Text = "ส่ง SMS เสร็จเรียบร้อย"
                    MsgBox("ส่ง SMS เสร็จเรียบร้อย")
                End If
                Call tolink()

            ElseIf CDbl(DataGridView1.SelectedRows(0).Cells(11).Value.ToString) = 3 Then
                lblNum.Text = 0
                btnOK.Enabled = False

                Dim strMessage3 As Object = tbSMS.Text.Replace("", Trim(txtName.Text).Substring(0, Trim(txtName.Text).IndexOf("")))
                ' Cells 12 to 14 supply the HTTP provider's app id, user id and password.
                Dim resstatus As Object = SendHttpSms(DataGridView1.SelectedRows(0).Cells(12).Value.ToString, DataGridView1.SelectedRows(0).Cells(13).Value.ToString, DataGridView1.SelectedRows(0).Cells(14).Value.ToString, cbto.Text, strMessage3.ToString)

                ' Only the two recognised response strings count as sent; any other text leaves
                ' the counter at 0.
                If resstatus = "เครดิตเต็ม" Then
                    lblNum.Text = CStr(lblNum.Text + 1)
                    TextBox5.Text = "ส่ง SMS เสร็จเรียบร้อย"
                ElseIf resstatus = "ส่ง SMS" Then
                    lblNum.Text = CStr(lblNum.Text + 1)
                    TextBox5.Text = "ส่ง SMS เสร็จเรียบร้อย"
                End If
                Call tolink()
            End If
            ' This re-enables the button after every branch, including codes that match none.
            btnOK.Enabled = True

        Catch ex As Exception
            btnOK.Enabled = True
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub linkall(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The text is loaded into oSmsDll only to read its character and message counts. The length
    ''' limit is smaller when the text needs Unicode.
    ''' </summary>
    Private Sub UpdateMessageLength(ByVal sender As System.Object, ByVal e As System.EventArgs)
        oSmsDll.Message = tbSMS.Text
        txtfull.Text = CStr(oSmsDll.CharCount)
        txtSong.Text = CStr(oSmsDll.SmsCount)
        If oSmsDll.IsUnicode(tbSMS.Text) Then
            tbSMS.MaxLength = 262
        Else
            tbSMS.MaxLength = 484
        End If
    End Sub

    Private Sub cballcell(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub etContacter(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' This makes the checked list behave as single-choice: everything is unchecked, then only the
    ''' selected item is checked.
    ''' </summary>
    Private Sub CheckOnlySelected(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For y As Integer = 0 To cblruam.Items.Count - 1
            cblruam.SetItemCheckState(y, CheckState.Unchecked)
        Next
        cblruam.SetItemCheckState(cblruam.SelectedIndex, CheckState.Checked)
    End Sub

    ''' <summary>
    ''' The encoded field string is sent both as the URL query and as the POST body. The response
    ''' body is returned, or the HTTP status description when the body is empty.
    ''' </summary>
    Private Function SendHttpSms(ByVal appId As String, ByVal userId As String, ByVal password As String, ByVal mobile As String, ByVal message As String) As Object
        Dim result As Object
        Dim strFullData As String
        Dim stream As Stream = Nothing
        Dim response As WebResponse = Nothing
        Dim responseText As String

        ' Every field except mobile is URL-encoded, so the comma-separated numbers pass through as
        ' typed.
        strFullData = "appId=" & WebUtility.UrlEncode(appId) & "&userId=" & WebUtility.UrlEncode(userId) & "&password=" & WebUtility.UrlEncode(password) & "&mobile=" & mobile & "&message=" & WebUtility.UrlEncode(Trim(message))

        Dim serviceUrl As String = ""
        Dim req As WebRequest = WebRequest.Create(serviceUrl & strFullData)
        req.Method = "POST"
        ' ContentLength must equal the number of bytes written, so it comes from the same encoded
        ' array.
        Dim bytefulldata() As Byte = Encoding.Default.GetBytes(strFullData)
        req.ContentType = ""
        req.ContentLength = bytefulldata.Length
        Dim srResp As StreamReader = Nothing
        Try
            stream = req.GetRequestStream()
            stream.Write(bytefulldata, 0, bytefulldata.Length)
            ' Closing the request stream finishes the body before GetResponse is called.
            stream.Close()
            response = req.GetResponse()

            stream = response.GetResponseStream()
            srResp = New StreamReader(stream)
            responseText = srResp.ReadToEnd
        Finally
            If srResp IsNot Nothing Then srResp.Close()
            If stream IsNot Nothing Then stream.Close()
            If response IsNot Nothing Then response.Close()
        End Try

        If Len(responseText) > 0 Then
            result = responseText
        Else
            result = CType(response, HttpWebResponse).StatusDescription
        End If
        Return result
    End Function

End Class
