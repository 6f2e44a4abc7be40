' Runs OleDb commands against the database named by strConnectionString, and opens the program's
' other screens as MDI children of this form. Most of the data work happens in update. It reads a
' row from sinsion and compares its dates. When they qualify, it gathers partsin values into the
' ds grid and runs one update per gathered row, then deletes and reads pationtcounter rows. Each
' step opens its connection just before executing and closes it right after. Most failures are
' swallowed without notice. The navigation handlers close every current MDI child, then show one
' default form instance inside this window.
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs a single DELETE on doctor through a fresh connection. Any exception, including a failed
    ''' Open, is discarded, so callers get no sign of success or failure.
    ''' </summary>
    Sub delete1()
        Dim cnAccess As OleDbConnection
        Dim cmAccess As OleDbCommand
        cnAccess = New OleDbConnection
        cmAccess = New OleDbCommand
        cnAccess.ConnectionString = strConnectionString
        Dim cnAccess2 As New OleDbConnection(strConnectionString)
        With cmAccess
            .Connection = cnAccess
            .CommandType = CommandType.Text
        End With
        'delete
        Try
            cmAccess.CommandText = "DELETE  from doctor where iddoc="
            Dim q As Integer = 0
            ' The connection is open only for the ExecuteNonQuery call.
            cnAccess.Open()
            cmAccess.ExecuteNonQuery()
            cnAccess.Close()
        Catch exp As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Clears ListBox1, then runs the sinsion date check and, when it passes, the partsin, update
    ''' and pationtcounter steps in order. The nested Try blocks mean an error anywhere ends the
    ''' method quietly, except in the innermost block, which shows a message box.
    ''' </summary>
    Sub update()
        Try
            ' The data source is cleared first because bound rows cannot be removed through
            ' Rows.Clear.
            ListBox1.DataSource = Nothing
            ListBox1.Rows.Clear()

            Dim cnAccess As OleDbConnection
            Dim cmAccess As OleDbCommand
            Dim dr As OleDbDataReader
            cnAccess = New OleDbConnection
            cmAccess = New OleDbCommand
            cnAccess.ConnectionString = strConnectionString
            Dim cnAccess2 As New OleDbConnection(strConnectionString)
            With cmAccess
                .Connection = cnAccess
                .CommandType = CommandType.Text
            End With
            Try
                'select count
                cmAccess.CommandText = "select  start,days,count from patient where patno="
                ' This select runs through ExecuteNonQuery, so no rows are read back here.
                cnAccess.Open()
                cmAccess.ExecuteNonQuery()
                cnAccess.Close()
                cnAccess2.Close()
            Catch exp As OleDbException
                cnAccess.Close()
                cnAccess2.Close()
            End Try
            Try
                ' cnAccess2 is opened and closed alongside cnAccess throughout, but no command
                ' here is attached to it.
                cnAccess2.Open()
                cmAccess.CommandText = "select * from sinsion where patno="
                cnAccess.Open()
                dr = cmAccess.ExecuteReader
                ' Only the first row is read. HasRows reports whether the result had any rows at
                ' all.
                dr.Read()
                If dr.HasRows Then
                    Dim dtte As Date

                    ' Column 1 supplies the comparison date unless its text is empty, in which
                    ' case column 2 is used instead. CDate throws on text it cannot parse, and
                    ' that error reaches the swallowing catch below.
                    If dr(1).ToString = "" Then
                        dtte = CDate(dr(2).ToString)
                    Else
                        dtte = CDate(dr(1).ToString)
                    End If
                    ' The partsin work runs only when column 0's date is on or after the chosen
                    ' date.
                    If CDate(dr(0).ToString) >= dtte Then
                        Dim cnAccess1 As OleDbConnection = Nothing
                        Dim dr2 As OleDbDataReader = Nothing
                        Try
                            Dim cmAccess1 As OleDbCommand
                            cnAccess1 = New OleDbConnection
                            cmAccess1 = New OleDbCommand
                            cnAccess1.ConnectionString = strConnectionString
                            Dim cnAccess3 As New OleDbConnection(strConnectionString)
                            With cmAccess1
                                .Connection = cnAccess1
                                .CommandType = CommandType.Text
                            End With
                            ' Dates are written as #...# literals in invariant MM/dd/yyyy HH:mm:ss
                            ' form, so the SQL text does not depend on the machine's culture. The
                            ' 24-hour HH pattern writes 3 PM as 15.
                            cmAccess1.CommandText = "select  name2  from partsin where start<= " & "#" & dtte.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "#" & _
                                                    " and end>=  " & "#" & CDate(dr(0).ToString).ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "#" & _
                                                    " and patno="
                            cnAccess1.Open()
                            dr2 = cmAccess1.ExecuteReader
                            While dr2.Read()
                                ' Each value is parsed as a date and turned back into text with
                                ' CStr, so the grid holds the current culture's date format.
                                Dim str5() As String = {CStr(CDate(dr2(0).ToString))}
                                ds.Rows.Add(str5)
                            End While
                            cnAccess1.Close()
                            dr2.Close()
                            cnAccess3.Close()

                            ' Each pass closes the previous reader and reopens the connections
                            ' before reusing cmAccess. A failed update in one pass is ignored, and
                            ' the loop moves on to the next grid row.
                            For i = 0 To ds.RowCount - 1
                                'close not complete
                                cnAccess.Close()
                                dr.Close()
                                cnAccess2.Close()
                                cnAccess2.Open()
                                cnAccess.Open()
                                ' The end value is read back from the grid cell and re-formatted
                                ' to the invariant pattern, undoing the culture-specific text
                                ' stored above.
                                cmAccess.CommandText = "update partsin set compl=" & CStr("True") & ",end=" & "#" & CDate(ds.Rows(i).Cells(0).Value.ToString).ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "#"
                                Try
                                    dr = cmAccess.ExecuteReader
                                Catch exp As Exception
                                End Try
                            Next
                            'end close not complete
                            cnAccess.Close()
                            dr.Close()
                            cnAccess2.Close()
                            'delete counter
                            cnAccess2.Open()
                            cnAccess.Open()
                            ' ExecuteReader is used for a DELETE. The following Read just returns
                            ' False, and the reader is closed before the next command.
                            cmAccess.CommandText = "DELETE * from pationtcounter where patno="
                            dr = cmAccess.ExecuteReader
                            dr.Read()
                            cnAccess.Close()
                            dr.Close()
                            cnAccess2.Close()
                            'updte counter
                            cnAccess2.Open()
                            cnAccess.Open()
                            ' The count is read into the reader but not used before the reader is
                            ' closed.
                            cmAccess.CommandText = "select count from pationtcounter where patno="
                            dr = cmAccess.ExecuteReader
                            dr.Read()
                            cnAccess.Close()
                            dr.Close()
                            cnAccess2.Close()
                        Catch exp As Exception
                            ' Only failures in this inner block are shown to the user. Each
                            ' cleanup step checks for Nothing first, because the failure may occur
                            ' before the reader or connection exists.
                            MsgBox(exp.Message)
                            If dr2 IsNot Nothing Then dr2.Close()
                            If cnAccess1 IsNot Nothing Then cnAccess1.Close()
                            If dr IsNot Nothing Then dr.Close()
                            cnAccess.Close()
                            cnAccess2.Close()
                        End Try
                    Else
                        ' Date condition failed, so the connections are closed and nothing is
                        ' updated.
                        cnAccess.Close()
                        cnAccess2.Close()
                    End If
                Else
                    cnAccess.Close()
                    cnAccess2.Close()
                End If
            Catch exp As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the default NewEmployeeScreen instance inside this MDI parent without closing the
    ''' existing children.
    ''' </summary>
    Private Sub HScrollBar1_Scroll_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim NewEmployeeScreen1 As Form = My.Forms.NewEmployeeScreen
        NewEmployeeScreen1.MdiParent = Me
        NewEmployeeScreen1.Show()
    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AddScreenDisplaytoolstripbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("tata")
    End Sub

    Private Sub toolmaintainance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AddScreenDisplaytoolstripbutton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' MdiChildren returns a fresh array on each read, so later passes call Close again on any
        ' child still open after the earlier pass.
        For Each frm As Form In Me.MdiChildren
            frm.Close()
        Next
        For Each frm As Form In Me.MdiChildren
            frm.Close()
        Next
        For Each frm As Form In Me.MdiChildren
            frm.Close()
        Next
        Dim new_1 As New Form
        ' My.Forms gives the project's default instance, so repeated clicks reuse the same form
        ' object until it is disposed.
        new_1 = My.Forms.scren
        new_1.MdiParent = Me
        new_1.Show()
    End Sub

    Private Sub toolmaintainance_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For Each frm As Form In Me.MdiChildren
            frm.Close()
        Next
        For Each frm As Form In Me.MdiChildren
            frm.Close()
        Next
        For Each frm As Form In Me.MdiChildren
            frm.Close()
        Next
        Dim new5 As New Form
        new5 = My.Forms.Form5
        new5.MdiParent = Me
        new5.Show()
    End Sub

    Private Sub UserManagment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For Each frm As Form In Me.MdiChildren
            frm.Close()
        Next
        For Each frm As Form In Me.MdiChildren
            frm.Close()
        Next
        For Each frm As Form In Me.MdiChildren
            frm.Close()
        Next
        Dim UserManagment1 As New Form
        UserManagment1 = My.Forms.UserManagment
        UserManagment1.MdiParent = Me
        UserManagment1.Show()
    End Sub

    Private Sub HToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub addsins_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For Each frm As Form In Me.MdiChildren
            frm.Close()
        Next
        For Each frm As Form In Me.MdiChildren
            frm.Close()
        Next
        For Each frm As Form In Me.MdiChildren
            frm.Close()
        Next
        Dim addsin As New Form
        addsin = My.Forms.Form4
        addsin.MdiParent = Me
        addsin.Show()
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Closing this MDI parent also closes all of its child forms.
        Me.Close()
    End Sub

End Class
