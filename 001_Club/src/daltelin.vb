Imports System.Data.OleDb

Partial Public Class daltelin
    Inherits Form

    ''' <summary>
    ''' Runs one step of a fixed browser form-filling sequence per call, chosen by the shared dgg
    ''' field. Each successful step sets count to 0, advances dgg and returns 1, so the caller must
    ''' invoke it repeatedly to walk from step 0 to step 11. A failed step throws inside its Try and
    ''' moves on to the next grid row, retrying the same dgg step with that row.
    ''' </summary>
    Public Function Button2_Click(sender As Object, e As EventArgs)

        ' count starts at 1 and is cleared only by a step that finishes, so it stays 1 when no
        ' step succeeded during this call.
        count = 1
        ' rowIndex picks the grid row that steps 4, 5 and 10 read. For the other steps it only
        ' limits how many times a failing step is retried.
        For rowIndex = 0 To DataGridView1.Rows.Count - 1
            If dgg = 0 Then
                Try
                    ' Enumerable.First throws InvalidOperationException when no option has the
                    ' wanted text. The Catch below turns that into a retry on the next row.
                    Dim agency = Me.WebBrowser1.Document.GetElementById("order_agency_id")
                    agency.GetElementsByTagName("option") _
                        .Cast(Of HtmlElement).First(Function(x) x.InnerText = "SKYWAY") _
                        .SetAttribute("selected", "")
                    agency.RaiseEvent("")

                    ' Application.DoEvents pumps the message queue until the page reports
                    ' Complete. Other event handlers, including this one, can run during the wait.
                    While Not (Me.WebBrowser1.ReadyState = WebBrowserReadyState.Complete)
                        Application.DoEvents()
                    End While

                    count = 0
                    dgg = 1
                    Return 1
                Catch ex As Exception
                    Continue For
                End Try

            ElseIf dgg = 1 Then
                Try
                    Dim list = Me.WebBrowser1.Document.GetElementById("")
                    list.GetElementsByTagName("option") _
                        .Cast(Of HtmlElement).First(Function(x) x.InnerText = "") _
                        .SetAttribute("selected", "")
                    list.RaiseEvent("")

                    While Not (Me.WebBrowser1.ReadyState = WebBrowserReadyState.Complete)
                        Application.DoEvents()
                    End While

                    count = 0
                    dgg = 2
                    Return 1
                Catch ex As Exception
                    Continue For
                End Try

            ElseIf dgg = 2 Then
                Try
                    Dim login = Me.WebBrowser1.Document.GetElementById("ticket_dt")
                    ' IIf evaluates both formats before choosing. When CheckBox1 is checked the
                    ' value is month/day/four-digit year, each of month and day two digits.
                    login.SetAttribute("value", IIf(CheckBox1.Checked, Format(DateTimePicker1.Value.Date, "MM/dd/yyyy"), Format(DateTimePicker1.Value.Date, "")))
                    login.RaiseEvent("")

                    ' Gets the same date text as the field above, so both date fields always hold
                    ' equal values.
                    Dim login3 = Me.WebBrowser1.Document.GetElementById("ret_dt")
                    login3.SetAttribute("value", IIf(CheckBox1.Checked, Format(DateTimePicker1.Value.Date, "MM/dd/yyyy"), Format(DateTimePicker1.Value.Date, "")))
                    login3.RaiseEvent("")

                    While Not (Me.WebBrowser1.ReadyState = WebBrowserReadyState.Complete)
                        Application.DoEvents()
                    End While

                    count = 0
                    dgg = 3
                    Return 1
                Catch ex As Exception
                    Continue For
                End Try

            ElseIf dgg = 3 Then
                Try
                    ' cm.Substring(1, 2) takes the two characters after the first; for "XAB9" it
                    ' yields "AB". A cm shorter than three characters throws
                    ' ArgumentOutOfRangeException, which leads to a retry.
                    Dim iata = Me.WebBrowser1.Document.GetElementById("C_iata_id")
                    iata.GetElementsByTagName("option") _
                        .Cast(Of HtmlElement).First(Function(x) x.InnerText = cm.Substring(1, 2)) _
                        .SetAttribute("selected", "selected")
                    iata.RaiseEvent("")

                    While Not (Me.WebBrowser1.ReadyState = WebBrowserReadyState.Complete)
                        Application.DoEvents()
                    End While

                    count = 0
                    dgg = 4
                    Return 1
                Catch ex As Exception
                    Continue For
                End Try

            ElseIf dgg = 4 Then
                Try
                    ' Matches the option whose text equals column 1 of the current row. A null
                    ' cell makes ToString throw, so that row is skipped.
                    Dim com = Me.WebBrowser1.Document.GetElementById("com")
                    com.GetElementsByTagName("option") _
                        .Cast(Of HtmlElement).First(Function(x) x.InnerText = DataGridView1.Rows(rowIndex).Cells(1).Value.ToString) _
                        .SetAttribute("selected", "")
                    com.RaiseEvent("")

                    While Not (Me.WebBrowser1.ReadyState = WebBrowserReadyState.Complete)
                        Application.DoEvents()
                    End While

                    count = 0
                    dgg = 5
                    Return 1
                Catch ex As Exception
                    Continue For
                End Try

            ElseIf dgg = 5 Then
                Try
                    ' Searches every option element in the whole document, not one list. The first
                    ' option whose text equals column 3 of the current row is picked.
                    Dim options As HtmlElementCollection = Me.WebBrowser1.Document.GetElementsByTagName("option")
                    ' If no option matches, the loop ends without an exception or return. The
                    ' outer For then tries the same step with the next row.
                    For Each opt As HtmlElement In options
                        If opt.InnerText = DataGridView1.Rows(rowIndex).Cells(3).Value Then
                            opt.SetAttribute("selected", "")
                            opt.RaiseEvent("")

                            While Not (Me.WebBrowser1.ReadyState = WebBrowserReadyState.Complete)
                                Application.DoEvents()
                            End While

                            count = 0
                            dgg = 6
                            Return 1
                        End If
                    Next
                Catch ex As Exception
                    Continue For
                End Try

            ElseIf dgg = 6 Then
                Try
                    Me.WebBrowser1.Document.GetElementById("").InvokeMember("click")

                    While Not (Me.WebBrowser1.ReadyState = WebBrowserReadyState.Complete)
                        Application.DoEvents()
                    End While

                    count = 0
                    dgg = 7
                    Return 1
                Catch ex As Exception
                    Continue For
                End Try

            ElseIf dgg = 7 Then
                Dim selectedText As Object
                ' Always reads row 0, column 4, whatever rowIndex is. A value of 2, 3 or 4 selects
                ' DataGridView2 row 1, 2 or 3, column 2; for 3 that is
                ' DataGridView2.Rows(2).Cells(2).
                Select Case DataGridView1.Rows(0).Cells(4).Value
                    Case 2
                        selectedText = DataGridView2.Rows(1).Cells(2).Value
                    Case 3
                        selectedText = DataGridView2.Rows(2).Cells(2).Value
                    Case 4
                        selectedText = DataGridView2.Rows(3).Cells(2).Value
                End Select

                Try
                    Dim field = Me.WebBrowser1.Document.GetElementById("")
                    field.SetAttribute("", "")
                    field.RaiseEvent("")

                    While Not (Me.WebBrowser1.ReadyState = WebBrowserReadyState.Complete)
                        Application.DoEvents()
                    End While

                    ' The option is chosen only after the preceding field's event has fired and
                    ' the page has finished loading, so the list's options are expected to be
                    ' present by then.
                    Me.WebBrowser1.Document.GetElementById("") _
                        .GetElementsByTagName("option") _
                        .Cast(Of HtmlElement).First(Function(x) x.InnerText = selectedText) _
                        .SetAttribute("selected", "")

                    While Not (Me.WebBrowser1.ReadyState = WebBrowserReadyState.Complete)
                        Application.DoEvents()
                    End While

                    count = 0
                    ' This step advances dgg straight to 9, and no branch handles the value 8.
                    dgg = 9
                    Return 1
                Catch ex As Exception
                    Continue For
                End Try

            ElseIf dgg = 9 Then
                Try
                    Me.WebBrowser1.Document.GetElementById("").InvokeMember("click")

                    While Not (Me.WebBrowser1.ReadyState = WebBrowserReadyState.Complete)
                        Application.DoEvents()
                    End While

                    count = 0
                    dgg = 10
                    Return 1
                Catch ex As Exception
                    Continue For
                End Try

            ElseIf dgg = 10 Then
                Dim conn As OleDbConnection
                Dim cmd As OleDbCommand

                ' A new connection and command are built on every pass through this step. The
                ' Finally block below closes the connection and disposes the command whether the
                ' step succeeds or throws.
                conn = New OleDbConnection
                cmd = New OleDbCommand
                conn.ConnectionString = My.Settings.ConnectionString

                cmd.Connection = conn
                cmd.CommandType = CommandType.Text
                ' Column 5 of the current row is appended with each single quote doubled, so
                ' O'Neil becomes O''Neil, and a closing quote follows. Convert.ToString turns a
                ' null cell into an empty string.
                cmd.CommandText = "" & Convert.ToString(DataGridView1.Rows(rowIndex).Cells(5).Value).Replace("'", "''") & "'"

                Try
                    conn.Open()
                    ' The reader is opened and closed at once, and no rows are read. Calling Close
                    ' on an already closed connection, as the Finally does, has no effect.
                    Dim reader As OleDbDataReader = cmd.ExecuteReader()
                    conn.Close()
                    reader.Close()

                    count = 0
                    dgg = 11
                    Return 1
                Catch ex As Exception
                    Continue For
                Finally
                    conn.Close()
                    cmd.Dispose()
                End Try

            ElseIf dgg = 11 Then
                ' Calls Button3_Click and then waits for the page to load. Setting dgg back to 0
                ' makes the next call start the sequence again.
                Button3_Click(sender, e)

                While Not (Me.WebBrowser1.ReadyState = WebBrowserReadyState.Complete)
                    Application.DoEvents()
                End While

                count = 0
                dgg = 0
                Return 1
            End If
        Next

        ' This is reached only after every row has been tried without a step returning. An empty
        ' grid returns 1 with count set to 1; otherwise the function ends with no explicit return
        ' value.
        If DataGridView1.Rows.Count = 0 Then
            count = 1
            Return 1
        End If
    End Function
End Class
