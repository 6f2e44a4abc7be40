Imports System.Data.OleDb
Partial Public Class daltelin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Drives a browser form one step per call, with the step chosen by the stage field, and moves
    ''' to the next stage on success. A failure in stages 0 to 5 disables Timer1 and resets stage to
    ''' 0, while a failure in stages 6 to 10 resets stage to 0 but re-enables Timer1.
    ''' </summary>
    Public Sub go()

        ' Untyped, so it starts as Nothing on every call; stage 6 sets it to 1 only when it finds
        ' a matching option during this call.
        Dim ststeme

        ' Picks an option in a dropdown and raises an event on it so the page reacts, then waits
        ' for the page before moving on to stage 1.
        If stage = 0 Then
            Try
                Dim cw = wbsnse.Document.GetElementById("")
                cw.GetElementsByTagName("option").Cast(Of HtmlElement)().First(Function(element) element.GetAttribute("value") = "").SetAttribute("", "")
                cw.RaiseEvent("")
                ' Pumps the message queue with Application.DoEvents until pageReady is true. The
                ' loop can only end if something run during DoEvents sets the flag, so every stage
                ' relies on the page signalling readiness.
                Do While Not pageReady
                    Application.DoEvents()
                Loop
                stage = 1
                Timer1.Enabled = True
                Return
            Catch ex As Exception
                ' A missing element or a missing option makes First throw, and this leaves the
                ' sequence stopped at stage 0 with the timer off.
                Timer1.Enabled = False
                stage = 0
                Return
            End Try
        End If

        If stage = 1 Then
            Try
                Dim dr = wbsnse.Document.GetElementById("")
                dr.GetElementsByTagName("option").Cast(Of HtmlElement)().First(Function(element) element.GetAttribute("value") = "").SetAttribute("", "")
                dr.RaiseEvent("")
                Do While Not pageReady
                    Application.DoEvents()
                Loop
                stage = 2
                Timer1.Enabled = True
            Catch ex As Exception
                Timer1.Enabled = False
                stage = 0
            End Try
            Return
        End If

        If stage = 2 Then
            Try
                Dim dc = wbsnse.Document.GetElementById("")
                ' Only the date part of DateTimePicker1 is used, and CheckBox1 chooses which of
                ' two format patterns is applied. IIf evaluates both Format calls before choosing,
                ' which is harmless here.
                dc.SetAttribute("", CStr(IIf(CheckBox1.Checked, Format(DateTimePicker1.Value.Date, ""), Format(DateTimePicker1.Value.Date, ""))))
                dc.SetAttribute("", "")
                Do While Not pageReady
                    Application.DoEvents()
                Loop
                stage = 3
                Timer1.Enabled = True
            Catch ex As Exception
                Timer1.Enabled = False
                stage = 0
            End Try
            Return
        End If

        ' Stages 3 and 4 both choose an option, set one attribute on the dropdown itself and raise
        ' an event on it.
        If stage = 3 Then
            Try
                Dim dy = wbsnse.Document.GetElementById("")
                dy.GetElementsByTagName("option").Cast(Of HtmlElement)().First(Function(element) element.GetAttribute("value") = "").SetAttribute("", "")
                dy.SetAttribute("", "")
                dy.RaiseEvent("")
                Do While Not pageReady
                    Application.DoEvents()
                Loop
                stage = 4
                Timer1.Enabled = True
            Catch ex As Exception
                Timer1.Enabled = False
                stage = 0
            End Try
            Return
        End If

        If stage = 4 Then
            Try
                Dim cs = wbsnse.Document.GetElementById("")
                cs.GetElementsByTagName("option").Cast(Of HtmlElement)().First(Function(element) element.GetAttribute("value") = "").SetAttribute("", "")
                cs.SetAttribute("", "")
                cs.RaiseEvent("")
                Do While Not pageReady
                    Application.DoEvents()
                Loop
                stage = 5
                Timer1.Enabled = True
            Catch ex As Exception
                Timer1.Enabled = False
                stage = 0
            End Try
            Return
        End If

        If stage = 5 Then
            Try
                Dim dn = wbsnse.Document.GetElementById("")
                dn.GetElementsByTagName("option").Cast(Of HtmlElement)().First(Function(element) element.GetAttribute("value") = "").SetAttribute("", "")
                dn.RaiseEvent("")
                Do While Not pageReady
                    Application.DoEvents()
                Loop
                stage = 6
                Timer1.Enabled = True
            Catch ex As Exception
                Timer1.Enabled = False
                stage = 0
            End Try
            Return
        End If

        If stage = 6 Then
            Try
                ' Searches every descendant of this element for one whose text equals cell 3 of
                ' the first row of DataGridView1, and stops at the first match.
                Dim holform As HtmlElement = wbsnse.Document.GetElementById("")
                wbsnse.Document.GetElementsByTagName("option")
                For Each htmlel As HtmlElement In holform.All
                    ' If DataGridView1 has no rows, Rows(0) throws and the catch below resets
                    ' stage to 0.
                    If htmlel.InnerText = DataGridView1.Rows(0).Cells(3).Value.ToString() Then
                        ststeme = 1
                        htmlel.SetAttribute("", "")
                        htmlel.RaiseEvent("")
                        Do While Not pageReady
                            Application.DoEvents()
                        Loop
                        Exit For
                    End If
                Next
                ' This branch does not return, so a successful stage 6 goes straight on to run
                ' stage 7 in the same call.
                If ststeme = 1 Then
                    stage = 7
                    Timer1.Enabled = True
                Else
                    ' With no matching option, the record is finished through the database path
                    ' instead: the command runs, the panel is refreshed and the cycle restarts at
                    ' stage 0.
                    Dim conn As New OleDbConnection
                    Dim cmd As New OleDbCommand
                    conn.ConnectionString = My.Settings.clubConnectionString
                    Dim conn22 As New OleDbConnection(My.Settings.clubConnectionString)
                    cmd.Connection = conn : cmd.CommandType = CommandType.Text
                    ' The SQL text is built by joining fixed text with cell 5 of the first row, so
                    ' that cell decides which statement runs.
                    cmd.CommandText = "" & DataGridView1.Rows(0).Cells(5).Value & ""
                    conn.Open()
                    Try
                        Dim ftttt As Object = cmd.ExecuteNonQuery
                    Finally
                        conn.Close()
                    End Try
                    ' Reloads PnAcTv for the id in IdLbl and the picked date, presumably so the
                    ' row just handled is no longer first, though fromRow2Panel is not shown.
                    fromRow2Panel(Me.PnAcTv, Me.IdLbl.Text, DateTimePicker1.Value.Date)
                    Timer1.Enabled = True
                    stage = 0
                    Return
                End If
            Catch ex As Exception
                Timer1.Enabled = True
                stage = 0
                Return
            End Try
        End If

        If stage = 7 Then
            Try
                ' Clicks a page element and waits for the page to load again before stage 8.
                wbsnse.Document.GetElementById("").InvokeMember("click")
                Do While Not pageReady
                    Application.DoEvents()
                Loop
                stage = 8
                Timer1.Enabled = True
                Return
            Catch ex As Exception
                Timer1.Enabled = True
                stage = 0
                Return
            End Try
        End If

        If stage = 8 Then
            Try
                Dim av As String
                ' Cell 4 of the first row picks a row of DataGridView2, one below its value: 2
                ' reads row 1, 3 reads row 2 and 4 reads row 3. Column 2 of that row gives the
                ' option value to select. For example, a value of 3 makes av the text in
                ' DataGridView2.Rows(2).Cells(2).
                Dim bn As Object = DataGridView1.Rows(0).Cells(4).Value
                Select Case bn
                    Case 2
                        av = CStr(DataGridView2.Rows(1).Cells(2).Value)
                    Case 3
                        av = CStr(DataGridView2.Rows(2).Cells(2).Value)
                    Case 4
                        av = CStr(DataGridView2.Rows(3).Cells(2).Value)
                End Select
                Dim cf = wbsnse.Document.GetElementById("")
                cf.SetAttribute("", "")
                cf.RaiseEvent("")
                ' First throws when no option has the value av, and the catch then restarts the
                ' sequence at stage 0.
                wbsnse.Document.GetElementById("").GetElementsByTagName("option").Cast(Of HtmlElement)().First(Function(element) element.GetAttribute("value") = av).SetAttribute("", "")
                Do While Not pageReady
                    Application.DoEvents()
                Loop
                stage = 9
                Timer1.Enabled = True
                Return
            Catch ex As Exception
                Timer1.Enabled = True
                stage = 0
                Return
            End Try
        End If

        If stage = 9 Then
            Try
                ' A second click, after which stage 10 records the result in the database.
                wbsnse.Document.GetElementById("").InvokeMember("click")
                Do While Not pageReady
                    Application.DoEvents()
                Loop
                stage = 10
                Timer1.Enabled = True
            Catch ex As Exception
                Timer1.Enabled = True
                stage = 0
            End Try
            Return
        End If

        ' Runs the same database command and panel refresh as the no-match path of stage 6, which
        ' completes the record after the form has been submitted.
        If stage = 10 Then
            Try
                Dim conn As New OleDbConnection
                Dim cmd As New OleDbCommand
                conn.ConnectionString = My.Settings.clubConnectionString
                Dim conn22 As New OleDbConnection(My.Settings.clubConnectionString)
                cmd.Connection = conn : cmd.CommandType = CommandType.Text
                cmd.CommandText = "" & DataGridView1.Rows(0).Cells(5).Value & ""
                conn.Open()
                Try
                    Dim ftttt As Object = cmd.ExecuteNonQuery
                Finally
                    conn.Close()
                End Try
                fromRow2Panel(Me.PnAcTv, Me.IdLbl.Text, DateTimePicker1.Value.Date)
                ' When the refresh leaves DataGridView1 empty, this returns before stage is reset
                ' or Timer1 is re-enabled, so stage stays at 10.
                If DataGridView1.Rows.Count = 0 Then Return
                ' Otherwise the sequence restarts at stage 0 with the timer on, ready to handle
                ' the next first row.
                stage = 0
                Timer1.Enabled = True
            Catch ex As Exception
                Timer1.Enabled = True
                stage = 0
            End Try
        End If

    End Sub

End Class
