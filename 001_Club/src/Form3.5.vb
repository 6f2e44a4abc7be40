' Renders a local report into in-memory page streams and prints them, and posts SMS-send and
' credit requests to a web service. Export must run before PrintReport: it fills m_streams through
' the CreateStream callback and rewinds each stream. PrintReport then resets m_currentPageIndex
' and starts the job, and each PrintPage call draws one stream and advances the index. SendSms and
' GetCredit share no state with printing; each URL-encodes its fields into a form body, posts it,
' and returns the response text.
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Net
Imports System.Web
Imports System.Math
Imports OTSMS

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index of the next page stream to draw; PrintReport resets it to zero before each print job.
    ''' </summary>
    Private m_currentPageIndex As Integer
    ''' <summary>
    ''' Holds one stream per rendered page, in render order, filled by CreateStream during Export.
    ''' </summary>
    Private m_streams As IList(Of Stream)
    Private printDocument1 As PrintDocument

    Private Sub Export(ByVal report As LocalReport)
        Try
            Dim pageWidth, pageHeight As Integer
            ' In landscape the paper dimensions swap: Letter at 850×1100 gives pageWidth 1100 and
            ' pageHeight 850.
            If printDocument1.DefaultPageSettings.Landscape Then
                pageWidth = printDocument1.DefaultPageSettings.PaperSize.Height
                pageHeight = printDocument1.DefaultPageSettings.PaperSize.Width
            Else
                pageWidth = printDocument1.DefaultPageSettings.PaperSize.Width
                pageHeight = printDocument1.DefaultPageSettings.PaperSize.Height
            End If
            ' PaperSize values are in hundredths of an inch, so dividing by 100 gives inches: 1100
            ' becomes 11 and 850 becomes 8.5.
            Dim deviceInfo As String = "" & pageWidth / 100 & "" & pageHeight / 100 & ""
            ' A new list for each export, so pages from an earlier render are not printed again.
            m_streams = New List(Of Stream)()
            Dim warnings As Warning()
            ' The renderer calls CreateStream for each stream it needs, so m_streams fills as
            ' rendering proceeds.
            report.Render("", deviceInfo, AddressOf CreateStream, warnings)
            ' Each stream is rewound so that the Metafile in PrintPage reads the page from its
            ' start.
            For Each pageStream As Stream In m_streams
                pageStream.Position = 0
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub printDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Using pageImage As New Metafile(m_streams(m_currentPageIndex))
            ' Offsetting by the hard margins aligns the image with the physical page edge rather
            ' than the printable-area origin.
            Dim adjustedRect As New Rectangle(e.PageBounds.Left - CInt(e.PageSettings.HardMarginX), e.PageBounds.Top - CInt(e.PageSettings.HardMarginY), e.PageBounds.Width, e.PageBounds.Height)
            e.Graphics.FillRectangle(Brushes.White, adjustedRect)
            e.Graphics.DrawImage(pageImage, adjustedRect)
            End Using
            m_currentPageIndex += 1
            ' With three pages, the third call leaves the index at 3, which sets HasMorePages to
            ' False and ends the job.
            e.HasMorePages = (m_currentPageIndex < m_streams.Count)
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal textEncoding As Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As Stream
        Dim newStream As Stream = New MemoryStream()
        m_streams.Add(newStream)
        Return newStream
    End Function

    Private Sub PrintReport()
        Try
            ' Export must have produced at least one page before printing.
            If m_streams Is Nothing OrElse m_streams.Count = 0 Then
                Throw New Exception("")
            End If
            If Not printDocument1.PrinterSettings.IsValid Then
                Throw New Exception("")
            Else
                ' Removing the handler before adding it keeps it attached once across repeated
                ' calls, so each page is drawn once and the index advances by one per page.
                RemoveHandler printDocument1.PrintPage, AddressOf printDocument1_PrintPage
                AddHandler printDocument1.PrintPage, AddressOf printDocument1_PrintPage
                m_currentPageIndex = 0
                printDocument1.Print()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Function SendSms(ByVal userName As String, ByVal password As String, ByVal senderNumber As String, ByVal recipients As String, ByVal message As String) As Object
        Dim result As Object
        Dim postData As String
        Dim dataStream As Stream
        Dim response As WebResponse
        Dim responseText As String
        ' User name, password, sender and the trimmed message are URL-encoded, but recipients is
        ' appended as given, so the caller must pass it already encoded.
        postData = "" & WebUtility.UrlEncode(userName) & "" & WebUtility.UrlEncode(password) & "" & WebUtility.UrlEncode(senderNumber) & "" & recipients & "" & WebUtility.UrlEncode(Trim(message))
        Dim request As WebRequest = WebRequest.Create("" & postData)
        request.Method = ""
        Dim byteArray As Byte() = Encoding.UTF8.GetBytes(postData)
        request.ContentType = ""
        ' ContentLength counts UTF-8 bytes, not characters, so non-ASCII text still gets a
        ' matching length.
        request.ContentLength = byteArray.Length
        dataStream = request.GetRequestStream()
        Try
            dataStream.Write(byteArray, 0, byteArray.Length)
        Finally
            dataStream.Close()
        End Try
        response = request.GetResponse()
        Try
            dataStream = response.GetResponseStream()
            Dim reader As New StreamReader(dataStream)
            Try
                responseText = reader.ReadToEnd()
            Finally
                reader.Close()
            End Try
            dataStream.Close()
            ' A non-empty body is returned as is; otherwise the result falls back to the HTTP
            ' status description, which needs the response to be an HttpWebResponse.
            If Len(responseText) > 0 Then
                result = responseText
            Else
                result = CType(response, HttpWebResponse).StatusDescription
            End If
        Finally
            response.Close()
        End Try
        Return result
    End Function

    Private Function GetCredit(ByVal userName As String, ByVal password As String) As String
        Dim result As String
        Dim postData As String
        Dim dataStream As Stream
        Dim response As WebResponse
        Dim responseText As String
        ' Follows the same post-and-read pattern as SendSms, with only the user name and password
        ' in the body.
        postData = "" & WebUtility.UrlEncode(userName) & "" & WebUtility.UrlEncode(password)
        Dim request As WebRequest = WebRequest.Create("" & postData)
        request.Method = ""
        Dim byteArray As Byte() = Encoding.UTF8.GetBytes(postData)
        request.ContentType = ""
        request.ContentLength = byteArray.Length
        dataStream = request.GetRequestStream()
        dataStream.Write(byteArray, 0, byteArray.Length)
        dataStream.Close()
        response = request.GetResponse()
        dataStream = response.GetResponseStream()
        Dim reader As New StreamReader(dataStream)
        responseText = reader.ReadToEnd()
        reader.Close()
        dataStream.Close()
        ' As in SendSms, an empty body falls back to the HTTP status description.
        If Len(responseText) > 0 Then
            result = responseText
        Else
            result = CType(response, HttpWebResponse).StatusDescription
        End If
        response.Close()
        Return result
    End Function

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
