' A form that shows the clock, loads a stored setting into TextBox2 and prints the local report of
' ReportViewer1 directly to a printer. Pressing F5 in TextBox2 calls a4, which runs Export and
' then PrintReport. Export renders every report page as an EMF image into its own in-memory stream
' in m_streams. PrintReport then starts the PrintDocument pD, whose PrintPage handler draws one
' stream per event, using m_currentPageIndex to track progress. Export must therefore finish
' before PrintReport runs.
Imports System.Text
Imports System.IO
Imports System.Collections.Generic
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing
Imports Microsoft.Reporting.WinForms
Imports System.Data
Imports System.Data.OleDb
Partial Public Class Form288
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Zero-based index of the next stream PrintPage will draw; PrintReport resets it before each
    ''' print job.
    ''' </summary>
    Private m_currentPageIndex As Integer
#Region "variable"
    ''' <summary>
    ''' Used both for its paper size in Export and for printing in PrintReport; if it is Nothing,
    ''' the resulting exception reaches the message box in a4.
    ''' </summary>
    Dim pD As PrintDocument
#End Region

    ''' <summary>
    ''' Opens the database, reads the first row of the setting table and puts its first column into
    ''' TextBox2; reader errors are caught and only lead to closing.
    ''' </summary>
    Private Sub renewService()
        Dim cn = New OleDbConnection()
        Dim cmdADS = New OleDbCommand
        cn.ConnectionString = strDataFile
        Dim cn1 As New OleDbConnection(strDataFile)
        cmdADS.Connection = cn
        cmdADS.CommandType = CommandType.Text
        cmdADS.CommandText = "Select * from setting"
        Dim dr As OleDbDataReader
        Try
            cn.Open()
            Try
                dr = cmdADS.ExecuteReader

                Dim t As Integer = 0
                dr.Read()
                Me.TextBox2.Text = dr(0).ToString

                dr.Close()
            Catch ex As Exception
                If dr IsNot Nothing Then dr.Close()
                cn1.Close()
            End Try
            If dr IsNot Nothing Then dr.Close()
            cn1.Close()
            cn.Close()
        Catch ex As OleDbException
            If dr IsNot Nothing Then dr.Close()
            cn1.Close()
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads one row and ends at once when its second column holds today's date; otherwise,
    ''' including when no row comes back, it reopens the connections and runs a further command.
    ''' </summary>
    Private Sub checkDate()
        Dim cn = New OleDbConnection()
        Dim cmd = New OleDbCommand
        cn.ConnectionString = strDataFile
        Dim cn1 As New OleDbConnection(strDataFile)
        cmd.Connection = cn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = ""
        Try
            cn.Open()
            Dim dr As OleDbDataReader = cmd.ExecuteReader
            dr.Read()
            If dr.HasRows Then
                ' Now.Date has no time part, so a stored value with a time other than midnight
                ' never compares equal and takes the reload path.
                If DateTime.Compare(CDate(dr(1).ToString), Now.Date) = 0 Then
                    cn.Close()
                    dr.Close()
                    cn1.Close()
                    Exit Sub
                End If
                Try
                    cn.Close()
                    dr.Close()
                    cn1.Close()
                    cn1.Open()
                    cn.Open()
                    cmd.CommandText = ""
                    dr = cmd.ExecuteReader
                    dr.Read()
                Catch ex As Exception

                End Try
            Else
                Try
                    cn.Close()
                    dr.Close()
                    cn1.Close()
                    cn1.Open()
                    cn.Open()
                    cmd.CommandText = ""
                    dr = cmd.ExecuteReader
                    dr.Read()
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
        Finally
            ' Runs on every path, including the early Exit Sub, so the connections are closed
            ' again even after the reopen in either branch.
            cn.Close()
            cn1.Close()

        End Try
    End Sub

    Private Sub button1_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Returns the value read from the first row; if opening, reading or converting fails, the
    ''' error is swallowed and Nothing is returned.
    ''' </summary>
    Private Function printerr() As Object
        Dim printerName As Object
        Dim cn = New OleDbConnection()
        Dim cmd = New OleDbCommand
        cn.ConnectionString = strDataFile
        Dim cn1 As New OleDbConnection(strDataFile)
        cmd.Connection = cn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = ""
        Try
            cn.Open()
            Dim dr As OleDbDataReader = cmd.ExecuteReader

            Dim t As Integer = 0
            dr.Read()
            printerName = CStr(dr(""))
            dr.Close()
        Catch ex As Exception
        Finally
            cn.Close()

        End Try
        Return printerName
    End Function

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs)
        ' Writes the current local date and time each time the timer fires.
        Me.TextBox1.Text = Now.ToString
    End Sub

    Private Sub TextBox2_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        ' Keys are ignored while TextBox2 is empty.
        Select Case True
            Case Me.TextBox2.Text = ""

            Case Else
                Select Case e.KeyCode
                    Case Keys.F5
                        ' F5 renders and prints the report.
                        Call a4()

                    Case Keys.Enter
                        Me.Label1.Text = Me.TextBox2.Text.Trim.Substring(0, Me.TextBox2.Text.Trim.IndexOf("") + 1)
                        Call TextBox1_KeyDown(sender, e)
                        ' CheckState.Checked has the value 1, so the second half is always true
                        ' and the branch depends only on dt being earlier than Today.
                        If DateTime.Compare(dt, Today) < 0 And System.Windows.Forms.CheckState.Checked = 1 Then
                            ' Builds report parameters named _002, type and type2 from the price
                            ' box and the two numeric controls.
                            Dim paramList As New ReportParameter
                            paramList.Name = "_002"
                            paramList.Values.Add(Format(Me.Textprice.Text, ""))
                            Dim paramList1 As New ReportParameter
                            paramList1.Name = "type"
                            paramList1.Values.Add(Format(Me.NumericUpDown2.Text, ""))
                            Dim paramList2 As New ReportParameter
                            paramList2.Name = "type2"
                            paramList2.Values.Add(Format(Me.NumericUpDown3.Text, ""))
                        End If
                End Select
        End Select

    End Sub

    ' Routine to provide to the report renderer, in order to
    ' save an image for the respective page
    Private Function CreateStream(ByVal name As String, _
                                  ByVal fileNameExtension As String, _
                                  ByVal encoding As Encoding, _
                                  ByVal mimetype As String, _
                                  ByVal willSeek As Boolean) As Stream

        ' The renderer calls this once per page, so m_streams ends up holding the pages in order,
        ' one MemoryStream each.
        Dim stream As Stream = New MemoryStream()

        m_streams.Add(stream)
        Return stream
    End Function    ' CreateStream

    Public Sub a4()
        Try
            ' Any failure in rendering or printing, including the rethrows below, ends up in this
            ' message box.
            Export(Me.ReportViewer1.LocalReport)
            PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' Routine to export the report to a series of emf files
    Private Sub Export(ByVal report As LocalReport)
        Try

            ' Determine the size of the paper
            Dim width As Integer
            Dim height As Integer
            ' PaperSize is in hundredths of an inch, portrait-oriented; for landscape the two
            ' sides are swapped. For example, 850 by 1100 becomes a width of 11in and a height of
            ' 8.5in.
            If pD.DefaultPageSettings.Landscape Then
                width = pD.DefaultPageSettings.PaperSize.Height
                height = pD.DefaultPageSettings.PaperSize.Width
            Else
                width = pD.DefaultPageSettings.PaperSize.Width
                height = pD.DefaultPageSettings.PaperSize.Height
            End If

            ' Set the device information for the paper size.
            Dim strDeviceInfo As String = _
                                                        "<DeviceInfo>" + _
                                                        "<OutputFormat>EMF</OutputFormat>" + _
                                                        "<PageWidth>" & width / 100 & "in</PageWidth>" + _
                                                        "<PageHeight>" & height / 100 & "in</PageHeight>" + _
                                                        "<MarginTop>0.0in</MarginTop>" + _
                                                        "<MarginLeft>0.0in</MarginLeft>" + _
                                                        "<MarginRight>0.0in</MarginRight>" + _
                                                        "<MarginBottom>0.0in</MarginBottom>" + _
                                                        "</DeviceInfo>"
            Dim warnings As Warning()
            ' A fresh list drops the streams from any earlier print run before rendering adds new
            ' ones.
            m_streams = New List(Of Stream)()

            ' The "image" renderer with EMF output produces one metafile per page through
            ' CreateStream.
            report.Render("image", strDeviceInfo, AddressOf CreateStream, warnings)
            For Each stream As Stream In m_streams
                ' Rewinds each stream, because the renderer leaves it at its end and Metafile
                ' reads from the current position.
                stream.Position = 0
            Next
        Catch ex As Exception
            ' Rethrows unchanged, so a4 reports the error.
            Throw

        End Try

    End Sub ' Export

    ' Handler for PrintPageEvents
    Private Sub PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        Try
            ' Load each stream (each page) and print it
            Using pageImage As New Metafile(m_streams(m_currentPageIndex))

            ' Adjust rendering area for margin
            Dim adj As Rectangle = New Rectangle(ev.PageBounds.Left - CInt(ev.PageSettings.HardMarginX), ev.PageBounds.Top - CInt(ev.PageSettings.HardMarginY), ev.PageBounds.Width, ev.PageBounds.Height)
            ' A white background keeps transparent parts of the metafile blank.
            ev.Graphics.FillRectangle(Brushes.White, adj)
            ev.Graphics.DrawImage(pageImage, adj)
            End Using
            ' Prepare for the next page. Make sure we haven't hit the end.
            m_currentPageIndex += 1
            ' With three streams, the third call leaves the index at 3, and 3 < 3 is false, so
            ' printing stops.
            ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ' Routine to print the rendered pages
    Private Sub PrintReport()
        Try
            ' Printing requires Export to have produced at least one page.
            If m_streams Is Nothing OrElse m_streams.Count = 0 Then
                Throw New Exception("")
            End If
            ' Stops before printing if the printer settings do not name a usable printer.
            If Not pD.PrinterSettings.IsValid Then
                Throw New Exception("")
            End If
            ' Removing first keeps repeated runs from attaching the handler twice, which would
            ' advance two pages per PrintPage event.
            RemoveHandler pD.PrintPage, AddressOf PrintPage
            AddHandler pD.PrintPage, AddressOf PrintPage
            m_currentPageIndex = 0
            ' Finally print the document. The EMF images will be
            ' given to the PrintPage() where they are stretched
            ' and outputted to the printer
            pD.Print()
        Catch ex As Exception
            Throw

        End Try
    End Sub

    Private Sub export_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

End Class
