' Loads one customer record into the form's fields, turns checked list items into a customer-ID
' query text, and logs one sent-message row per checked item through OleDb. getDataID fills
' MskDate1, MskDate2, Job and the age label from TBCUSTOMER, then uses the customer row's seventh
' column to look up a date in TBSERVICE1. The send handler stops unless MskDate1 is filled, so
' getDataID must run first. The send handler also stores row_member.Text, which the double-click
' handler totals. Dates written to TBSMSSENT come from ConvertDateCalendar as Gregorian MM/dd/yyyy
' text.
Imports System.Data.OleDb
Imports System.Globalization

Partial Public Class Cform3
    Inherits Form

    Public Sub getDataID(ByVal id As String)
        Dim conn As New OleDbConnection
        Dim comm As New OleDbCommand
        conn.ConnectionString = conndb
        Dim connect As New OleDbConnection(conndb)
        Dim dr1 As OleDbDataReader
        comm.Connection = conn
        comm.CommandType = CommandType.Text
        comm.CommandText = "SELECT * FROM TBCUSTOMER WHERE ID_CUSTOMER = ?"
        ' OleDb binds placeholders by position, not by name, so the order of AddWithValue calls
        ' must match the order of the ? marks.
        comm.Parameters.AddWithValue("?", id)
        Try
            conn.Open()
            Dim dr As OleDbDataReader = comm.ExecuteReader
            ' The result of Read is not checked, so with no matching row the first Item call
            ' throws and the outer Catch closes the connection before any field is assigned.
            dr.Read()
            ' Columns are read by index: 0 goes to MskDate1, 1 to MskDate2, 8 to Job and 2 to the
            ' age label.
            MskDate1.Text = dr.Item(0).ToString
            MskDate2.Text = dr.Item(1).ToString

            Job.Text = dr.Item(8).ToString

            lbl_age_member.Text = dr.Item(2).ToString

            WaitControl2.Text = ""

            Dim connect1 As New OleDbConnection
            Dim comm1 As New OleDbCommand
            connect1.ConnectionString = conndb
            Dim connect2 As New OleDbConnection(conndb)
            comm1.Connection = connect1
            comm1.CommandType = CommandType.Text
            comm1.CommandText = "SELECT [CDATE] from TBSERVICE1 WHERE ID_SER = ?"
            ' Column 6 of the customer row is the key matched against TBSERVICE1.ID_SER.
            comm1.Parameters.AddWithValue("?", dr.Item(6).ToString)
            Try
                connect1.Open()
                dr1 = comm1.ExecuteReader
                dr1.Read()
                ' Only the first matching service row is shown.
                txt_date_member.Text = dr1.Item(0).ToString
            Catch ex As Exception
                connect1.Close()
                connect2.Close()
            End Try

            lbl_age_member.Text = dr.Item(2).ToString
            dr1.Close()
            connect1.Close()
            connect2.Close()
            dr.Close()
            conn.Close()
            connect.Close()
        Catch ex As Exception
            conn.Close()
            connect.Close()
        End Try
    End Sub

    Private Sub Control_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub id_ser_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim list As Object
        Dim part As String
        Try
            ' row_member starts at "0", and each checked item adds its number below.
            row_member.Text = 0
            ID_CUSTOMER.Text = "SELECT * from TBCUSTOMER WHERE ID_CUSTOMER IN (#)"

            For Each idx In id_ser.CheckedItems
                ' The text up to and including the first space goes to Val. For "12 -5", Val("12
                ' ") gives 12. With Option Strict Off, String plus Double adds numerically, so "0"
                ' plus 12 plus 3 becomes "15". An item with no space contributes Val("") = 0.
                row_member.Text += Val(idx.Item("ID_SER").ToString.Substring(0, idx.Item("ID_SER").ToString.IndexOf(" ") + 1))

                Dim itemText As String = idx.Item("ID_SER").ToString
                Dim separator As String = "-"
                Dim position As Integer = InStr(itemText, separator)
                ' InStr is 1-based, so position + 1 - 1 is the 0-based index just after the dash.
                ' For "12 -5", InStr gives 4 and Substring(4) gives "5". With no dash, InStr
                ' returns 0 and the whole text is kept.
                part = itemText.Substring(position + Len(separator) - 1)
                ' list starts as Nothing, which concatenates as empty text, so the first pass
                ' gives "5,".
                list = list & part & ","
            Next
            ' The trailing comma is trimmed and the result replaces #, giving for example IN
            ' (5,7). With nothing checked, list is Nothing, so ToString throws, the empty Catch
            ' swallows it, and the # stays in place.
            ID_CUSTOMER.Text = ID_CUSTOMER.Text.Trim.Replace("#", list.ToString.TrimEnd(","c))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SmsMember_Click_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim selected As Object
        Dim list As Object
        Dim part As String
        Dim answer As Integer
        Dim C2 As String

        If MskDate1.Text = "" Then
            MsgBox("جهت ارسال پيام لطفا از طريق دوبار کلیک ماوس در ستون مشتریان تنها یک سرویس را انتخاب نمایید", MsgBoxStyle.Exclamation, "پیام هاتریک")
            WaitControl2.Stop()
            Exit Sub
        End If

        For Each idx In id_ser.CheckedItems
            ' selected stays Nothing when no item is checked, so the test below is False and the
            ' Else branch shows its warning.
            selected = 1
            Dim itemText As String = idx.Item("ID_SER").ToString
            Dim separator As String = "-"
            Dim position As Integer = InStr(itemText, separator)
            part = itemText.Substring(position + Len(separator) - 1)
            list = list & part & ","
        Next

        If selected = 1 Then
            answer = MessageBox.Show("آیا مایلید به سرویس های " & list & " مورد انتخاب " & MskDate2.Text & " پیام نمایش داده شده در باکس ارسال شود ؟", "پیام هاتریک", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If answer = DialogResult.Cancel Then
                Exit Sub
            End If

            If answer = DialogResult.OK Then
                Try
                    Dim connect1 As New OleDbConnection
                    Dim comm1 As New OleDbCommand
                    connect1.ConnectionString = conndb

                    comm1.Connection = connect1
                    comm1.CommandType = CommandType.Text

                    Try
                        Dim date1 As DateTime = DateTimePicker1.Value
                        ' C2 stays Nothing if the conversion throws, because this Catch is empty.
                        C2 = ConvertDateCalendar(date1.Date, "Gregorian", "en-US")
                    Catch ex As Exception
                    End Try

                    For Each idx In id_ser.CheckedItems
                        comm1.CommandText = "INSERT INTO TBSMSSENT VALUES (?, ?, ?, ?)"
                        ' The same command object is reused for every item. Clearing it keeps
                        ' exactly four parameters per INSERT instead of letting them pile up.
                        comm1.Parameters.Clear()
                        comm1.Parameters.AddWithValue("?", MskDate1.Text)
                        comm1.Parameters.AddWithValue("?", C2)
                        ' The third value is the text before the first dash. An item without a
                        ' dash makes Substring throw here, outside the inner Try, so the outer
                        ' empty Catch ends the loop and skips the remaining steps.
                        comm1.Parameters.AddWithValue("?", idx.Item("ID_SER").ToString.Substring(0, CInt(idx.Item("ID_SER").IndexOf("-"))))
                        comm1.Parameters.AddWithValue("?", row_member.Text)
                        Try
                            connect1.Open()
                            Dim SENT As OleDbDataReader = comm1.ExecuteReader
                            connect1.Close()
                            SENT.Close()
                        Catch ex As Exception
                            connect1.Close()
                            MsgBox(ex.Message, MsgBoxStyle.Critical, "پیام هاتریک")
                        End Try
                    Next

                    lblProgress.Text = "در حال ليست کردن اطلاعات ..."

                    Try
                        ' Each checked item is unchecked after its row has been sent.
                        For Each idx As Int32 In id_ser.CheckedIndices
                            id_ser.SetItemChecked(idx, False)
                        Next

                        clearall()
                        WaitControl2.Stop()
                    Catch ex As Exception
                    End Try
                    WaitControl2.Stop()
                Catch ex As Exception
                End Try
            End If
        Else
            MsgBox("لطفا در قسمت مشتریان فقط یک سرویس خاص را دوبار کلیک نمایید و سپس دکمه تعریف دلخواه و جنسیت دلخواه مشتری و التیام سرویس های بعدی را انتخاب نمایید و سپس مجددا دکمه تعریف دلخواه را انتخاب و بر روی مشتری، سرویس دلخواه دوباره دوبار کلیک کرده و سپس در صورت افزودن بر روی دکمه افزودن کلیک و سپس اقدام به ارسال پيام نمایید", MsgBoxStyle.Exclamation, "پیام هاتریک")
            WaitControl2.Stop()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Returns the date part of DateConv as MM/dd/yyyy in the named calendar. Any calendar name
    ''' other than Jalali or Gregorian returns an empty string.
    ''' </summary>
    Public Function ConvertDateCalendar(ByVal DateConv As DateTime, ByVal Calendar As String, ByVal DateLangCulture As String) As String
        Dim DtFormat As DateTimeFormatInfo
        Dim ConvertedDateTime As String

        DateLangCulture = Trim(DateLangCulture)

        If Calendar = "Jalali" AndAlso DateLangCulture.StartsWith("en-US") Then
            ' Jalali with an en-US culture is switched to fa-IR so that culture's formatting
            ' applies with the Persian calendar.
            DateLangCulture = "fa-IR"
        End If

        ' Passing False ignores user overrides, so the culture's default settings are used.
        DtFormat = New System.Globalization.CultureInfo(DateLangCulture, False).DateTimeFormat

        Select Case Calendar
            Case "Jalali"
                'Translate to Jalali
                DtFormat.Calendar = New System.Globalization.PersianCalendar()
            Case "Gregorian"
                'Translate to Georgian
                DtFormat.Calendar = New System.Globalization.GregorianCalendar()
            Case Else
                ConvertedDateTime = ""
                Return ConvertedDateTime
        End Select

        DtFormat.ShortDatePattern = "MM/dd/yyyy"
        Dim DateTarget As DateTime = DateConv.Date
        ' The explicit format string decides the output, so the ShortDatePattern set above does
        ' not affect it. The calendar supplies the year, month and day numbers, and "/" becomes
        ' the culture's date separator.
        ConvertedDateTime = DateTarget.ToString("MM/dd/yyyy", DtFormat)

        Return ConvertedDateTime
    End Function

End Class
