' Exports the scan codes listed in DataSet111.aliReports for the client typed in txtclient to an
' Excel attendance sheet. It then shows a local report and may call a4. Button3_Click runs as a
' small state machine: CO picks the step on each pass, and the loop ends when CO becomes 3, or the
' method returns from state 1. The normal order is 10 (check the input), 5 (collect codes into
' AR), 6 and 8 (confirm), then 7 (insert rows and show the report). States 4 and 2 clear the list
' through btnremoveitems before leaving, and AR and answer carry values between states.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports SmsControl


Partial Public Class Form3
    Inherits System.Windows.Forms.Form


    Private Sub Button3_Click(sender As Object, e As EventArgs)
        Dim AR As String

        Dim status As Integer
        Dim answer As Integer
        ' Starting at 10 makes the input check the first step, and each case sets CO before the
        ' next pass.
        Dim CO As Integer = 10
        While CO <> 3
            Select Case CO
                Case 10
                    If txtclient.Text = "" Then
                        MsgBox("مقداری برای فیلتر وارد نشده است !", MsgBoxStyle.Exclamation, "هشدار")
                        CO = 4
                    Else
                        CO = 5
                    End If

                Case 4
                    btnremoveitems(Button2, "")
                    CO = 11

                Case 5
                    For Each myrow As DataRow In DataSet111.aliReports.Rows
                        ' status is set only inside the loop, so an empty aliReports table leaves
                        ' it 0 and sends the code through the warning to state 2.
                        status = 1
                        Dim code As String = myrow.Item("ScanCode").ToString

                        Dim n As String = "_A"
                        Dim ab As Integer

                        ab = InStr(code, n)
                        Dim S As String

                        ' InStr is 1-based and gives 0 when "_A" is missing, so this keeps the
                        ' text after the marker; "123_A45" gives InStr 4 and Substring(5),
                        ' "45". A code without the marker is kept whole.
                        If ab > 0 Then
                            S = code.Substring(ab + n.Length - 1)
                        Else
                            S = code
                        End If
                        ' AR builds a comma list for the confirmation text; rows "1_A7" and "2_A8"
                        ' give "7,8," with a trailing comma.
                        AR = AR & S & ","

                    Next myrow

                    If status = 1 Then
                        CO = 6
                    Else
                        MsgBox("هیچ فهرستی برای استخراج اطلاعات وجود ندارد لطفا یک فهرست ایجاد نمایید", MsgBoxStyle.Exclamation, "هشدار")
                        CO = 2
                    End If

                Case 6
                    answer = MessageBox.Show(("آیا از صدور  خروجی  دلخواه  خود { " & AR & " } برای گزارش { " & FindControl(Me, "txtclient").Text & " } اطمینان دارید؟"), "هشدار", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                    ' MessageBox.Show returns a DialogResult, which is 2 for Cancel and 1 for OK.
                    ' Cancel ends the loop here, and any other result is checked again in state 8.
                    If answer = 2 Then
                        CO = 3
                    Else
                        CO = 8
                    End If

                Case 8
                    If answer <> 1 Then
                        CO = 3
                    Else
                        CO = 7
                    End If

                Case 7
                    Try

                        Dim excelconecton = New OleDbConnection
                        Dim excelcommand = New OleDbCommand
                        excelconecton.ConnectionString = (Exce2003())
                        Dim xls As New OleDbConnection(Exce2003)
                        excelcommand.Connection = excelconecton

                        excelcommand.CommandType = CommandType.Text


                        For Each myrow As DataRow In DataSet111.aliReports.Rows
                            Try
                                ConvertDateCalendar(tarikh.Value.Date, 1, 1)
                            Catch ex As Exception

                            End Try

                            ' OleDb binds the ? placeholders by position, not by parameter name,
                            ' so the four AddWithValue calls must stay in the sheet's column
                            ' order.
                            excelcommand.CommandText = "insert into [ExcelAttendance$] values(?,?,?,?)"
                            excelcommand.Parameters.Clear()
                            excelcommand.Parameters.AddWithValue("@client", txtclient.Text)
                            excelcommand.Parameters.AddWithValue("@date", Format(tarikh.Value.Date, "yyyy/MM/dd"))
                            ' Keeps the text before the first underscore: "123_A45" gives InStr 4
                            ' and Substring(0, 3), which is "123". A code with no underscore asks
                            ' for length -1, so Substring throws and the outer Catch shows the
                            ' message.
                            excelcommand.Parameters.AddWithValue("@code", myrow.Item("ScanCode").ToString.Substring(0, InStr(myrow.Item("ScanCode").ToString, "_") - 1))
                            excelcommand.Parameters.AddWithValue("@verify", myrow.Item("VerifyCode").ToString)

                            Try

                                ' The connection is opened and closed per row; a failed row is
                                ' rethrown to the outer Catch, which shows the error and ends
                                ' the export there.
                                excelconecton.Open()

                                Dim Reader As Object = excelcommand.ExecuteNonQuery


                            Catch ex As Exception
                                Throw
                            Finally
                                excelconecton.Close()
                            End Try
                        Next myrow

                        ' Rows already inserted stay in the sheet, and the list is cleared before
                        ' the report is built.
                        btnremoveitems(Button2, "")

                        ReportViewer1.Reset()
                        Dim rpt As Microsoft.Reporting.WinForms.ReportDataSource

                        rpt = New Microsoft.Reporting.WinForms.ReportDataSource()
                        ' The name DataSet1 must match the dataset name inside aliReports.rdlc, or
                        ' the report cannot find its data.
                        rpt.Name = "DataSet1"
                        rpt.Value = Dataclub1.aliReports
                        Me.ReportViewer1.LocalReport.DataSources.Add(rpt)
                        Me.ReportViewer1.LocalReport.ReportPath = "aliReports.rdlc"
                        ' Loads finger1 filtered by the client text and the chosen date before the
                        ' viewer refreshes.
                        finger1TableAdapter1.Fill(Dataclub1.finger1, txtclient.Text, tarikh.Value.Date)
                        ReportViewer1.RefreshReport()
                        Dim l As Integer
                        l = MessageBox.Show(("آیا از صدور خروجی اکسل برای گزارش{ " & FindControl(Me, "txtclient").Text & " }اطمینان دارید"), "هشدار", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)

                        ' Uses the same DialogResult codes as before: Cancel clears the list and
                        ' OK calls a4.
                        If l = 2 Then
                            btnremoveitems(Button2, "")
                        ElseIf l = 1 Then

                            a4()
                        End If

                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Critical, "هشدار")
                    End Try
                    ' Set after the Try so the loop ends whether the export succeeded or failed.
                    CO = 3

                Case 2
                    btnremoveitems(Button2, "")
                    ' State 1 leaves through Exit Sub rather than through state 3.
                    CO = 1

                Case 1
                    Exit Sub

                Case 11
                    CO = 3
            End Select
        End While

    End Sub

End Class
