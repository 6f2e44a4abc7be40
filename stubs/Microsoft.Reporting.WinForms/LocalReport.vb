' Stands in for Microsoft.Reporting.WinForms.LocalReport: it holds the report's name, data sources and parameters,
' and renders them as pages: a title, the parameters, then each data source as a table of its rows. Each page is
' written as an EMF picture (the page as one bitmap) to a stream that the caller's callback hands out.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Public Class LocalReport

    Private ReadOnly params As New List(Of ReportParameter)

    Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)

    Public Property ReportEmbeddedResource As String = ""

    Public Property ReportPath As String = ""

    Public Property EnableExternalImages As Boolean

    Public Sub SetParameters(ByVal parameter As ReportParameter)
        SetParameters(New ReportParameter() {parameter})
    End Sub

    ''' <summary>Sets each parameter; one of the same name is replaced.</summary>
    Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
        For Each p As ReportParameter In parameters
            If p Is Nothing Then Continue For
            params.RemoveAll(Function(q) String.Equals(q.Name, p.Name, StringComparison.OrdinalIgnoreCase))
            params.Add(p)
        Next
    End Sub

    Friend ReadOnly Property Parameters As List(Of ReportParameter)
        Get
            Return params
        End Get
    End Property

    ''' <summary>The report's name: its file name without folder and extension.</summary>
    Friend ReadOnly Property Title As String
        Get
            Dim n As String = If(ReportPath <> "", ReportPath, ReportEmbeddedResource)
            If n Is Nothing OrElse n.Trim() = "" Then Return ""
            n = Path.GetFileNameWithoutExtension(n.Replace("\"c, "/"c))
            Return n.Substring(n.LastIndexOf("."c) + 1)
        End Get
    End Property

    Friend Function ParameterText() As String
        Dim parts As New List(Of String)
        For Each p As ReportParameter In params
            Dim vals(p.Values.Count - 1) As String
            p.Values.CopyTo(vals, 0)
            parts.Add(p.Name & ": " & String.Join(", ", vals))
        Next
        Return String.Join("   ", parts)
    End Function

    ''' <summary>The column names and the rows, as text, of a data source's value.</summary>
    Friend Shared Sub ReadRows(ByVal value As Object, ByRef headers As String(), ByVal rows As List(Of String()))
        headers = New String() {}
        If value Is Nothing Then Return
        Dim props As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(value)
        headers = New String(props.Count - 1) {}
        For i As Integer = 0 To props.Count - 1
            headers(i) = props(i).DisplayName
        Next
        Dim list As Object = ListBindingHelper.GetList(value)
        Dim items As IEnumerable = TryCast(list, IEnumerable)
        If items Is Nothing Then items = New Object() {list}
        For Each item As Object In items
            Dim cells(props.Count - 1) As String
            For i As Integer = 0 To props.Count - 1
                Dim v As Object = props(i).GetValue(item)
                cells(i) = If(v Is Nothing OrElse TypeOf v Is DBNull, "", Convert.ToString(v))
            Next
            rows.Add(cells)
        Next
    End Sub

    Private Shared Function Inches(ByVal deviceInfo As String, ByVal tag As String, ByVal fallback As Double) As Double
        Dim m As Match = Regex.Match(If(deviceInfo, ""), "<" & tag & ">\s*([0-9.]+)\s*in\s*</" & tag & ">", RegexOptions.IgnoreCase)
        Dim v As Double
        If m.Success AndAlso Double.TryParse(m.Groups(1).Value, Globalization.NumberStyles.Float,
                                             Globalization.CultureInfo.InvariantCulture, v) AndAlso v > 0 Then Return v
        Return fallback
    End Function

    ''' <summary>
    ''' Renders the report's pages, each to a stream from createStream. The page size and margins come from
    ''' deviceInfo (PageWidth, PageHeight, MarginTop/Left/Right/Bottom in inches); the format is always EMF.
    ''' </summary>
    Public Sub Render(ByVal format As String, ByVal deviceInfo As String, ByVal createStream As CreateStreamCallback,
                      ByRef warnings As Warning())
        warnings = New Warning() {}
        Const dpi As Integer = 96
        Dim w As Integer = CInt(Inches(deviceInfo, "PageWidth", 8.5) * dpi)
        Dim h As Integer = CInt(Inches(deviceInfo, "PageHeight", 11) * dpi)
        Dim left As Integer = CInt(Inches(deviceInfo, "MarginLeft", 0.5) * dpi)
        Dim top As Integer = CInt(Inches(deviceInfo, "MarginTop", 0.5) * dpi)
        Dim right As Integer = w - CInt(Inches(deviceInfo, "MarginRight", 0.5) * dpi)
        Dim bottom As Integer = h - CInt(Inches(deviceInfo, "MarginBottom", 0.5) * dpi)

        Dim lines As New List(Of String())      ' Nothing marks a gap; a header row follows a gap.
        lines.Add(New String() {Title})
        If params.Count > 0 Then lines.Add(New String() {ParameterText()})
        For Each ds As ReportDataSource In DataSources
            Dim headers As String() = Nothing
            Dim rows As New List(Of String())
            ReadRows(ds.Value, headers, rows)
            lines.Add(Nothing)
            lines.Add(headers)
            lines.AddRange(rows)
        Next

        Dim page As Integer = 0
        Dim i As Integer = 0
        Using f As New Font("DejaVu Sans", 9.0!), bold As New Font("DejaVu Sans", 9.0!, FontStyle.Bold)
            Dim lineHeight As Integer = f.Height + 4
            Do
                page += 1
                Using bmp As New Bitmap(w, h, PixelFormat.Format24bppRgb)
                    Using g As Graphics = Graphics.FromImage(bmp)
                        g.Clear(Color.White)
                        Dim y As Integer = top
                        Do While i < lines.Count AndAlso y + lineHeight <= bottom
                            Dim cells As String() = lines(i)
                            Dim isHeader As Boolean = i > 0 AndAlso lines(i - 1) Is Nothing
                            If cells IsNot Nothing AndAlso cells.Length > 0 Then
                                Dim cw As Single = CSng(right - left) / cells.Length
                                For c As Integer = 0 To cells.Length - 1
                                    Dim r As New RectangleF(left + c * cw, y, cw, lineHeight)
                                    g.DrawString(cells(c), If(isHeader OrElse i = 0, bold, f), Brushes.Black, r)
                                Next
                                If isHeader Then g.DrawLine(Pens.Black, left, y + lineHeight - 1, right, y + lineHeight - 1)
                            End If
                            y += lineHeight
                            i += 1
                        Loop
                    End Using
                    Dim s As Stream = createStream(Title & "_" & page, "emf", Nothing, "image/x-emf", True)
                    WriteEmf(bmp, s)
                End Using
            Loop While i < lines.Count
        End Using
    End Sub

    ''' <summary>Writes the bitmap as an EMF: a header, one STRETCHDIBITS record of the 24-bit bitmap, and EOF.</summary>
    Friend Shared Sub WriteEmf(ByVal bmp As Bitmap, ByVal s As Stream)
        Dim w As Integer = bmp.Width, h As Integer = bmp.Height
        Dim stride As Integer = ((w * 3 + 3) \ 4) * 4
        Dim bits(stride * h - 1) As Byte
        Dim data As BitmapData = bmp.LockBits(New Rectangle(0, 0, w, h), ImageLockMode.ReadOnly, PixelFormat.Format24bppRgb)
        Try
            For y As Integer = 0 To h - 1      ' a DIB runs bottom-up
                Marshal.Copy(IntPtr.Add(data.Scan0, y * data.Stride), bits, (h - 1 - y) * stride, w * 3)
            Next
        Finally
            bmp.UnlockBits(data)
        End Try
        Dim recordSize As Integer = 80 + 40 + bits.Length
        Dim bw As New BinaryWriter(s)
        ' EMR_HEADER: bounds in pixels, frame in hundredths of a millimetre, a 96 dpi reference device
        bw.Write(1) : bw.Write(88)
        bw.Write(0) : bw.Write(0) : bw.Write(w - 1) : bw.Write(h - 1)
        bw.Write(0) : bw.Write(0) : bw.Write(w * 2540 \ 96) : bw.Write(h * 2540 \ 96)
        bw.Write(&H464D4520) : bw.Write(&H10000) : bw.Write(88 + recordSize + 20) : bw.Write(3)
        bw.Write(CShort(1)) : bw.Write(CShort(0)) : bw.Write(0) : bw.Write(0) : bw.Write(0)
        bw.Write(1024) : bw.Write(768) : bw.Write(271) : bw.Write(203)
        ' EMR_STRETCHDIBITS, SRCCOPY, DIB_RGB_COLORS
        bw.Write(81) : bw.Write(recordSize)
        bw.Write(0) : bw.Write(0) : bw.Write(w - 1) : bw.Write(h - 1)
        bw.Write(0) : bw.Write(0) : bw.Write(0) : bw.Write(0) : bw.Write(w) : bw.Write(h)
        bw.Write(80) : bw.Write(40) : bw.Write(120) : bw.Write(bits.Length) : bw.Write(0) : bw.Write(&HCC0020)
        bw.Write(w) : bw.Write(h)
        ' BITMAPINFOHEADER, 24 bits, no compression, 96 dpi
        bw.Write(40) : bw.Write(w) : bw.Write(h) : bw.Write(CShort(1)) : bw.Write(CShort(24)) : bw.Write(0)
        bw.Write(bits.Length) : bw.Write(3780) : bw.Write(3780) : bw.Write(0) : bw.Write(0)
        bw.Write(bits)
        ' EMR_EOF
        bw.Write(14) : bw.Write(20) : bw.Write(0) : bw.Write(16) : bw.Write(20)
        bw.Flush()
    End Sub

End Class
