' At load, compares a drive serial number with a stored key, then runs a series of database steps
' against the Access file named by Variables.filename. It may open an age-update form as an MDI
' child and a booking-reminder window, depending on the first value each of two queries returns.
' It resets member-type parent codes and SMS visibility flags, updates system modules with
' progress shown on ProgressBar1, and adds missing columns to Tbl_Setup, Tbl_Member_Type and
' Tbl_Member_Chart, using DoesFieldExist to check each column first. Most steps catch and ignore
' their own errors so that later steps still run. The last step queues update to run on this
' form's thread.
Imports System.Threading
Imports System.ComponentModel
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps run in order on the calling thread. Each step opens its own connection from
    ''' Variables.filename, so no connection or reader is shared between steps.
    ''' </summary>
    Private Sub ValidateLicense(sender As System.Object, e As System.EventArgs)
        Dim Hdd As String
        ' The serial of the drive in Variables.HD must equal Variables.OpenKey exactly. On a
        ' mismatch, LicenseModule.UnRegistered is called, and this method goes on with the steps
        ' below unless that call stops it.
        Hdd = License.GetHDDSerialN(Variables.HD)
        If Variables.OpenKey <> Hdd Then
            LicenseModule.UnRegistered()
        End If
        Try
            ' localtion for variable
            Dim ci As New System.Globalization.CultureInfo("en-GB")
            ' Pins the Gregorian calendar so dates format and parse as en-GB day/month/year on
            ' this thread, where update below also runs.
            ci.DateTimeFormat.Calendar = New System.Globalization.GregorianCalendar()
            ' The culture is set on the current thread, so every date that this method or update
            ' formats or parses after this point uses it.
            System.Threading.Thread.CurrentThread.CurrentCulture = ci
            Dim ConStr As String = Variables.filename

            Dim MyConnection As New OleDbConnection

            Dim MyCommand As New OleDbCommand
            MyConnection.ConnectionString = ConStr
            Dim objconn As New OleDbConnection(ConStr)
            Try
                ' Only the first column of the first returned row is checked. Read's result is not
                ' tested, so when no row matches, MyReader(0) throws, the empty Catch runs, and no
                ' form is shown.
                MyCommand.CommandText = "select * from Booking where RunDate=0"
                MyCommand.CommandType = CommandType.Text
                MyCommand.Connection = MyConnection
                MyConnection.Open()
                Dim MyReader As OleDbDataReader = MyCommand.ExecuteReader()
                MyReader.Read()
                If MyReader(0).ToString = "18" Then
                    Dim Age As New Form()
                    ' My.Forms returns the project's default FrmAgeUpdate instance, so the Form
                    ' created by New on the previous line is replaced at once. Setting MdiParent
                    ' to Me places the window inside this form.
                    Age = My.Forms.FrmAgeUpdate
                    Age.MdiParent = Me
                    Age.Show()
                End If
                MyReader.Close()

            Catch ex As Exception

            Finally
                ' Dispose in Finally closes the connection even when the query or the read throws.
                MyConnection.Dispose()
            End Try
            Try
                Try
                    Dim Odbcon As New OleDbConnection(Variables.filename)
                    ' On every run, this copies each row's Member_Type_Code into
                    ' Member_Type_Parent for the whole table. Any parent value set elsewhere is
                    ' overwritten.
                    Dim Upcmd As New OleDbCommand("UPDATE Tbl_Member_Type SET Member_Type_Parent=Member_Type_Code", Odbcon)
                    Odbcon.Open()
                    Upcmd.ExecuteNonQuery()
                    Odbcon.Close()
                Catch ex As Exception

                End Try

                Try

                    Dim Odbcon As OleDbConnection = New OleDbConnection(Variables.filename)
                    ' The order matters: every row is cleared to '0' first, then only the
                    ' GroupName 'SMS' rows are set to '1'. Because both updates share one Try, a
                    ' failure in the first also skips the second.
                    Dim Defcmd1 As New OleDbCommand("UPDATE Tbl_MessagingSetup set ShowinSMS='0'", Odbcon)
                    Odbcon.Open()
                    Defcmd1.ExecuteNonQuery()
                    Odbcon.Close()
                    Dim Odbcon3 As OleDbConnection = New OleDbConnection(Variables.filename)
                    Dim Defcmd3 As New OleDbCommand("UPDATE Tbl_MessagingSetup set ShowinSMS='1' where GroupName='SMS'", Odbcon3)
                    Odbcon3.Open()
                    Defcmd3.ExecuteNonQuery()
                    Odbcon3.Close()

                Catch ex As Exception

                End Try

                ' This block has no Try of its own. If it fails, control goes to the enclosing
                ' Catch and the block after it is skipped.
                Dim Odbcon4 As OleDbConnection = New OleDbConnection(Variables.filename)
                Dim Defcmd4 As New OleDbCommand("", Odbcon4)
                Odbcon4.Open()
                Defcmd4.ExecuteNonQuery()
                Odbcon4.Close()

                Try
                    Dim Odbcon5 As OleDbConnection = New OleDbConnection(Variables.filename)
                    Dim Defcmd5 As New OleDbCommand("", Odbcon5)
                    Odbcon5.Open()
                    Defcmd5.ExecuteNonQuery()
                    Odbcon5.Close()
                Catch ex As Exception

                End Try
            Catch ex As Exception

            End Try

            Dim MyConnection2 As New OleDbConnection
            Dim MyCommand2 As New OleDbCommand
            MyConnection2.ConnectionString = ConStr
            Dim objconn2 As New OleDbConnection(ConStr)
            Try
                MyCommand2.CommandText = ""
                MyCommand2.CommandType = CommandType.Text
                MyCommand2.Connection = MyConnection2
                MyConnection2.Open()
                Dim MyReader2 As OleDbDataReader = MyCommand2.ExecuteReader()
                MyReader2.Read()
                ' The check works like the first query's, but the reminder opens as a separate
                ' top-level window, not an MDI child, and is brought to the front and activated.
                If MyReader2(0).ToString = "18" Then
                    Dim Reminder As New Form()
                    Reminder = My.Forms.FrmBookingReminder
                    Reminder.Show()
                    Reminder.BringToFront()
                    Reminder.Activate()
                End If
                MyReader2.Close()
            Catch ex As Exception

            Finally
                MyConnection2.Dispose()
            End Try

            ' This call sits outside any inner Try. An exception here jumps to the outermost
            ' Catch, so every schema check below and the queued update are skipped.
            UpdateSystemModuleTable(Me, Me.ProgressBar1)

            Try
                ' check if the field of table exist
                If Not DoesFieldExist("Tbl_Setup", "P_StudentRate") And Not DoesFieldExist("Tbl_Setup", "") Then
                    Try
                        Dim objConn1 As New OleDbConnection(Variables.filename)
                        Dim Altercmd As New OleDbCommand("alter table Tbl_Setup add P_StudentRate text(25)", objConn1)
                        objConn1.Open()
                        Altercmd.ExecuteNonQuery()
                        objConn1.Close()
                    Catch ex As Exception

                    End Try
                ElseIf DoesFieldExist("Tbl_Setup", "P_StudentRate") And Not DoesFieldExist("Tbl_Setup", "") Then
                    Try
                        Dim objConn1 As New OleDbConnection(Variables.filename)
                        Dim Altercmd As New OleDbCommand("alter table Tbl_Setup drop column P_StudentRate", objConn1)
                        objConn1.Open()
                        Altercmd.ExecuteNonQuery()
                        objConn1.Close()
                    Catch ex As Exception

                    End Try
                End If

                '' Update to avoid error on membertype code default value
                If Not DoesFieldExist("Tbl_Member_Type", "Sex") Then
                    Try
                        Dim objconn3 As New OleDbConnection(Variables.filename)
                        ' The Sex column is added only when DoesFieldExist finds no column of that
                        ' name in Tbl_Member_Type.
                        Dim Altercmd As New OleDbCommand("alter table Tbl_Member_Type add Sex text(25)", objconn3)
                        objconn3.Open()
                        Altercmd.ExecuteNonQuery()
                        objconn3.Close()
                    Catch ex As Exception

                    End Try
                End If
                ' If adding EndAge fails, a message box shows the error. Most other schema steps
                ' fail silently.
                If Not DoesFieldExist("Tbl_Member_Type", "EndAge") Then
                    Try
                        Dim objconn3 As New OleDbConnection(Variables.filename)
                        Dim Altercmd As New OleDbCommand("alter table Tbl_Member_Type add EndAge Long", objconn3)
                        objconn3.Open()
                        Altercmd.ExecuteNonQuery()
                        objconn3.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If

                ' check if the field of table exist
                If Not DoesFieldExist("Tbl_Member_Chart", "Chart_Image") Then
                    Try
                        Dim objConn1 As New OleDbConnection(Variables.filename)
                        ' Chart_Image and Chart_Image_Type are added in separate Try blocks, so a
                        ' failure adding the first column does not stop the second.
                        Dim Altercmd As New OleDbCommand("alter table Tbl_Member_Chart add Chart_Image OLEOBJECT", objConn1)
                        objConn1.Open()
                        Altercmd.ExecuteNonQuery()
                        objConn1.Close()
                    Catch ex As Exception

                    End Try
                    Try
                        Dim objConn1 As New OleDbConnection(Variables.filename)
                        Dim Altercmd As New OleDbCommand("alter table Tbl_Member_Chart add Chart_Image_Type text(100)", objConn1)
                        objConn1.Open()
                        Altercmd.ExecuteNonQuery()
                        objConn1.Close()
                    Catch ex As Exception

                    End Try
                End If

                If Not DoesFieldExist("Tbl_Member_Type", "") Then
                    Try
                        Dim objConn1 As New OleDbConnection(Variables.filename)
                        Dim Altercmd As New OleDbCommand("", objConn1)
                        objConn1.Open()
                        Altercmd.ExecuteReader()
                        objConn1.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message & "18")
                    End Try
                End If

                ' check if the field of table exist
                If Not DoesFieldExist("Tbl_Member_Chart", "Chart_Image") Then
                    Try
                        Dim objConn1 As New OleDbConnection(Variables.filename)
                        Dim Altercmd As New OleDbCommand("alter table Tbl_Member_Chart add Chart_Image OLEOBJECT", objConn1)
                        objConn1.Open()
                        Altercmd.ExecuteNonQuery()
                        objConn1.Close()
                    Catch ex As Exception

                    End Try
                    Try
                        Dim objConn1 As New OleDbConnection(Variables.filename)
                        Dim Altercmd As New OleDbCommand("alter table Tbl_Member_Chart add Chart_Image_Type text(100)", objConn1)
                        objConn1.Open()
                        Altercmd.ExecuteNonQuery()
                        objConn1.Close()
                    Catch ex As Exception

                    End Try
                End If
            Catch ex As Exception

            End Try

            Try
                ' Any error from this last command is ignored, so the update call below is still
                ' queued.
                Dim Odbcon2 As OleDbConnection = New OleDbConnection(Variables.filename)
                Dim Lastcmd As New OleDbCommand("", Odbcon2)
                Odbcon2.Open()
                Lastcmd.ExecuteNonQuery()
                Odbcon2.Close()
            Catch ex As Exception

            End Try

            ' update runs later on this thread, from the form's message loop, with the en-GB
            ' culture set above.
            Me.BeginInvoke(New MethodInvoker(AddressOf update))
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens a new connection for each call, reads one row of the table, and reports whether a
    ''' column named fldName appears in the result's schema.
    ''' </summary>
    Public Function DoesFieldExist(ByVal tblName As String, _
            ByVal fldName As String) As Boolean
        Dim objConn As OleDbConnection
        Dim sSQL As String
        Dim FieldFound As Boolean
        Dim R As DataTable

        ' The connection is opened outside any Try, so an error from Open or Fill goes back to the
        ' caller. In ValidateLicense, that caller's own Try blocks catch it.
        objConn = New OleDbConnection(Variables.filename)
        objConn.Open()

        R = New DataTable
        ' The table name is wrapped in brackets, and each ']' is doubled, so a name containing a
        ' bracket still reads as one identifier. For example, "A]B" becomes [A]]B]. TOP 1 keeps
        ' the read small, and Fill still builds the column list when the table has no rows.
        sSQL = "Select TOP 1 * From [" & Replace(tblName, "]", "]]") & "]"
        Dim Adapter As New OleDbDataAdapter(sSQL, objConn)
        Adapter.Fill(R)
        ' IndexOf returns -1 when no column has that name, so any other value means the field
        ' exists.
        If R.Columns.IndexOf(fldName) <> -1 Then
            FieldFound = True
        Else
            FieldFound = False
        End If
        ' The table and connection are released before returning, so each call leaves no open
        ' connection behind.
        R.Dispose()
        objConn.Close()
        objConn.Dispose()

        Return FieldFound

    End Function

End Class
