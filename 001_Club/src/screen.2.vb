' Pastes tab-separated clipboard text, such as rows copied from a spreadsheet, into the form's
' grid dgv. Several routines do this, differing in where they start, how they split lines, whether
' they convert values and whether they add rows. Each walks the text line by line and cell by cell
' from an anchor cell, writing only into cells that fit. The class also saves the bound data,
' toggles a Boolean first column on click, attaches a context menu to a selection and opens a
' report form.
Partial Public Class screen
    Inherits Form

    Private Sub pastefromexceltowithoutheader()
        Dim sc As DataGridViewCell
        Dim map As Dictionary(Of Integer, Dictionary(Of Integer, String))
        Dim row As Integer
        Dim dgvc As DataGridViewCell

        If dgv.SelectedCells.Count = 0 Then
            MessageBox.Show("Select cell A1 or select cells which don't hav A1", "Information", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Starts from the top-left corner of the selection rather than the last clicked cell; the
        ' count check above means this never returns Nothing.
        sc = GetTopLevelMostCell(dgv)
        ' Outer keys are line indexes and inner keys are column indexes, both counting from zero.
        map = ParseClipBoardDataWithoutHeader(Clipboard.GetText())
        row = sc.RowIndex

        For Each key As Integer In map.Keys
            Dim col As Integer = sc.ColumnIndex

            For Each key2 As Integer In map(key).Keys
                ' Cells past the last column or row are skipped, not added, but col still advances
                ' so later values keep their positions.
                If col <= dgv.Columns.Count - 1 AndAlso row <= dgv.Rows.Count - 1 Then
                    dgvc = dgv.Item(col, row)
                    ' Spreadsheet text ends with a newline, so splitting leaves a final empty
                    ' line; "a\tb\r\n" gives two lines, map.Count is 2 and key 1 holds one empty
                    ' string, so the loop stops instead of blanking a cell.
                    If key = map.Count - 1 AndAlso map(key).Count = 1 AndAlso map(key)(key2).Length = 0 Then Exit Sub
                    dgvc.Value = map(key)(key2)
                End If

                col += 1
            Next

            row += 1
        Next
    End Sub

    Private Function GetTopLevelMostCell(dgv As DataGridView) As DataGridViewCell
        Dim sc As DataGridViewCell
        Dim topRow As Integer
        Dim leftColumn As Integer

        If dgv.SelectedCells.Count <> 0 Then
            ' Starting from the grid's last row and column lets any selected index replace them.
            ' The minimums are taken separately, so cells at (row 2, col 5) and (row 4, col 1)
            ' yield (row 2, col 1), which may itself be unselected.
            topRow = dgv.Rows.Count - 1
            leftColumn = dgv.Columns.Count - 1

            'find the top row and the left column of the selected cells
            For Each c As DataGridViewCell In dgv.SelectedCells
                If c.RowIndex < topRow Then topRow = c.RowIndex
                If c.ColumnIndex < leftColumn Then leftColumn = c.ColumnIndex
            Next

            sc = dgv.Item(leftColumn, topRow)
        Else
            sc = Nothing
        End If

        Return sc
    End Function

    Private Function ParseClipBoardDataWithoutHeader(ByVal clipboardData As String) As Dictionary(Of Integer, Dictionary(Of Integer, String))
        Dim rval As New Dictionary(Of Integer, Dictionary(Of Integer, String))
        ' Splitting on LF and trimming a trailing CR from each line accepts both CRLF and LF text.
        Dim lines As String() = clipboardData.Split(CChar(vbLf))

        For li As Integer = 0 To lines.Length - 1
            rval(li) = New Dictionary(Of Integer, String)
            Dim row As String() = lines(li).TrimEnd(CChar(vbCr)).Split(CChar(vbTab))

            If row.Length = 0 Then
                rval(li)(0) = String.Empty
            Else
                For ri As Integer = 0 To row.Length - 1
                    rval(li)(ri) = row(ri)
                Next
            End If
        Next

        Return rval
    End Function

    Private Sub ExcelToDataGridView()
        Try
            Dim lines As String() = Clipboard.GetText().Split(CChar(vbLf))
            Dim sameCount As Integer = 0
            ' A current cell is required here; pasting starts at it.
            Dim startRow As Integer = dgv.CurrentCell.RowIndex
            Dim startColumn As Integer = dgv.CurrentCell.ColumnIndex
            Dim dgvc As DataGridViewCell
            Dim sl As String()

            For Each line As String In lines
                ' Stops at the first empty line or when rows run out; no rows are added.
                If startRow >= dgv.RowCount OrElse line.Length <= 0 Then Exit For

                sl = line.Split(CChar(vbTab))

                For c As Integer = 0 To sl.GetLength(0) - 1
                    If startColumn + c >= dgv.ColumnCount Then Exit For

                    dgvc = dgv.Item(startColumn + c, startRow)

                    ' Read-only cells are left alone. A cell already holding the same text is
                    ' counted, and any other cell gets the text converted to its ValueType, e.g.
                    ' "12" becomes 12 in an Integer column, while "abc" raises the FormatException
                    ' caught below.
                    If Not dgvc.ReadOnly Then
                        If Convert.ToString(dgvc.Value) = sl(c) Then
                            sameCount += 1
                        Else
                            dgvc.Value = Convert.ChangeType(sl(c), dgvc.ValueType)
                        End If
                    End If
                Next

                startRow += 1

                If sameCount > 0 Then
                    MessageBox.Show(String.Format("", sameCount))
                End If
            Next
        Catch ex As FormatException
            MessageBox.Show(("The clipboard does not contain data that can be pasted"))
        End Try
    End Sub

    Private Sub pastefromexceltowithheader(dgv As DataGridView)
        Try
            ' Lines are split on CRLF exactly.
            Dim s As String() = Clipboard.GetText(TextDataFormat.Text).Split(New String() {vbNewLine}, StringSplitOptions.None)
            ' With no current row or cell, pasting starts at row 0 or column 0.
            Dim rowstart As Integer = If(dgv.CurrentRow IsNot Nothing, dgv.CurrentRow.Index, 0)
            Dim columnstart As Integer = If(dgv.CurrentCell IsNot Nothing, dgv.CurrentCell.ColumnIndex, 0)
            Dim columnend As Integer = dgv.ColumnCount
            Dim sc As String()

            For i As Integer = 0 To s.Length - 1
                ' Skips the empty piece left after a final newline.
                If i = s.Length - 1 AndAlso String.IsNullOrEmpty(s(i)) Then Exit For

                sc = s(i).Split(New String() {vbTab}, StringSplitOptions.None)

                If columnstart + sc.Length > dgv.ColumnCount Then
                    Dim extraColumns As Integer = columnstart + sc.Length - columnend - 1

                    For t As Integer = 0 To extraColumns
                        If t = s.Length - 1 Then Exit For
                    Next
                End If

                ' Existing rows are overwritten in place; a line beyond the last row becomes a new
                ' row.
                If dgv.Rows.Count > rowstart + i Then
                    For j As Integer = 0 To sc.Length - 1
                        If columnstart + j <= dgv.ColumnCount - 1 Then
                            dgv.Rows(rowstart + i).Cells(columnstart + j).Value = sc(j)
                        End If
                    Next
                Else
                    ' The array spans the whole grid, so slots left of columnstart stay Nothing;
                    ' with columnstart 2, four columns and "x\ty\tz" it holds {Nothing, Nothing,
                    ' "x", "y"} and z is dropped.
                    Dim myValue(dgv.ColumnCount - 1) As String

                    For c As Integer = columnstart To dgv.ColumnCount - 1
                        If sc.Length > c - columnstart Then
                            myValue(c) = sc(c - columnstart)
                        End If
                    Next

                    dgv.Rows.Add(myValue)
                End If
            Next
        Catch ex As Exception
            Return
        End Try
    End Sub

    Public Sub pastefromclipboardtodatagridview(ByVal dgv As DataGridView)
        Dim seperators As Char() = {vbCr, vbLf}
        Dim c As Char() = {vbTab}
        ' Splitting on both CR and LF with RemoveEmptyEntries removes CRLF pairs, and also blank
        ' lines, so later rows move up.
        Dim rows As String() = Clipboard.GetText(TextDataFormat.Text).Split(seperators, StringSplitOptions.RemoveEmptyEntries)
        ' The first entry of SelectedCells is the anchor, which need not be the top-left cell.
        Dim row As Integer = dgv.SelectedCells(0).RowIndex
        Dim col As Integer = dgv.SelectedCells(0).ColumnIndex

        ' Grows the grid just enough; anchored at row 3 with 4 lines and 5 rows, it adds 3 + 4 - 5
        ' = 2 rows.
        If dgv.Rows.Count < row + rows.Length Then
            dgv.Rows.Add(row + rows.Length - dgv.Rows.Count)
        End If

        For r As Integer = 0 To rows.Length - 1
            Dim cells As String() = rows(r).Split(c)
            For i As Integer = 0 To cells.Length - 1
                If dgv.ColumnCount - 1 >= col + i Then
                    dgv.Rows(row + r).Cells(col + i).Value = cells(i)
                End If
            Next
        Next
    End Sub

    Private Sub dgv_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
        If dgv.SelectedCells.Count > 0 Then
            ' The menu is assigned only while cells are selected and is not removed here.
            dgv.ContextMenuStrip = ContextMenuStrip1
        End If
    End Sub

    Private Sub Save(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Validate commits the focused control's pending edit, EndEdit pushes it into
            ' DataSet1, and UpdateAll then writes the changes out; any failure is shown as a
            ' message.
            Me.Validate()
            BindingSource1.EndEdit()
            TableAdapterManager1.UpdateAll(DataSet1)
            MsgBox("", MsgBoxStyle.OkOnly)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub dgv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)
        ' Column 0 holds a Boolean flag; EndEdit commits the toggle immediately, without leaving
        ' the cell.
        If e.ColumnIndex = 0 Then
            If dgv.CurrentCell.ColumnIndex = 0 Then
                If dgv.CurrentCell.Value = True Then
                    dgv.CurrentCell.Value = False
                Else
                    dgv.CurrentCell.Value = True
                End If
            End If

            dgv.EndEdit()
        End If
    End Sub

    Private Sub ShowReport(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Validates any pending edit before the report form opens.
            Me.Validate()
            Dim frm As New Form
            My.Forms.reportform.Show()
        Catch ex As Exception
        End Try
    End Sub

End Class
