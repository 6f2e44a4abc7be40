''' <summary>
''' A form whose grid supports spreadsheet-style copy and paste. Ctrl+C puts the selected cells on
''' the clipboard, and Ctrl+V writes clipboard text into existing cells, starting at the current
''' cell. Pasted text is split into rows on CR LF and into cells on tabs, and no rows or columns are
''' ever added.
''' </summary>
Public Class Corm6

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Corm6_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub

    '############# Copy and Paste ###############
    Private Sub dtgrd_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datagrid.KeyDown
        ' Any exception here is swallowed silently, while PasteClipboard shows its own errors in a
        ' message box.
        Try

            If e.Control And e.KeyCode = Keys.C Then
                Clipboard.SetDataObject(datagrid.GetClipboardContent())
                e.Handled = True

            ElseIf e.Control And e.KeyCode = Keys.V Then
                PasteClipboard()

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub PasteClipboard()
        Dim allowAddRows As Boolean = Me.datagrid.AllowUserToAddRows
        Try
            Dim r As String() = Clipboard.GetText(TextDataFormat.Text).Split(New String() {Chr(13) & Chr(10)}, StringSplitOptions.None)

            Dim currentRowIndex As Integer = If(Me.datagrid.CurrentRow IsNot Nothing, Me.datagrid.CurrentRow.Index, 0)
            Dim currentColumnIndex As Integer = If(Me.datagrid.CurrentCell IsNot Nothing, Me.datagrid.CurrentCell.ColumnIndex, 0)

            ' Hides the blank new-row line so Rows.Count counts data rows only, and it is
            ' restored afterwards.
            Me.datagrid.AllowUserToAddRows = False

            For i As Integer = 0 To r.Length - 1 'Get The Array (Row by Row)
                ' A trailing line break leaves an empty last element, e.g. "a" & Chr(9) & "b" &
                ' vbCrLf splits to {"a" & Chr(9) & "b", ""}, so that element is skipped; an empty
                ' middle line still blanks one cell.
                If i = r.Length - 1 AndAlso String.IsNullOrEmpty(r(i)) Then
                    Exit For
                End If

                Dim c As String() = r(i).Split(New String() {Chr(9)}, StringSplitOptions.None) 'Get The Array For (column by column) Belongs to Row =i

                ' Lines past the last row are dropped: pasting 3 lines at row index 8 of a 10-row
                ' grid fills rows 8 and 9 only.
                If Me.datagrid.Rows.Count > currentRowIndex + i Then
                    For j As Integer = 0 To c.Length - 1
                        ' Values past the last column are dropped the same way.
                        If currentColumnIndex + j <= Me.datagrid.Columns.Count - 1 Then
                            Me.datagrid.Rows(currentRowIndex + i).Cells(currentColumnIndex + j).Value = c(j)
                        End If
                    Next
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs even after an error, so the new-row line is always restored.
            Me.datagrid.AllowUserToAddRows = allowAddRows
        End Try

    End Sub
End Class
