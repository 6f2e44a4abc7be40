' Marks rows in four grids, dgn0 to dgn3, with two visual states kept in each row's
' DefaultCellStyle. A single click puts a row in the highlighted state: green background, white
' text, 13.25-point bold. A double click puts it back in the plain state: white background, black
' text, 11.25-point bold. After data binding, each grid's rows that are already in the plain state
' get the plain font and colours applied again. The four grids share no state, and the handlers
' have no Handles clause, so they run only once attached to the grids' events.
Partial Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Highlights the clicked row in dgn2. The change stays on that row until the same row is
    ''' double-clicked, so clicking several rows leaves all of them green.
    ''' </summary>
    Private Sub dgn2_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        ' A click on the column header reports RowIndex -1, and Rows(-1) would throw, so header
        ' clicks are ignored.
        If e.RowIndex < 0 Then Exit Sub

        dgn2.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Green

        dgn2.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.White

        dgn2.Rows(e.RowIndex).DefaultCellStyle.Font = New Font("", 13.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))

    End Sub


    ''' <summary>
    ''' Same highlight as for dgn2, applied to the clicked row of dgn0.
    ''' </summary>
    Private Sub dgn0_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        If e.RowIndex < 0 Then Exit Sub

        dgn0.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Green

        dgn0.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.White

        dgn0.Rows(e.RowIndex).DefaultCellStyle.Font = New Font("", 13.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))

    End Sub


    ''' <summary>
    ''' Compares with Color.White rather than checking for an unset colour, so only rows already in
    ''' the plain state are restyled. A row whose style was never touched has Color.Empty, and a
    ''' green row fails the test, so both are skipped. With zero rows the loop bound is -1 and the
    ''' body never runs.
    ''' </summary>
    Private Sub dgn0_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)

        For i As Integer = 0 To dgn0.Rows.Count - 1

            If dgn0.Rows(i).DefaultCellStyle.BackColor = Color.White Then

                dgn0.Rows(i).DefaultCellStyle.BackColor = Color.White

                dgn0.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                dgn0.Rows(i).DefaultCellStyle.Font = New Font("", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))

            End If

        Next

    End Sub


    ''' <summary>
    ''' Same pass over dgn2. For example, row 2 double-clicked earlier has BackColor White and is
    ''' restyled, while row 3 clicked earlier keeps its green.
    ''' </summary>
    Private Sub dgn2_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)

        For i As Integer = 0 To dgn2.Rows.Count - 1

            If dgn2.Rows(i).DefaultCellStyle.BackColor = Color.White Then

                dgn2.Rows(i).DefaultCellStyle.BackColor = Color.White

                dgn2.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                dgn2.Rows(i).DefaultCellStyle.Font = New Font("", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))

            End If

        Next

    End Sub


    ''' <summary>
    ''' Double-clicking also raises a click first, so the row turns green and then returns here to
    ''' the plain white state.
    ''' </summary>
    Private Sub dgn1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        If e.RowIndex < 0 Then Exit Sub

        dgn1.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.White

        dgn1.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black

        dgn1.Rows(e.RowIndex).DefaultCellStyle.Font = New Font("", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))

    End Sub


    Private Sub dgn1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        If e.RowIndex < 0 Then Exit Sub

        dgn1.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Green

        dgn1.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.White

        dgn1.Rows(e.RowIndex).DefaultCellStyle.Font = New Font("", 13.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))

    End Sub


    ''' <summary>
    ''' Resets the double-clicked dgn0 row to the plain state.
    ''' </summary>
    Private Sub dgn0_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        If e.RowIndex < 0 Then Exit Sub

        dgn0.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.White

        dgn0.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black

        dgn0.Rows(e.RowIndex).DefaultCellStyle.Font = New Font("", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))

    End Sub


    ''' <summary>
    ''' Resets the double-clicked dgn2 row to the plain state.
    ''' </summary>
    Private Sub dgn2_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        ' Header double-clicks report RowIndex -1 and would throw on Rows(-1).
        If e.RowIndex < 0 Then Exit Sub

        dgn2.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.White

        dgn2.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black

        dgn2.Rows(e.RowIndex).DefaultCellStyle.Font = New Font("", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))

    End Sub


    ''' <summary>
    ''' Same plain-state pass as the other grids, for dgn3.
    ''' </summary>
    Private Sub dgn3_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)

        For i As Integer = 0 To dgn3.Rows.Count - 1

            If dgn3.Rows(i).DefaultCellStyle.BackColor = Color.White Then

                dgn3.Rows(i).DefaultCellStyle.BackColor = Color.White

                dgn3.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                dgn3.Rows(i).DefaultCellStyle.Font = New Font("", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))

            End If

        Next

    End Sub


    ''' <summary>
    ''' Same plain-state pass, for dgn1.
    ''' </summary>
    Private Sub dgn1_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)

        For i As Integer = 0 To dgn1.Rows.Count - 1

            If dgn1.Rows(i).DefaultCellStyle.BackColor = Color.White Then

                dgn1.Rows(i).DefaultCellStyle.BackColor = Color.White

                dgn1.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                dgn1.Rows(i).DefaultCellStyle.Font = New Font("", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))

            End If

        Next

    End Sub


    ''' <summary>
    ''' Resets the double-clicked dgn3 row to the plain state.
    ''' </summary>
    Private Sub dgn3_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        If e.RowIndex < 0 Then Exit Sub

        dgn3.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.White

        dgn3.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black

        dgn3.Rows(e.RowIndex).DefaultCellStyle.Font = New Font("", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))

    End Sub


    ''' <summary>
    ''' Highlights the clicked dgn3 row.
    ''' </summary>
    Private Sub dgn3_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        If e.RowIndex < 0 Then Exit Sub

        dgn3.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Green

        dgn3.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.White

        dgn3.Rows(e.RowIndex).DefaultCellStyle.Font = New Font("", 13.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))

    End Sub

End Class
