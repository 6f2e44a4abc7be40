' Keeps a once-a-day marker row in DailyTBL, fills ComboBox2 from a database query, and prints the
' RdvNrainBill report straight to a printer. Printing runs in a fixed order: ExportReport renders
' the report into m_streams through the CreateStream callback and rewinds every stream, then
' PrintReport resets m_currentPageIndex and starts printDoc. PrintPage then draws one stream per
' printed page. printDoc must already hold a PrintDocument before a4 is called.
Imports System.IO
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Imaging

Partial Public Class Form278
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the TDate of the newest type-8 row. When its text matches sysdate's date, nothing is
    ''' written; otherwise a new type-8 row dated sysdate is inserted. Every database error is
    ''' swallowed, so a failure leaves the table unchanged without any message.
    ''' </summary>
    Private Sub CheckDailyEntry()
        Dim conn As New OleDbConnection
        Dim cmd As New OleDbCommand

        conn.ConnectionString = constr
        Dim conn2 As New OleDbConnection(constr)
        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT TOP 1 TDate FROM DailyTBL WHERE TYPE=8 order by id desc"
        Try
            conn.Open()
            Dim data As OleDbDataReader = cmd.ExecuteReader()
            data.Read()
            ' An empty table gives no row here, so the Else branch inserts the first marker.
            If data.HasRows Then
                If data.Item(0).ToString = sysdate.Date Then
                    conn.Close()
                    data.Close()
                    conn2.Close()
                    Exit Sub
                Else
                    Try
                        ' The reader and connection are closed and the connection reopened before
                        ' the same command object is reused for the insert.
                        conn.Close()
                        data.Close()
                        conn2.Close()
                        conn2.Open()
                        conn.Open()
                        cmd.CommandText = "INSERT INTO DailyTBL(TDate,TYPE) VALUES('" & sysdate.ToShortDateString & "',8)"
                        data = cmd.ExecuteReader
                        data.Read()
                        data.Close()
                        conn.Close()
                        conn2.Close()
                    Catch ex As Exception
                    End Try
                End If
            Else
                Try
                    conn.Close()
                    data.Close()
                    conn2.Close()
                    conn2.Open()
                    conn.Open()
                    cmd.CommandText = "INSERT INTO DailyTBL(TDate,TYPE) VALUES('" & sysdate.ToShortDateString & "',8)"
                    data = cmd.ExecuteReader
                    data.Read()
                    data.Close()
                    conn.Close()
                    conn2.Close()
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compared with LastDate() in ComboBox2_KeyDown.
    ''' </summary>
    Dim cur As Date

    Private printDoc As PrintDocument
    Private m_dt As DataTable
    Private ds As DataSet

    Private Sub Form278_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Returns the highest id in DailyTBL. A query error leaves sd unset, so Nothing is returned.
    ''' </summary>
    Private Function GetMaxDailyId() As Object
        Dim sd As Object
        Dim conn As OleDbConnection
        Dim cmd As OleDbCommand
        conn = New OleDbConnection
        cmd = New OleDbCommand
        conn.ConnectionString = constr
        Dim conn2 As New OleDbConnection(constr)
        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select MAX(id) as MAX from DailyTBL"
        Try
            conn.Open()
            Dim data As OleDbDataReader
            data = cmd.ExecuteReader
            data.Read()
            sd = CType(data.Item("max"), Object)
            data.Close()
            conn.Close()
        Catch ex As Exception
        End Try
        Return sd
    End Function

    Private Sub ShowCurrentDate(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Label1.Text = CStr(sysdate)
    End Sub

    Private Sub ComboBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If Me.ComboBox2.Text <> "" Then
            If e.KeyCode = Keys.F5 Then
                Me.Refresh()
            End If
            If e.KeyCode = Keys.Enter Then
                ' IndexOf("") returns 0, so this keeps only the first character of the trimmed
                ' text, e.g. "A12 Smith" gives "A".
                Me.TextBox1.Text = Me.ComboBox2.Text.Trim.Substring(0, Me.ComboBox2.Text.Trim.IndexOf("") + 1)
                ProcessKey(sender, e)
                ' The three report parameters are built only when cur is earlier than LastDate()
                ' and the user flag is 1.
                If cur < LastDate() And AppState.Current.UserFlag = 1 Then
                    Dim param1 As New ReportParameter()
                    param1.Name = ""
                    param1.Values.Add(Me.TextBox2.Text & "")
                    Dim param2 As New ReportParameter()
                    param2.Name = ""
                    param2.Values.Add(Me.TextBox3.Text & "")
                    Dim param3 As New ReportParameter()
                    param3.Name = ""
                    param3.Values.Add(Me.TextBox4.Text & "")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Render calls this once per page. Each page gets its own MemoryStream, appended to m_streams,
    ''' so list order matches page order.
    ''' </summary>
    Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As System.Text.Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As Stream
        Dim s As Stream = New MemoryStream
        m_streams.Add(s)
        Return s
    End Function


    ''' <summary>
    ''' Any exception from ExportReport is rethrown and reaches the message box here.
    ''' </summary>
    Public Sub a4()
        Try
            ExportReport(Me.RdvNrainBill.LocalReport)
            PrintReport()
        Catch ex As Exception

            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ExportReport(ByVal report As LocalReport)
        Try
            Dim pageWidth, pageHeight As Integer
            ' In landscape, width and height swap. For a 850 x 1100 paper size, the page is 1100
            ' wide and 850 high.
            If printDoc.DefaultPageSettings.Landscape Then
                pageWidth = printDoc.DefaultPageSettings.PaperSize.Height
                pageHeight = printDoc.DefaultPageSettings.PaperSize.Width
            Else
                pageWidth = printDoc.DefaultPageSettings.PaperSize.Width
                pageHeight = printDoc.DefaultPageSettings.PaperSize.Height
            End If
            ' PaperSize is in hundredths of an inch, so dividing by 100 gives inches, e.g. 1100
            ' becomes 11.
            Dim deviceInfo As String = "" & pageWidth / 100 & "" & pageHeight / 100 & ""
            ' A fresh list each export keeps pages from an earlier render out of this print job.
            m_streams = New List(Of Stream)()
            Dim warnings As Warning()
            report.Render("", deviceInfo, AddressOf CreateStream, warnings)
            ' Rewinding lets each Metafile in PrintPage read its stream from the start.
            For Each stream As Stream In m_streams
                stream.Position = 0
            Next
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim adjustedRect As Rectangle
        Try
            Using pagesize As New Metafile(m_streams(m_currentPageIndex))
            ' Shifting by the hard margins moves the drawing origin to the paper's physical edge.
            ' For example, a HardMarginX of 25 gives a Left of -25.
            adjustedRect = New Rectangle(e.PageBounds.Left - CInt(e.PageSettings.HardMarginX), e.PageBounds.Top - CInt(e.PageSettings.HardMarginY), e.PageBounds.Width, e.PageBounds.Height)
            e.Graphics.FillRectangle(Brushes.White, adjustedRect)
            e.Graphics.DrawImage(pagesize, adjustedRect)
            End Using
            m_currentPageIndex = m_currentPageIndex + 1
            ' With 3 streams, the third call raises the index to 3, so printing stops.
            e.HasMorePages = (m_currentPageIndex < m_streams.Count)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PrintReport()
        Try
            ' Without rendered pages, or with an invalid printer, the thrown exception is
            ' swallowed below and nothing prints.
            If m_streams Is Nothing OrElse m_streams.Count = 0 Then
                Throw New Exception("")
            End If
            If Not printDoc.PrinterSettings.IsValid Then
                Throw New Exception("")
            End If
            ' Removing before adding keeps exactly one PrintPage subscription across repeated
            ' calls.
            RemoveHandler printDoc.PrintPage, AddressOf PrintPage
            AddHandler printDoc.PrintPage, AddressOf PrintPage
            ' Resetting the index makes each print job start at the first page.
            m_currentPageIndex = 0
            printDoc.Print()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RdvNrainBill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The connection opens outside the Try block, so an open failure reaches the caller. Errors
    ''' after that are shown in a message box.
    ''' </summary>
    Public Sub a1()
        Dim conn As OleDbConnection
        Dim row As DataRow
        Dim counter As Object
        conn = New OleDbConnection
        conn.ConnectionString = constr
        conn.Open()
        Try
            ds.Tables.Add(m_dt)
            Call New OleDbDataAdapter("", conn).Fill(m_dt)
            Me.ComboBox2.Items.Clear()
            Me.ProgressBar1.Maximum = m_dt.Rows.Count
            For Each row In m_dt.Rows
                ' Each entry joins the text of the row's first two columns.
                Me.ComboBox2.Items.Add(row(0).ToString & "" & row(1))
                ' counter starts as Nothing, which late-bound addition treats as 0. The bar
                ' therefore shows the number of rows handled.
                counter = counter + 1
                Me.ProgressBar1.Value = CInt(counter)
            Next
            Me.ProgressBar1.Visible = False
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' When called from a worker thread, this re-runs itself on the UI thread. On the UI thread it
    ''' does nothing further.
    ''' </summary>
    Private Sub InvokeOnUiThread()
        Try
            If Me.InvokeRequired Then
                Me.Invoke(New MethodInvoker(AddressOf InvokeOnUiThread))
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
