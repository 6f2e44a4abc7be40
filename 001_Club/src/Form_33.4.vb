' Prints one embedded report for each entry the user selects in ListBox1. After the user confirms,
' the click handler writes the value typed in Text_6 and the entry's list position into club_info.
' It then loads the matching report, fills that report's dataset using the Text_6 value and
' renders the report. RenderReport sizes EMF pages from printDoc's paper settings, and the report
' engine writes each page into a MemoryStream that CreateStream supplies and stores in m_streams;
' PrintStreams is called after that. m_streams is rebuilt on each render, so it holds only the
' current entry's pages.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Drawing.Printing

Partial Public Class Form_33
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rendered pages of the most recent RenderReport call, in the order the engine asked for
    ''' streams.
    ''' </summary>
    Private m_streams As IList(Of Stream)
    ''' <summary>
    ''' Supplies the paper size and orientation for rendering; it must already be assigned before
    ''' RenderReport runs.
    ''' </summary>
    Private printDoc As PrintDocument

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim found As Object = Nothing
        Dim names As Object = Nothing
        Dim answer As Integer
        Dim pageCount As Object = Nothing

        ' In VB a string compared with Nothing also matches an empty string, so a blank Text_6
        ' stops here.
        If Text_6.Text = Nothing Then
            MsgBox("未填写完整！", MsgBoxStyle.Exclamation, "提示")
            Text_5.Focus()
            Exit Sub
        End If

        Try
            ' For each selected item this keeps the Name text up to and including its first
            ' apostrophe, so "ab'cd" gives "ab'". A name with no apostrophe gives n = 0 and adds
            ' an empty part. Any error while reading items is swallowed, and found then shows
            ' whether at least one item was read.
            For Each item As Object In ListBox1.SelectedItems
                found = 1
                Dim itemText As String = item.Item("Name").ToString()
                Dim k As String = "'"
                Dim n As Integer = InStr(itemText, k, CompareMethod.Binary)
                Dim part As String = Strings.Left(itemText, n + Len(k) - 1)
                names = names & part & "，"
            Next
        Catch ex As Exception
        End Try

        ' With nothing selected, found stays Nothing, and Nothing = 1 is False, so the warning is
        ' shown.
        If Not found = 1 Then
            MsgBox("未找到相关数据，请重新检查", MsgBoxStyle.Exclamation, "提示")
            Text_5.Focus()
            Exit Sub
        End If

        answer = CInt(MessageBox.Show(CStr("将套打：" & names & "，内容：" & Text_1.Text & "，是否继续？"), "确认", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2))
        If answer = DialogResult.Cancel Then
            Exit Sub
        End If
        ' Only OK continues; closing the dialog any other way also exits.
        If answer <> DialogResult.OK Then
            Exit Sub
        End If

        Try
            Dim connection As New OleDb.OleDbConnection
            Dim command As New OleDb.OleDbCommand
            connection.ConnectionString = My.Settings.My_DB_Connection
            command.Connection = connection
            command.CommandType = CommandType.Text
            For Each selectedItem As Object In ListBox1.SelectedItems
                pageCount += 1 '页码计算
                ' The statement has no WHERE clause, so it sets H and PAGESYS on every row of
                ' club_info.
                command.CommandText = "update club_info set H = ?,PAGESYS=?"
                ' The command object is reused for each item, so the old parameters must be
                ' cleared or they would pile up. OleDb binds the ? markers by the order values are
                ' added: H first, then PAGESYS.
                command.Parameters.Clear()
                command.Parameters.AddWithValue("?", Text_6.Text)
                ' PAGESYS gets the item's 1-based position in the whole list, not its order among
                ' the selected items.
                command.Parameters.AddWithValue("?", CStr(ListBox1.Items.IndexOf(selectedItem) + 1))
                ' A failed update stops the run and its message is shown.
                Try
                    ' The connection is opened and closed once per item, and the Finally block
                    ' closes it even when the update throws.
                    connection.Open()
                    command.ExecuteNonQuery()
                Catch ex As Exception
                    Throw
                Finally
                    connection.Close()
                End Try
                ' A failure while building, rendering or printing this item's report is shown, and
                ' the loop moves on to the next selected item.
                Try
                    Dim param1 As New ReportParameter
                    param1.Name = "pmIter"
                    param1.Values.Add(Text_1.Text & " ") '空格填上去
                    Dim param2 As New ReportParameter
                    param2.Name = "pmText2"
                    param2.Values.Add(Text_2.Text & " ")
                    Dim param3 As New ReportParameter
                    param3.Name = "pmText3"
                    param3.Values.Add(Text_3.Text & " ")
                    ' The item's list index 0 to 4 picks Report1 to Report5; Report5 takes no
                    ' parameters.
                    Select Case ListBox1.Items.IndexOf(selectedItem) + 1
                        Case 1
                            ' Reset clears the previous item's report and data sources, so Add
                            ' below does not stack a second DataSet1.
                            ReportViewer1.Reset()
                            ReportViewer1.LocalReport.ReportEmbeddedResource = "club.Report1.rdlc"
                            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param1, param2, param3})
                            Dim source1 As New ReportDataSource
                            source1.Name = "DataSet1"
                            source1.Value = Me.Page1BindingSource
                            ReportViewer1.LocalReport.DataSources.Add(source1)
                            ' The Fill runs after the binding source is attached. Its argument is
                            ' the same Text_6 value that was just written to club_info.
                            Me.Page1TableAdapter.Fill(Me.Page1DataSet.Page1Table, Text_6.Text)
                        Case 2
                            ReportViewer1.Reset()
                            ReportViewer1.LocalReport.ReportEmbeddedResource = "club.Report2.rdlc"
                            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param1, param2, param3})
                            Dim source2 As New ReportDataSource
                            source2.Name = "DataSet1"
                            source2.Value = Me.PageBindingSource
                            ReportViewer1.LocalReport.DataSources.Add(source2)
                            Me.PageTableAdapter.Fill(Me.PageDataSet.PageTable, Text_6.Text)
                        Case 3
                            ReportViewer1.Reset()
                            ReportViewer1.LocalReport.ReportEmbeddedResource = "club.Report3.rdlc"
                            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param1, param2, param3})
                            Dim source3 As New ReportDataSource
                            source3.Name = "DataSet1"
                            source3.Value = Me.PageBindingSource
                            ReportViewer1.LocalReport.DataSources.Add(source3)
                            Me.PageTableAdapter.Fill(Me.PageDataSet.PageTable, Text_6.Text)
                        Case 4
                            ReportViewer1.Reset()
                            ReportViewer1.LocalReport.ReportEmbeddedResource = "club.Report4.rdlc"
                            ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param1, param2, param3})
                            Dim source4 As New ReportDataSource
                            source4.Name = "DataSet1"
                            source4.Value = Me.PageBindingSource
                            ReportViewer1.LocalReport.DataSources.Add(source4)
                            Me.PageTableAdapter.Fill(Me.PageDataSet.PageTable, Text_6.Text)
                        Case 5
                            ReportViewer1.Reset()
                            ReportViewer1.LocalReport.ReportEmbeddedResource = "club.Report5.rdlc"
                            Dim source5 As New ReportDataSource
                            source5.Name = "DataSet1"
                            source5.Value = Me.Page5BindingSource
                            ReportViewer1.LocalReport.DataSources.Add(source5)
                            Me.Page5TableAdapter.Fill(Me.Page5DataSet.Page5Table, Text_6.Text)
                    End Select
                    ' RenderReport replaces m_streams for this item, and PrintStreams runs right
                    ' after it.
                    ReportViewer1.RefreshReport()
                    RenderReport(ReportViewer1.LocalReport)
                    PrintStreams()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Next
            ' This status text is reached only if no update failed. A report error for a single
            ' item does not prevent it.
            ToolStripStatusLabel_Print.Text = "套打完成"
            Text_5.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RenderReport(ByVal report As LocalReport)
        Try
            Dim pageWidth, pageHeight As Integer
            ' PaperSize is given in hundredths of an inch and describes the portrait sheet, so in
            ' landscape the two values are swapped. Letter (850 x 1100) gives 8.5in x 11in in
            ' portrait and 11in x 8.5in in landscape.
            If printDoc.DefaultPageSettings.Landscape Then
                pageWidth = printDoc.DefaultPageSettings.PaperSize.Height
                pageHeight = printDoc.DefaultPageSettings.PaperSize.Width
            Else
                pageWidth = printDoc.DefaultPageSettings.PaperSize.Width
                pageHeight = printDoc.DefaultPageSettings.PaperSize.Height
            End If
            Dim deviceInfo As String = "<DeviceInfo><OutputFormat>EMF</OutputFormat><PageWidth>" & CStr(pageWidth / 100) & "in</PageWidth><PageHeight>" &
                CStr(pageHeight / 100) & "in</PageHeight><MarginTop>0in</MarginTop><MarginLeft>0in</MarginLeft><MarginRight>0in</MarginRight><MarginBottom>0in</MarginBottom></DeviceInfo>"

            ' Each render starts a new list, so pages from an earlier item are dropped.
            m_streams = New List(Of Stream)()
            Dim warnings As Warning() = Nothing
            ' The engine calls CreateStream for each stream it needs while it renders and writes
            ' the EMF pages into those streams.
            report.Render("Image", deviceInfo, AddressOf CreateStream, warnings)
            For Each stream As Stream In m_streams
                ' Rendering leaves each stream positioned at its end, so each one is rewound to be
                ' read from its start.
                stream.Position = 0L
            Next
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' The name, extension, encoding, MIME type and seek arguments are ignored. Every request gets
    ''' a new MemoryStream, which is appended to m_streams in request order.
    ''' </summary>
    Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As System.Text.Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As Stream
        Dim stream As Stream = New MemoryStream()
        m_streams.Add(stream)
        Return stream
    End Function
End Class
