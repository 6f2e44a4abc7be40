''' <summary>
''' Maintains the TCLUB1 table in one form. The load handler fills the form's data set with every
''' row ordered by A1, binds it to BS, and redraws the tree view, the list view and the record
''' fields. The text boxes are not data-bound: DISPLAYRECORD copies the row at BS.Position into them
''' each time RecordCount runs, and every navigation path ends in RecordCount. Save, edit and delete
''' write straight to the database and, on success, re-run the load handler, so the data set and
''' both views are rebuilt rather than patched. Every routine except the delete handler uses On
''' Error Resume Next, so a failing statement is skipped and execution continues.
''' </summary>
Public Class frmClub1

    Private WithEvents BS As New BindingSource
    ''' <summary>
    ''' Shared by every routine that reads rows by BS.Position, and rebuilt on each reload.
    ''' SEARCHUSERS and TreeView1_AfterSelect declare their own local ds that hides this one.
    ''' </summary>
    Private ds As New DataSet

    ''' <summary>
    ''' Besides the initial load, this handler is called again after each successful save, edit or
    ''' delete to refresh everything. The later steps must run in the order shown because each reads
    ''' the filled data set.
    ''' </summary>
    Private Sub frmClub1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring4
        ' Constraints stay off while rows are loaded and are switched back on afterwards.
        ds.EnforceConstraints = False

        SqlConnection1.Open()

        Dim selectSQL As String
        selectSQL = "SELECT * FROM TCLUB1 ORDER BY A1"

        SqlDataAdapter1 = New SqlClient.SqlDataAdapter(selectSQL, SqlConnection1)
        ' Clearing before Fill makes a reload replace the old rows instead of appending to them.
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "TCLUB1")

        BS.DataSource = ds
        BS.DataMember = "TCLUB1"

        '..Cleanup
        SqlDataAdapter1.Dispose()

        SqlConnection1.Close()
        ds.EnforceConstraints = True

        SHOWBUTTON()
        DISPLAYTREEVIEW()

        ' Draws the counter and the current record for the freshly bound rows.
        RecordCount()
        DISPLAYLISTVIEW()

    End Sub

    Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        RecordCount()

    End Sub

    ''' <summary>
    ''' Builds a counter from the current position. For example, position 0 with 5 rows gives "1 من
    ''' 5", which disables First and Previous and enables Next and Last. It then redraws the text
    ''' boxes.
    ''' </summary>
    Private Sub RecordCount()

        On Error Resume Next

        Dim bFirstPossible As Boolean = False
        Dim bNextPossible As Boolean = False
        Dim ICNT As Integer

        Dim intNumRecords As Integer
        ' get total number of records
        intNumRecords = BS.Count
        ' get current position + 1 as display
        ICNT = BS.Position + 1

        RECORDSLABEL.Text = ICNT.ToString + " من " + intNumRecords.ToString

        ' If we aren't on the first record then enable the
        ' 'Previous' button and the 'First' button
        If BS.Position > 0 Then
            bFirstPossible = True
        End If

        ' If we aren't on the last record then enable the
        ' 'Next' button and the 'Last' button
        If BS.Position < ds.Tables("TCLUB1").Rows.Count - 1 Then
            bNextPossible = True
        End If

        ' Enable/disable record control buttons
        FIRSTBUTTON.Enabled = bFirstPossible
        PREVIOUSBUTTON.Enabled = bFirstPossible
        NEXTBUTTON.Enabled = bNextPossible
        LASTBUTTON.Enabled = bNextPossible

        DISPLAYRECORD()

    End Sub

    ''' <summary>
    ''' Save, edit and delete are enabled from BUTTON1, BUTTON2 and BUTTON3, which are not declared
    ''' in this class.
    ''' </summary>
    Private Sub SHOWBUTTON()
        On Error Resume Next
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3
    End Sub

    Private Sub TEXT1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT5.KeyDown, TEXT4.KeyDown, TEXT3.KeyDown, TEXT2.KeyDown, TEXT1.KeyDown, TEXT9.KeyDown, _
        TEXT8.KeyDown, TEXT7.KeyDown, TEXT6.KeyDown

        On Error Resume Next
        Select Case e.KeyCode

            Case Keys.Enter
                ' Enter acts like Tab, moving focus to the next control in tab order.
                SendKeys.SendWait("{TAB}")
        End Select
 
    End Sub

    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        CLEARDATA1(Me)
        ' Proposes the next code after clearing the fields, so TEXT1 is the only field that is not
        ' blank.
        MAXRECORD()
        TEXT1.Focus()
    End Sub

    ''' <summary>
    ''' Writes the highest A1 plus one into TEXT1. For example, a maximum of 12 gives "13". On an
    ''' empty table, MAX returns NULL, the conversion to Integer fails and is skipped, and MAXNUMBER
    ''' stays 0, which gives "1".
    ''' </summary>
    Private Sub MAXRECORD()
        On Error Resume Next

        Dim sqlCommand As New SqlClient.SqlCommand
        Dim SQLSTRING As String
        Dim MAXNUMBER As Integer

        SQLSTRING = "SELECT MAX(A1) FROM TCLUB1"

        With sqlCommand
            .CommandType = CommandType.Text
            .Connection = SqlConnection1

            ' If SqlConnection1 Is open, close it.
            If SqlConnection1.State = ConnectionState.Open Then
                SqlConnection1.Close()
            End If

            ' Open the connection.
            SqlConnection1.Open()

            .CommandText = SQLSTRING
            MAXNUMBER = .ExecuteScalar

        End With
        TEXT1.Text = Val(MAXNUMBER) + 1

        SqlConnection1.Close()

    End Sub

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click

        MYDELETERECORD("TCLUB1", "A1", TEXT1, BS, True)
        ' Rebuilds the data set and both views so the deleted row disappears from them.
        frmClub1_Load(sender, e)

    End Sub

    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
        BS.Position = 0
        RecordCount()
    End Sub

    Private Sub PREVIOUSBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PREVIOUSBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position - 1
        RecordCount()
    End Sub

    Private Sub NEXTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEXTBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Position + 1

        RecordCount()
    End Sub

    Private Sub LASTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LASTBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Count - 1
        RecordCount()
    End Sub

    Private Sub BUTTONCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUTTONCANCEL.Click
        On Error Resume Next
        ' The fields are not bound, so this discards nothing typed. RecordCount then overwrites
        ' the text boxes from the current row, which restores them.
        BS.CancelEdit()
        RecordCount()
    End Sub

    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next
        Static BCOUNT As Integer
        ' Stores the row count before the insert for use after the reload.
        BCOUNT = BS.Count

        ' SEARCHUSERS warns and returns True when the name already exists, and then nothing is saved.
        If SEARCHUSERS() Then Exit Sub
        If Not SAVERECORD() Then
            MessageBox.Show("لم يتم حفظ البيانات" & vbCrLf & Err.Description, "حفظ", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            Exit Sub
        End If

        frmClub1_Load(sender, e)
        ' The target index is beyond the last row, so BindingSource clamps it to the last row. For
        ' example, 5 rows become 6, and position 6 clamps to 5. That row is the new one only if
        ' its A1 sorts last.
        BS.Position = BCOUNT + 1
        RecordCount()

    End Sub

    ''' <summary>
    ''' Inserts the nine trimmed text box values as NVarChar parameters. The result is True only if
    ''' a row was affected. If ExecuteNonQuery throws, the assignment is skipped and the function
    ''' returns its default, False.
    ''' </summary>
    Private Function SAVERECORD() As Boolean
        On Error Resume Next
        Dim InsertSQL As String 'Stores the SQL statement
        Dim sqlCommand As New SqlClient.SqlCommand 'Creates the new SqlCommand object

        InsertSQL = "INSERT INTO TCLUB1(A1, A2, A3, A4, A5, A6, A7, A8, A9) VALUES     (@A1, @A2, @A3, @A4, @A5, @A6, @A7, @A8, @A9)"


        With sqlCommand
            .CommandType = CommandType.Text
            .Connection = SqlConnection1

            .Parameters.Add("@A1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@A2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@A3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@A4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@A5", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@A6", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@A7", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@A8", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@A9", SqlDbType.NVarChar).Value = TEXT9.Text.Trim

            .CommandText = InsertSQL

        End With

        ' If SqlConnection Is open, close it.
        If SqlConnection1.State = ConnectionState.Open Then
            SqlConnection1.Close()
        End If

        'Open the connection.
        SqlConnection1.Open()

        SAVERECORD = (sqlCommand.ExecuteNonQuery() > 0)

        'Close the connection.
        SqlConnection1.Close()
    End Function

    ''' <summary>
    ''' Returns True, after warning and focusing TEXT2, when any row already has TEXT2's text in A2.
    ''' If no row matches, or the query fails, it falls through and returns False.
    ''' </summary>
    Private Function SEARCHUSERS() As Boolean
        On Error Resume Next
        Dim sqlConnection As New SqlClient.SqlConnection(constring4)
        Dim sqlDataAdapter As SqlClient.SqlDataAdapter
        Dim selectSQL As String
        Dim ds As DataSet
        'start of searching function to see if the user already exists
        selectSQL = "SELECT A2  FROM TCLUB1 WHERE (TCLUB1.A2)=@A2"

        ds = New DataSet
        sqlDataAdapter = New SqlClient.SqlDataAdapter(selectSQL, sqlConnection)
        ' The untrimmed text is used here, while SAVERECORD stores the trimmed text.
        sqlDataAdapter.SelectCommand.Parameters.AddWithValue("@A2", TEXT2.Text)
        ds.Clear()
        sqlDataAdapter.Fill(ds, "TCLUB1")

        If ds.Tables(0).Rows.Count >= 1 Then
            MessageBox.Show("تم تسجيل بيانات المستخدم سابقاً", "تكرار بيانات مستخدم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            TEXT2.Focus()
            SEARCHUSERS = True
            Exit Function
        End If

        sqlDataAdapter.Dispose()
        sqlConnection.Close()
    End Function

    ''' <summary>
    ''' Row index and BS.Position agree because the table rows are in the same order that BS
    ''' exposes. An out-of-range position skips every line, leaving the fields unchanged.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            .TEXT1.Text = ds.Tables("TCLUB1").Rows(BS.Position).Item("A1").ToString
            .TEXT2.Text = ds.Tables("TCLUB1").Rows(BS.Position).Item("A2").ToString
            .TEXT3.Text = ds.Tables("TCLUB1").Rows(BS.Position).Item("A3").ToString
            .TEXT4.Text = ds.Tables("TCLUB1").Rows(BS.Position).Item("A4").ToString
            .TEXT5.Text = ds.Tables("TCLUB1").Rows(BS.Position).Item("A5").ToString
            .TEXT6.Text = ds.Tables("TCLUB1").Rows(BS.Position).Item("A6").ToString
            .TEXT7.Text = ds.Tables("TCLUB1").Rows(BS.Position).Item("A7").ToString
            .TEXT8.Text = ds.Tables("TCLUB1").Rows(BS.Position).Item("A8").ToString
            .TEXT9.Text = ds.Tables("TCLUB1").Rows(BS.Position).Item("A9").ToString

        End With

    End Sub

    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        Static BCOUNT As Integer
        ' Stores the position so the same row is reselected after the reload.
        BCOUNT = BS.Position
        If Not UPDATERECORD() Then
            MessageBox.Show("لم يتم تعديل البيانات" & vbCrLf & Err.Description, "تعديل", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            Exit Sub
        End If
        frmClub1_Load(sender, e)
        BS.Position = BCOUNT
        RecordCount()

    End Sub

    ''' <summary>
    ''' Updates A2 through A9 on the row whose A1 equals TEXT1, so the code itself is never changed
    ''' here. If no row has that code, 0 rows are affected and the result is False, which shows the
    ''' error message.
    ''' </summary>
    Private Function UPDATERECORD() As Boolean

        On Error Resume Next
        Dim sqlCommand As New SqlClient.SqlCommand

        Dim UpdateSQL As String

        UpdateSQL = " Update TCLUB1 SET  " + _
                "A2 = @A2, A3= @A3, A4 = @A4, A5 = @A5, A6 = @A6, A7 = @A7, A8 = @A8, A9 = @A9 WHERE A1 = @A1"

        sqlCommand.CommandType = CommandType.Text
        sqlCommand.Connection = SqlConnection1

        With sqlCommand
            .Parameters.Add("@A1", SqlDbType.NVarChar).Value = (TEXT1.Text).Trim
            .Parameters.Add("@A2", SqlDbType.NVarChar).Value = (TEXT2.Text).Trim
            .Parameters.Add("@A3", SqlDbType.NVarChar).Value = (TEXT3.Text).Trim
            .Parameters.Add("@A4", SqlDbType.NVarChar).Value = (TEXT4.Text).Trim
            .Parameters.Add("@A5", SqlDbType.NVarChar).Value = (TEXT5.Text).Trim
            .Parameters.Add("@A6", SqlDbType.NVarChar).Value = (TEXT6.Text).Trim
            .Parameters.Add("@A7", SqlDbType.NVarChar).Value = (TEXT7.Text).Trim
            .Parameters.Add("@A8", SqlDbType.NVarChar).Value = (TEXT8.Text).Trim
            .Parameters.Add("@A9", SqlDbType.NVarChar).Value = (TEXT9.Text).Trim

        End With

        sqlCommand.CommandText = UpdateSQL

        ' If SqlConnection Is open, close it.
        If SqlConnection1.State = ConnectionState.Open Then
            SqlConnection1.Close()
        End If

        'Open the connection.
        SqlConnection1.Open()

        UPDATERECORD = (sqlCommand.ExecuteNonQuery() > 0)

        'Close the connection.
        SqlConnection1.Close()

    End Function

    ''' <summary>
    ''' Adds one root node per row, labelled with the second column (index 1), with the next seven
    ''' columns as its children. Because the nodes are cleared first, root index X matches row index
    ''' X. The first column is not shown.
    ''' </summary>
    Private Sub DISPLAYTREEVIEW()
        On Error Resume Next

        TreeView1.Nodes.Clear()
        ds.AcceptChanges()

        Dim X As Integer
        For X = 0 To ds.Tables("TCLUB1").Rows.Count - 1
            ' Each root's text is what TreeView1_AfterSelect later searches for in A2.
            TreeView1.Nodes.Add(ds.Tables("TCLUB1").Rows(X).Item(1).ToString)
            TreeView1.Nodes(X).Nodes.Add(ds.Tables("TCLUB1").Rows(X).Item(2).ToString)
            TreeView1.Nodes(X).Nodes.Add(ds.Tables("TCLUB1").Rows(X).Item(3).ToString)
            TreeView1.Nodes(X).Nodes.Add(ds.Tables("TCLUB1").Rows(X).Item(4).ToString)
            TreeView1.Nodes(X).Nodes.Add(ds.Tables("TCLUB1").Rows(X).Item(5).ToString)
            TreeView1.Nodes(X).Nodes.Add(ds.Tables("TCLUB1").Rows(X).Item(6).ToString)
            TreeView1.Nodes(X).Nodes.Add(ds.Tables("TCLUB1").Rows(X).Item(7).ToString)
            TreeView1.Nodes(X).Nodes.Add(ds.Tables("TCLUB1").Rows(X).Item(8).ToString)

        Next
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        On Error Resume Next

        Dim selectSQL As String
        selectSQL = "SELECT  A1,A2,A3,A4,A5,A6,A7,A8,A9  FROM TCLUB1 WHERE A2 = @A2"

        Dim sqlConnection As New SqlClient.SqlConnection(constring4)
        Dim sqlDataAdapter As SqlClient.SqlDataAdapter
        Dim ds As DataSet
        ds = New DataSet
        sqlDataAdapter = New SqlClient.SqlDataAdapter(selectSQL, sqlConnection)
        ' With no node selected this line fails and is skipped. Fill then raises its own error and
        ' the handler changes nothing.
        sqlDataAdapter.SelectCommand.Parameters.AddWithValue("@A2", TreeView1.SelectedNode.Text)
        ds.Clear()
        sqlDataAdapter.Fill(ds)
        If ds.Tables(0).Rows.Count > 0 Then
            ' Moves to the row holding the found code. Selecting a child node searches for its
            ' text as a name, so it usually matches nothing and leaves the position as it was.
            BS.Position = BS.Find("A1", ds.Tables(0).Rows(0)(0))

        End If
        sqlDataAdapter.Dispose()
        sqlConnection.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the list view from a separate reader query. The columns come in reverse order, A9
    ''' first, with the Arabic aliases as headers.
    ''' </summary>
    Private Sub DISPLAYLISTVIEW()
        On Error Resume Next
        Dim CON As New SqlClient.SqlConnection
        Dim CMD As New SqlClient.SqlCommand
        Dim DR As SqlClient.SqlDataReader
        Dim selectSQL As String

        selectSQL = "SELECT  A9 AS [البيان],A8 AS [المؤهل],A7 AS [تاريخ الميلاد],A6 AS [البريد الالكترونى],A5 AS [الجوال],A4 AS [الهاتف],A3 AS [العنوان],A2 AS [الاسم], A1 AS [كود]  FROM TCLUB1 ORDER BY A1"


        CON.ConnectionString = constring4

        CON.Open()

        CMD.Connection = CON
        CMD.CommandType = CommandType.Text

        CMD.CommandText = selectSQL

        DR = CMD.ExecuteReader

        ' Clear removes both the old columns and the old items, so the headers are rebuilt from
        ' the reader each time.
        ListView1.Clear()

        Dim I As Integer
        For I = 0 To DR.FieldCount - 1
            ListView1.Columns.Add(DR.GetName(I), 300, HorizontalAlignment.Center)
        Next

        Dim LSTREC As ListViewItem
        While DR.Read
            LSTREC = New ListViewItem
            ' A9 becomes the item text. If A9 is null, the conversion fails, the line is skipped,
            ' and the item text stays empty.
            LSTREC.Text = DR(0)

            For I = 1 To DR.FieldCount - 1
                ' A null field adds no subitem.
                If Not IsDBNull(DR(I)) Then
                    LSTREC.SubItems.Add(DR(I))
                End If
            Next
            ListView1.Items.Add(LSTREC)
        End While

        CON.Close()

    End Sub

    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click
        On Error Resume Next
        ' The list is ordered by A1 just like BS, so a list index maps to the same row. For
        ' example, clicking the third item sets position 2, and PositionChanged then shows "3 من
        ' N". With nothing selected, the indexer fails and the position is left unchanged.
        BS.Position = Val(ListView1.SelectedIndices(0).ToString)
    End Sub

End Class
