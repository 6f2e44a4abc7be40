' Deletes rows from the Registr table of the club database whose date falls in the range picked in
' two date pickers, after the user confirms in a Yes/No box. Button1 filters on Regedate and then
' calls del, which repeats that range with >= and <=. Button2 filters on Regeyear. Each query
' opens its own connection from My.Settings.clubConnectionString, binds both picker days as
' positional parameters, runs and closes. On success the form disposes itself; exceptions are
' shown in message boxes. ConvertDateCalendar separately formats a date under the Hijri or
' Gregorian calendar.
Imports System.Data.OleDb

Public Class delete_f
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim msg As DialogResult
        ' The default button is the second one (No), so pressing Enter cancels; any answer other
        ' than Yes returns before the database is touched.
        msg = MessageBox.Show("هل تريد تنفيذ العملية", "تأكيد", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If msg <> DialogResult.Yes Then
            Exit Sub
        End If
        Try
            Dim conn As New OleDbConnection
            Dim cmd As New OleDbCommand
            ' .Date drops the time of day. Picking the 5th and the 10th gives 5th 00:00 to 10th
            ' 00:00, so if Regedate holds times, a row at 14:00 on the 10th is outside the range.
            Dim d As DateTime = DateTimePicker1.Value.Date
            Dim d2 As DateTime = DateTimePicker2.Value.Date
            conn.ConnectionString = My.Settings.clubConnectionString
            Dim sq As New OleDbConnection(My.Settings.clubConnectionString)
            cmd.Connection = conn
            cmd.CommandType = CommandType.Text
            ' OleDb matches ? placeholders by position, so the parameters must be added in this
            ' order; the @d1 and @d2 names are not matched against the SQL.
            cmd.CommandText = "delete from Registr where Regedate BETWEEN ? And ? "
            cmd.Parameters.Add("@d1", OleDbType.Date).Value = d
            cmd.Parameters.Add("@d2", OleDbType.Date).Value = d2
            conn.Open()
            ' Finally closes the connection even when the command throws; the exception still
            ' reaches the outer Catch.
            Try
                cmd.ExecuteReader()
            Finally
                conn.Close()
            End Try

            Dim conn2 As New OleDbConnection
            Dim cmd2 As New OleDbCommand
            conn2.ConnectionString = My.Settings.clubConnectionString
            Dim sq2 As New OleDbConnection(My.Settings.clubConnectionString)
            cmd2.Connection = conn2
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = ""
            conn2.Open()
            Try
                cmd2.ExecuteReader()
            Finally
                conn2.Close()
            End Try

            del()
            MsgBox("")
            ' The form is disposed only on success; after an error it stays open so the dates can
            ' be changed.
            Me.Dispose()

        Catch ex As Exception

            ' Shows the exception text first, then a fixed notice.
            MsgBox(ex.Message)
            MsgBox("حدث خطأ ما")

        End Try

    End Sub
    ''' <summary>
    ''' Reads the pickers directly, so it depends on this form's current dates. It has no Catch of
    ''' its own, so when called from Button1 a failure lands in Button1's handler.
    ''' </summary>
    Sub del()
        Dim conn As New OleDbConnection
        Dim cmd As New OleDbCommand
        conn.ConnectionString = My.Settings.clubConnectionString
        Dim sq As New OleDbConnection(My.Settings.clubConnectionString)
        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "delete from Registr where Regedate >= ? And Regedate <= ? "
        cmd.Parameters.Add("@d1", OleDbType.Date).Value = DateTimePicker1.Value.Date
        cmd.Parameters.Add("@d2", OleDbType.Date).Value = DateTimePicker2.Value.Date

        conn.Open()
        cmd.ExecuteReader()
        conn.Close()

    End Sub

    ''' <summary>
    ''' Same query and parameter binding as del.
    ''' </summary>
    Sub del33()
        Dim conn As New OleDbConnection
        Dim cmd As New OleDbCommand
        conn.ConnectionString = My.Settings.clubConnectionString
        Dim sq As New OleDbConnection(My.Settings.clubConnectionString)
        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "delete from Registr where Regedate >= ? And Regedate <= ? "
        cmd.Parameters.Add("@d1", OleDbType.Date).Value = DateTimePicker1.Value.Date
        cmd.Parameters.Add("@d2", OleDbType.Date).Value = DateTimePicker2.Value.Date

        conn.Open()
        cmd.ExecuteReader()
        conn.Close()

    End Sub
    ''' <summary>
    ''' Any exception while opening or executing is caught and displayed, so callers never receive
    ''' it.
    ''' </summary>
    Public Function d1()
        Dim conn As New OleDbConnection
        Dim cmd As New OleDbCommand
        conn.ConnectionString = My.Settings.clubConnectionString
        Dim sq As New OleDbConnection(My.Settings.clubConnectionString)
        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        Try
            conn.Open()
            cmd.ExecuteReader()
            conn.Close()

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

    End Function
    ''' <summary>
    ''' Same range delete as del, but errors are caught here and shown with a suffix appended, so
    ''' the caller continues normally.
    ''' </summary>
    Public Function d2()
        Dim transaction As New OleDbConnection
        Dim command As New OleDbCommand()
        transaction.ConnectionString = My.Settings.clubConnectionString
        Dim sq As New OleDbConnection(My.Settings.clubConnectionString)
        command.Connection = transaction
        command.CommandType = CommandType.Text
        command.CommandText = "delete from Registr where Regedate >= ? And Regedate <= ? "
        command.Parameters.Add("@d1", OleDbType.Date).Value = DateTimePicker1.Value.Date
        command.Parameters.Add("@d2", OleDbType.Date).Value = DateTimePicker2.Value.Date

        Try
            transaction.Open()
            command.ExecuteReader()
            transaction.Close()

        Catch ex As Exception

            MsgBox(ex.Message & "حدث خطأ ما : ")

        End Try

    End Function
    ''' <summary>
    ''' Calendar must be exactly "Hijri" or "Gregorian", case-sensitive; anything else returns an
    ''' empty string before the culture is used.
    ''' </summary>
    Public Function ConvertDateCalendar(ByVal DateConv As DateTime, ByVal Calendar As String, ByVal DateLangCulture As String) As String

        Dim DateFormat As System.Globalization.DateTimeFormatInfo
        Dim sRetDate As String
        Dim valueDate As Date = DateConv.Date

        DateLangCulture = DateLangCulture.ToLower()

        If Calendar = "Hijri" Then
            If DateLangCulture.StartsWith("en-US") Then

                DateLangCulture = "en-US"

            End If
        End If

        ' Passing False ignores the user's regional overrides. An unknown culture name throws
        ' here, and with no Catch it reaches the caller.
        DateFormat = (New System.Globalization.CultureInfo(DateLangCulture, False)).DateTimeFormat

        Select Case Calendar
            Case "Hijri"

                ' The culture must support HijriCalendar; otherwise the Calendar setter throws
                ' ArgumentOutOfRangeException.
                DateFormat.Calendar = New System.Globalization.HijriCalendar

            Case "Gregorian"

                DateFormat.Calendar = New System.Globalization.GregorianCalendar

            Case Else

                sRetDate = ""
                Return sRetDate

        End Select

        DateFormat.ShortDatePattern = "d/M/yyyy"
        ' The custom pattern has no leading zeros: day 7 of month 2 prints as 7/2/ followed by the
        ' year. The / is replaced by the culture's date separator.
        sRetDate = valueDate.ToString("d/M/yyyy", DateFormat)

        Return sRetDate

    End Function

    Private Sub delete_f_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both pickers start at the current moment, and their times are dropped when read, so the
        ' default range covers only today.
        DateTimePicker1.Value = Now
        DateTimePicker2.Value = Now

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim msg As DialogResult
        msg = MessageBox.Show("هل تريد تنفيذ العملية", "تأكيد", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If msg <> DialogResult.Yes Then
            Exit Sub
        End If
        Try
            Dim conn As New OleDbConnection
            Dim cmd As New OleDbCommand
            conn.ConnectionString = My.Settings.clubConnectionString
            Dim sq As New OleDbConnection(My.Settings.clubConnectionString)
            cmd.Connection = conn
            cmd.CommandType = CommandType.Text
            Dim d As DateTime = DateTimePicker1.Value.Date
            Dim d2 As DateTime = DateTimePicker2.Value.Date
            ' Filters on Regeyear rather than Regedate, binding the same two day values typed as
            ' dates.
            cmd.CommandText = "delete from Registr where Regeyear BETWEEN ? And ? "
            cmd.Parameters.Add("@d1", OleDbType.Date).Value = d
            cmd.Parameters.Add("@d2", OleDbType.Date).Value = d2
            conn.Open()
            cmd.ExecuteReader()
            conn.Close()
            MsgBox("")
            Me.Dispose()

        Catch ex As Exception

            MsgBox(ex.Message)
            MsgBox("حدث خطأ ما")

        End Try

    End Sub

End Class
