Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text
Imports System.Threading


Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Compared with the current time in the report key handler. Both sides must be later than that
    ''' time before the report parameters are built and the report is printed.
    ''' </summary>
    Private m_datecheck As DateTime
    ''' <summary>
    ''' Render reads the default page settings from this document, so it must be assigned before the
    ''' print thread runs.
    ''' </summary>
    Private m_printDocument As PrintDocument
#Region "get data"
    ''' <summary>
    ''' Opens the stock database and reads the first row of the query. Columns from that row become
    ''' the captions of three checkboxes. A second connection is built from the same string, but it
    ''' is only ever closed here and never opened.
    ''' </summary>
    Public Sub getDatacome()
        Dim connection As New OleDbConnection
        Dim cmd As New OleDbCommand
        Dim reader As OleDbDataReader
        Dim tcpconnect As OleDbConnection
        connection.ConnectionString = SystemConfig.StockConnectionString

        tcpconnect = New OleDbConnection((SystemConfig.StockConnectionString))
        cmd.Connection = connection
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select id_mm,mo_ta from mat_hang_ban_kt"

        Try
            connection.Open()

            Try
                reader = cmd.ExecuteReader
                reader.Read()
                cbkMayThanh.Text = reader(2).ToString()
                cbkbia.Text = reader(3).ToString()
                cbkNuocNgot.Text = reader(4).ToString()
                reader.Close()
            Catch ex As Exception
                ' After this catch, execution drops through to the closes below, so they run
                ' whether or not the read failed. Closing an already closed reader or connection
                ' does no harm.
                If reader IsNot Nothing Then reader.Close()
                tcpconnect.Close()

            End Try

            If reader IsNot Nothing Then reader.Close()
            tcpconnect.Close()
        Catch ex As OleDb.OleDbException

            ' Reached when Open fails. The reader is still unassigned at that point, which is why
            ' it is checked for Nothing.
            If reader IsNot Nothing Then reader.Close()
            tcpconnect.Close()

        Finally
            ' The main connection is closed on every path, including after a caught exception.
            connection.Close()
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs)

        getDatacome()
    End Sub

#End Region
    ''' <summary>
    ''' Runs the insert through ExecuteReader and shows the first column of the returned row in
    ''' lblThongTin. OleDb binds the three ? markers by position, in the order ngay, deo, ht.
    ''' </summary>
    Private Sub ghiDeoCheck()
        Dim connection As New OleDbConnection
        Dim insertArtist As New OleDbCommand
        Dim reader As OleDbDataReader
        Dim tcpconnect As OleDbConnection
        connection.ConnectionString = SystemConfig.StockConnectionString

        tcpconnect = New OleDbConnection((SystemConfig.StockConnectionString))
        insertArtist.Connection = connection
        insertArtist.CommandType = CommandType.Text
        insertArtist.CommandText = "INSERT INTO doanh_so(ngay,[deo],[ht]) VALUES (?,?,?) "

        Try
            connection.Open()

            Try
                reader = insertArtist.ExecuteReader
                reader.Read()
                lblThongTin.Text = reader(0).ToString()
                reader.Close()
            Catch ex As Exception
                reader.Close()
                tcpconnect.Close()

            End Try

            reader.Close()
            tcpconnect.Close()
        Catch ex As OleDb.OleDbException

            reader.Close()
            tcpconnect.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Reads check_kt and ngay for a product. When the stored date is today, it only closes its
    ''' connections. When the date differs or no row exists, it reopens the connection and runs an
    ''' insert. Every exception is swallowed silently.
    ''' </summary>
    Private Sub isExistMM()

        Dim connection As New OleDbConnection
        Dim cmd As New OleDbCommand
        Dim reader As OleDbDataReader
        Dim tcpconnect As OleDbConnection
        connection.ConnectionString = SystemConfig.StockConnectionString

        tcpconnect = New OleDbConnection((SystemConfig.StockConnectionString))
        cmd.Connection = connection
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select check_kt,ngay from mat_hang_ban_kt WHERE id_mm="

        Try
            connection.Open()
            reader = cmd.ExecuteReader
            reader.Read()
            If (reader.HasRows) Then
                ' CDate parses with the current culture, and the comparison is exact. A stored
                ' value of today at 00:00 equals Date.Now.Date and skips the insert. Today at
                ' 08:15 does not match, so the insert runs.
                If CDate(reader(1).ToString()) = Date.Now.Date Then
                    connection.Close()
                    reader.Close()
                    tcpconnect.Close()
                Else
                    Try
                        connection.Close()
                        reader.Close()
                        tcpconnect.Close()
                        tcpconnect.Open()
                        connection.Open()
                        ' OleDb ignores the @ names and binds the four values by position, in the
                        ' table's column order.
                        cmd.CommandText = "INSERT INTO mat_hang_ban_kt VALUES (@id_mm, @check_kt,@ngay,@mo_ta)"
                        reader = cmd.ExecuteReader
                        reader.Read()
                    Catch ex As Exception
                    End Try

                End If
            Else
                Try
                    connection.Close()
                    reader.Close()
                    tcpconnect.Close()
                    tcpconnect.Open()
                    connection.Open()
                    cmd.CommandText = "INSERT INTO mat_hang_ban_kt VALUES (@id_mm, @check_kt,@ngay,@mo_ta)"
                    reader = cmd.ExecuteReader
                    reader.Read()
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub


    ''' <summary>
    ''' Returns the value read from the first row of date_check. If anything throws, it returns the
    ''' default DateTime, 1/1/0001.
    ''' </summary>
    Private Function getDateNow() As DateTime
        Dim dateVal As DateTime
        Dim connection As New OleDbConnection
        Dim cmd As New OleDbCommand
        Dim reader As OleDbDataReader
        Dim tcpconnect As OleDbConnection
        connection.ConnectionString = SystemConfig.StockConnectionString

        tcpconnect = New OleDbConnection((SystemConfig.StockConnectionString))
        cmd.Connection = connection
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "SELECT *FROM date_check"

        Try
            connection.Open()
            reader = cmd.ExecuteReader
            reader.Read()
            dateVal = CDate(reader(""))
        Catch ex As Exception
        End Try
        Return dateVal
    End Function
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' The DateTime is converted to text using the current culture's format.
        lblNgayHienTai.Text = Date.Now
    End Sub

    ''' <summary>
    ''' Does nothing while the date label is empty. F5 repaints the form. Enter fills txtNgay and
    ''' runs the print key handler. For an account with quyen 1 that passes the time gate, it builds
    ''' three report parameters. If chkInBaoCao is checked, it reloads and prints the report.
    ''' </summary>
    Private Sub btnXemTongBaoCaoHT_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)

        Dim donHang_param1 As ReportParameter
        Dim donHang_param2 As ReportParameter
        Dim donHang_param3 As ReportParameter
        Dim m_reportParameters As ReportParameter()

        If lblNgayXemThongKeDoanhThu.Text = "" Then
            Exit Sub

        End If

        If e.KeyCode = Keys.F5 Then
            Me.Refresh()
        End If

        If e.KeyCode = Keys.Return Then
            txtNgay.Text = lblNgayXemThongKeDoanhThu.Text.Trim().Substring(0, lblNgayXemThongKeDoanhThu.Text.Trim().IndexOf("") + 1)
            btnInBaoCao_KeyDown(sender, e)

            ' A time-only string converts to that time on 1/1/0001. At 14:30 the right side is
            ' #1/1/0001 14:30#, so m_datecheck must fall before it. And does not short-circuit, so
            ' both tests always run.
            If m_datecheck < CDate(Now.ToLongTimeString()) And modulefuncpub.taiKhoan.quyen = 1 Then
                donHang_param1 = New ReportParameter()
                donHang_param1.Name = ""
                donHang_param1.Values.Add(txtThamSo1.Text & "")
                donHang_param2 = New ReportParameter()
                donHang_param2.Name = ""
                donHang_param2.Values.Add(txtThamSo2.Text & "")
                donHang_param3 = New ReportParameter()
                donHang_param3.Name = ""
                donHang_param3.Values.Add(txtThamSo3.Text & "")

                If chkInBaoCao.Checked Then
                    ' The parameters are passed in text box order 1, 2, 3.
                    m_reportParameters = New ReportParameter() {donHang_param1, donHang_param2, donHang_param3}

                    Me.ReportViewer1.LocalReport.SetParameters(m_reportParameters)
                    ' The data set is filled with the txtNgayLoc filter before the refresh, so the
                    ' viewer and the print thread both see the new data.
                    Me.BaoCaoTableAdapter.Fill(Me.BaoCaoDataSet.BaoCao, txtNgayLoc.Text)
                    Me.ReportViewer1.RefreshReport()
                    ' Printing runs off the UI thread. a4 serializes overlapping requests.
                    Dim th As New Thread(AddressOf a4)
                    th.Start()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Callback for LocalReport.Render. Each stream the renderer asks for is a new MemoryStream
    ''' added to m_streams, so the list ends up holding the rendered output in request order.
    ''' </summary>
    Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As Stream
        Dim m_stream As Stream = New MemoryStream()
        m_streams.Add(m_stream)
        Return m_stream
    End Function

    ''' <summary>
    ''' Holds m_printLock so only one render and print pair runs at a time. Render must finish
    ''' filling m_streams before PrintReport. Any failure ends the job quietly.
    ''' </summary>
    Public Sub a4()
        SyncLock m_printLock
            Try
                Render(Me.ReportViewer1.LocalReport)
                PrintReport()
            Catch ex As Exception

            End Try
        End SyncLock
    End Sub

    ''' <summary>
    ''' Shared by every print thread of this form. ReadOnly keeps the lock identity fixed.
    ''' </summary>
    Private ReadOnly m_printLock As New Object()

    ''' <summary>
    ''' PaperSize is measured in hundredths of an inch, and landscape swaps the sides. Portrait 850
    ''' by 1100 gives 8.5in by 11in. Landscape gives 11in by 8.5in.
    ''' </summary>
    Private Sub Render(ByVal report As LocalReport)
        Try
            Dim paperwidth As Double
            Dim paperheight As Double
            If m_printDocument.DefaultPageSettings.Landscape Then
                paperwidth = m_printDocument.DefaultPageSettings.PaperSize.Height
                paperheight = m_printDocument.DefaultPageSettings.PaperSize.Width
            Else
                paperwidth = m_printDocument.DefaultPageSettings.PaperSize.Width
                paperheight = m_printDocument.DefaultPageSettings.PaperSize.Height
            End If
            Dim deviceInfo As String = "<PageWidth>" & paperwidth / 100 & "in</PageWidth><PageHeight>" & paperheight / 100 & "in</PageHeight><MarginTop>0.2in</MarginTop><MarginLeft>0.1in</MarginLeft><MarginRight>0.1in</MarginRight><MarginBottom>0.1in</MarginBottom>"
            ' The list is replaced before rendering so it holds only this run's streams.
            m_streams = New List(Of Stream)()
            Dim warnings As Warning()
            report.Render("Image", deviceInfo, AddressOf CreateStream, warnings)
            For Each stream As Stream In m_streams

                ' Rendering leaves each stream at its end, so each is rewound before it is read.
                stream.Position = 0
            Next
        Catch ex As Exception
            ' The message is shown here, then the exception is rethrown to a4, which stops that
            ' print job.
            MessageBox.Show(ex.Message)
            Throw
        End Try
    End Sub

End Class
