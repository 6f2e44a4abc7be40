' Prints a report for the number typed into ST_NUMTextBox1 straight to the printer. a4 binds the
' data and report, then setLocalReport renders it to image pages sized from PrintDocument's paper,
' and Print sends them out. The renderer's createStrem callback adds one in-memory stream to
' m_streams each time it is called. pagePrinting then draws them in order, using m_current as the
' page index.
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.IO
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private m_current As Integer
    Private m_streams As IList(Of Stream)
    Private PrintDocument As System.Drawing.Printing.PrintDocument

#Region "Print"
    Public Sub a4()
        Try
            ReportViewer1.Reset()

            Dim rds As New ReportDataSource()

            rds.Name = "DataSet1"
            rds.Value = Me.BindingSource1
            Me.ReportViewer1.LocalReport.DataSources.Add(rds)
            'Setting the report source
            Me.ReportViewer1.LocalReport.ReportPath = "Report2.rdlc"

            ' The table is filled after the data source is bound, so the render below sees the
            ' rows selected by the text box value.
            Me.maindataTableAdapter.Fill(Me.clubDataSet20.maindata, Me.ST_NUMTextBox1.Text)
            ReportViewer1.Refresh()
            Call setLocalReport(Me.ReportViewer1.LocalReport)

            Call Print()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub setLocalReport(ByVal a As LocalReport)
        Try
            Dim w, h As Integer
            ' Landscape swaps the paper's width and height so the rendered page matches the
            ' printed orientation.
            If Me.PrintDocument.DefaultPageSettings.Landscape Then
                w = Me.PrintDocument.DefaultPageSettings.PaperSize.Height
                h = Me.PrintDocument.DefaultPageSettings.PaperSize.Width
            Else
                w = Me.PrintDocument.DefaultPageSettings.PaperSize.Width
                h = Me.PrintDocument.DefaultPageSettings.PaperSize.Height
            End If
            ' PaperSize is in hundredths of an inch, so 850 becomes 8.5in; margins are zero so the
            ' image covers the whole page.
            Dim deviceInfo = String.Concat("<DeviceInfo><PageWidth>", CStr(w / 100), "in</PageWidth><PageHeight>", CStr(h / 100), "in</PageHeight><MarginTop>0in</MarginTop><MarginLeft>0in</MarginLeft><MarginRight>0in</MarginRight><MarginBottom>0in</MarginBottom></DeviceInfo>")
            m_streams = New List(Of Stream)
            Dim warnings() As Warning
            a.Render("image", deviceInfo, AddressOf createStrem, warnings)

            Dim k As Stream
            ' Rewinds each stream so the Metafile in pagePrinting reads from the start rather than
            ' the end written by Render.
            For Each k In m_streams
                k.Position = 0
            Next

        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub pagePrinting(sender As Object, ev As PrintPageEventArgs)
        Try
            Dim k As New Imaging.Metafile(Me.m_streams(Me.m_current))
            ' Subtracting the hard margins moves the origin to the physical paper edge; with
            ' HardMarginX 25 the image starts 25 hundredths left of the printable area.
            Dim d As Rectangle = New Rectangle(ev.PageBounds.Left - CInt(ev.PageSettings.HardMarginX), ev.PageBounds.Top - CInt(ev.PageSettings.HardMarginY), ev.PageBounds.Width, ev.PageBounds.Height)

            ev.Graphics.FillRectangle(Brushes.White, d)
            ev.Graphics.DrawImage(k, d)
            k.Dispose()

            Me.m_current += 1
            ' With three streams, printing stops after index 2, when m_current reaches 3.
            ev.HasMorePages = (Me.m_current < Me.m_streams.Count)
        Catch ex As Exception
            ev.HasMorePages = False
            Throw
        End Try
    End Sub

    Private Function createStrem(ByVal name As String, ByVal a2 As String, ByVal s As System.Text.Encoding, ByVal str As String, ByVal heaad As Boolean) As System.IO.Stream
        Dim k As Stream = New MemoryStream()
        m_streams.Add(k)
        Return k
    End Function

#End Region

#Region "Print General"
    Private Sub Print()
        Try
            If m_streams Is Nothing OrElse m_streams.Count = 0 Then
                Throw New Exception("Error: no stream to print.")
            End If
            If Not Me.PrintDocument.PrinterSettings.IsValid Then
                Throw New Exception("Error: no stream to print.")
            End If

            ' Removing before adding keeps one handler across repeated calls; two would draw each
            ' page twice and skip indices.
            RemoveHandler PrintDocument.PrintPage, AddressOf pagePrinting
            AddHandler PrintDocument.PrintPage, AddressOf pagePrinting
            m_current = 0
            Call PrintDocument.Print()

        Catch ex As Exception
            Throw
        End Try
    End Sub

#End Region

#Region "Error_Printer"
    Private Sub ErrorPrinter_Click(sender As Object, e As EventArgs)
    End Sub

#End Region

End Class
