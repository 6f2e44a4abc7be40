' Renders a local report into in-memory pages and prints them one per page event, and fills a
' combo box from an OLE DB query while a progress bar advances. Export must run before Print. It
' sizes the render from the print document's default paper, and CreateStream collects every stream
' the renderer asks for into the shared streams list. Print resets currentPageIndex, and PrintPage
' then draws one stream per event until the index reaches the stream count. The change method
' swaps the picture box image for a file named from the text box and disposes the image it
' replaced.
Imports System.IO
Imports System.Text

Partial Public Class Form2d
    Inherits System.Windows.Forms.Form

    Private currentPageIndex As Integer
    Private streams As IList(Of Stream)
    Private printDoc As System.Drawing.Printing.PrintDocument
    Private dt As DataTable
    Private Sub Export(ByVal report As Microsoft.Reporting.WinForms.LocalReport)
        Try
            Dim pageHeight As Integer
            Dim pageWidth As Integer
            ' In landscape the paper's height becomes the page width, so the rendered page matches
            ' the rotated sheet.
            If printDoc.DefaultPageSettings.Landscape Then
                pageWidth = printDoc.DefaultPageSettings.PaperSize.Height
                pageHeight = printDoc.DefaultPageSettings.PaperSize.Width
            Else
                pageWidth = printDoc.DefaultPageSettings.PaperSize.Width
                pageHeight = printDoc.DefaultPageSettings.PaperSize.Height
            End If
            ' PaperSize is in hundredths of an inch, so dividing by 100 gives inches; for example,
            ' 850 by 1100 becomes 8.5in by 11in.
            Dim deviceInfo As String = "rs:PageWidth=" & (pageWidth / 100) & "in&rs:PageHeight=" & (pageHeight / 100) & "in&rc:Toolbar=False"
            ' A fresh list keeps pages from an earlier render from being printed again.
            streams = New List(Of Stream)
            Dim warnings As Microsoft.Reporting.WinForms.Warning()
            report.Render("", deviceInfo, AddressOf CreateStream, warnings)
            ' Rewinding each stream lets PrintPage read every page from its start.
            For Each stream As Stream In streams
                stream.Position = 0
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Render calls this once per page it produces, so the list order is the page order.
    ''' </summary>
    Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As Stream
        Dim stream As Stream = New MemoryStream()
        streams.Add(stream)
        Return stream
    End Function
    Private Sub PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Using pageImage As New System.Drawing.Imaging.Metafile(streams(currentPageIndex))
            ' The graphics origin sits at the printer's hard margin, so subtracting the hard
            ' margins places the page at the margin bounds on paper.
            Dim adjustedRect = New System.Drawing.Rectangle(ev.MarginBounds.Left - CInt(ev.PageSettings.HardMarginX), ev.MarginBounds.Top - CInt(ev.PageSettings.HardMarginY), ev.MarginBounds.Width, ev.MarginBounds.Height)
            ' The white fill under the image makes transparent areas print as white.
            ev.Graphics.FillRectangle(Brushes.White, adjustedRect)
            ev.Graphics.DrawImage(pageImage, adjustedRect)
            End Using
            currentPageIndex += 1
            ' The print job keeps raising page events until every stream has been drawn.
            ev.HasMorePages = (currentPageIndex < streams.Count)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Print()
        Try
            If streams Is Nothing Then
                Throw New Exception("")
            End If
            If streams.Count = 0 Then
                Throw New Exception("")
            End If
            If Not printDoc.PrinterSettings.IsValid Then
                Throw New Exception("")
            Else
                ' Removing the handler before adding it keeps only one attached when Print runs
                ' more than once, so each event draws one page.
                RemoveHandler printDoc.PrintPage, AddressOf PrintPage
                AddHandler printDoc.PrintPage, AddressOf PrintPage
                currentPageIndex = 0
                printDoc.Print()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Public Sub a1()
        Dim cn As New OleDb.OleDbConnection
        cn.ConnectionString = ""
        cn.Open()
        Try
            Me.dt = New DataTable
            Me.ds.Tables.Add(Me.dt)
            Dim os As New OleDb.OleDbDataAdapter("", cn)
            os.Fill(Me.dt)
            Me.ComboBox1.Items.Clear()
            ' The maximum equals the row count, so the counter reaches it exactly on the last row;
            ' with no rows the loop never runs.
            Me.ProgressBar1.Maximum = Me.dt.Rows.Count
            Dim counter
            For Each row As DataRow In Me.dt.Rows
                ' Each item joins the first two columns of its row.
                Me.ComboBox1.Items.Add(row(0).ToString & "" & row(1))
                counter += 1
                Me.ProgressBar1.Value = counter
            Next

            Me.ProgressBar1.Visible = False
            cn.Close()

        Catch ex As Exception

            Dim message As String = ex.Message
            MsgBox(message)
        Finally
            cn.Close()
        End Try
    End Sub
    Private Sub EnsureUiThread()
        Try
            If Me.InvokeRequired Then
                ' The call re-enters on the UI thread, where InvokeRequired is false, so it
                ' returns there.
                Me.Invoke(New MethodInvoker(AddressOf EnsureUiThread))
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub change()
        Dim imagePath As String
        ' The previous image is kept so it can be disposed once it has been replaced.
        Dim old As Image = Me.PictureBox1.Image
        Try
            If Me.TextBox1.Text <> "" Then
                imagePath = String.Format("", Me.TextBox1.Text)
                Me.PictureBox1.Image = Image.FromFile(imagePath)
                Me.PictureBox1.Refresh()
                Me.PictureBox1.Show()
                Me.PictureBox1.BringToFront()
            Else
                Me.PictureBox1.Image = Me.PictureBox1.ErrorImage
                Me.PictureBox1.Refresh()
            End If

        Catch ex As Exception

            Me.PictureBox1.Image = Me.PictureBox1.ErrorImage
            Me.PictureBox1.Refresh()

        End Try
        ' The old image is disposed only when it was actually replaced and is not the ErrorImage,
        ' which the picture box still shows.
        If old IsNot Nothing AndAlso old IsNot Me.PictureBox1.Image AndAlso old IsNot Me.PictureBox1.ErrorImage Then old.Dispose()

    End Sub



    Private Sub Form2d_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combo box is filled before the form is first shown.
        a1()
    End Sub

    Private Sub Form2d_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.ComboBox1.Focus()
        Me.Label2.Text = Me.TextBox3.Text
    End Sub

    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Form2d_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Either radio button choice sends focus back to the combo box.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.ComboBox1.Focus()
    End Sub


    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Me.ComboBox1.Focus()
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter
    End Sub
End Class
