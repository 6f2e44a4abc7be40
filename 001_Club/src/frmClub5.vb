Imports System.Data.SqlClient

Public Class frmClub5
    ''' <summary>
    ''' Declared WithEvents so that BS_PositionChanged runs whenever the current row changes,
    ''' whether the change comes from the buttons, the tree or the list.
    ''' </summary>
    Dim WithEvents BS As New BindingSource
    ''' <summary>
    ''' Holds the local copy of TCLUB5 that the form displays. DISPLAYRECORD, RecordCount and
    ''' DISPLAYTREEVIEW all read from this DataSet rather than from the database.
    ''' </summary>
    Dim ds As New DataSet


    Private Sub frmEgyClub5_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing this form disposes its connection; the rest of the program goes on.
        SqlConnection1.Dispose()
    End Sub

    ''' <summary>
    ''' Called again after each delete, save and edit, so every write is followed by a full reload
    ''' from the database and a rebuild of the tree, the list and the counter. With On Error Resume
    ''' Next, a failing step is skipped and the rest still run.
    ''' </summary>
    Private Sub frmClub5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        On Error Resume Next
        SqlConnection1.ConnectionString = constring4
        ' Constraints are switched off while the table is filled and switched back on once it is
        ' loaded.
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        Dim query As String = "SELECT * FROM TCLUB5 ORDER BY F1"
        SqlDataAdapter1 = New SqlDataAdapter(query, SqlConnection1)
        ' Clearing the DataSet first makes a reload replace the rows instead of adding a second
        ' copy of them.
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "TCLUB5")
        BS.DataSource = ds
        BS.DataMember = "TCLUB5"
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        ds.EnforceConstraints = True
        SHOWBUTTON()
        DISPLAYTREEVIEW()
        RecordCount()
        DISPLAYLISTVIEW()


    End Sub

    Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        RecordCount()

    End Sub

    ''' <summary>
    ''' Updates the counter label and the navigation buttons, then copies the current row into the
    ''' text boxes. For example, at position 2 of 10 rows the label reads "3 من 10", and all four
    ''' buttons are enabled.
    ''' </summary>
    Private Sub RecordCount()

        On Error Resume Next
        Dim f As Boolean
        Dim l As Boolean
        Dim index As Integer
        f = False
        l = False
        index = BS.Position + 1
        Dim count As Integer = BS.Count
        RECORDSLABEL.Text = index.ToString + " من " + count.ToString
        If BS.Position > 0 Then f = True
        ' At the last row the position equals the row count minus 1, so Next and Last are
        ' disabled. With 10 rows, this happens at position 9.
        If BS.Position < (ds.Tables("TCLUB5").Rows.Count - 1) Then l = True
        FIRSTBUTTON.Enabled = f
        PREVIOUSBUTTON.Enabled = f
        NEXTBUTTON.Enabled = l
        LASTBUTTON.Enabled = l
        DISPLAYRECORD()


    End Sub

    Private Sub SHOWBUTTON()
        On Error Resume Next
        ' The Enabled state of each button comes straight from BUTTON1, BUTTON2 and BUTTON3.
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3

    End Sub

    Private Sub TEXT1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT1.KeyDown, TEXT2.KeyDown

        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Pressing Enter in either text box sends a Tab, which moves focus to the next
                ' control.
                SendKeys.SendWait("{TAB}")

        End Select

    End Sub

    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click

        On Error Resume Next
        ' The form is cleared before a new F1 is proposed, so that TEXT1 ends up holding the
        ' suggested key.
        CLEARDATA1(Me)
        MAXRECORD()
        TEXT1.Focus()

    End Sub

    Private Sub MAXRECORD()
        On Error Resume Next
        ' On an empty table MAX returns NULL. Assigning that to the Integer fails, and Resume Next
        ' leaves MAXROWS at 0, so the proposed key is 1.
        Dim SQLSTRING As String = "SELECT MAX(F1) FROM TCLUB5"
        Dim SQLCOM103 As New SqlCommand
        Dim MAXROWS As Integer
        With SQLCOM103
            .CommandType = CommandType.Text
            .Connection = SqlConnection1

            If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
            SqlConnection1.Open()
            .CommandText = SQLSTRING
            MAXROWS = .ExecuteScalar
        End With

        TEXT1.Text = Val(MAXROWS) + 1
        SqlConnection1.Close()

    End Sub

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click


        ' No On Error Resume Next is set here, so an error raised by MYDELETERECORD is not
        ' silently skipped.
        MYDELETERECORD("TCLUB5", "F1", TEXT1, BS, True)
        frmClub5_Load(sender, e)

    End Sub

    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click

        On Error Resume Next
        ' RecordCount is called directly as well, so the text boxes refresh even when the position
        ' does not actually change.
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
        ' Discards pending edits on the bound row. RecordCount then copies the stored values back
        ' over whatever was typed.
        BS.CancelEdit()
        RecordCount()


    End Sub

    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click

        On Error Resume Next
        ' Static keeps the value between clicks, and it is set to the row count just before each
        ' save.
        Static positionold As Integer
        positionold = BS.Count
        ' A name that is already stored stops the save before any insert, and the warning is shown
        ' by SEARCHUSERS.
        If SEARCHUSERS() Then Exit Sub

        If Not SAVERECORD() Then
            MessageBox.Show("لم يتم حفظ البيانات" & vbCrLf & Err.Description, _
                "حفظ", MessageBoxButtons.OK, _
                MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, _
                MessageBoxOptions.RtlReading)
            Exit Sub
        End If
        frmClub5_Load(sender, e)
        BS.Position = positionold + 1
        RecordCount()



    End Sub

    ''' <summary>
    ''' Returns True only if the insert affects a row. If the open or the execute fails, the line
    ''' that assigns the result is skipped and the function keeps its default of False.
    ''' </summary>
    Private Function SAVERECORD() As Boolean
        On Error Resume Next
        Dim SQLstring As String = "INSERT INTO TCLUB5(F1, F2) VALUES     (@F1, @F2)"
        Dim sqlcomm As New SqlCommand
        With sqlcomm
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            ' The text is converted to int only when the command runs. Non-numeric text makes the
            ' execute fail, and then nothing is written and SAVEBUTTON_Click shows the error.
            .Parameters.Add("@F1", SqlDbType.Int).Value = TEXT1.Text.Trim
            .Parameters.Add("@F2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .CommandText = SQLstring
        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        SAVERECORD = (sqlcomm.ExecuteNonQuery() > 0)
        SqlConnection1.Close()


    End Function

    ''' <summary>
    ''' Returns True when a TCLUB5 row already has F2 equal to TEXT2's text; otherwise it returns
    ''' False. It uses its own connection, which Fill opens and closes.
    ''' </summary>
    Private Function SEARCHUSERS() As Boolean
        On Error Resume Next
        Dim constringsearch As New SqlConnection(constring4)
        Dim selectsearch As String
        selectsearch = "SELECT F2  FROM TCLUB5 " & _
                       "WHERE (TCLUB5.F2)=@F2"

        Dim data_set As New DataSet
        Dim data_adapter As New SqlDataAdapter(selectsearch, constringsearch)
        data_adapter.SelectCommand.Parameters.AddWithValue("@F2", TEXT2.Text)
        data_set.Clear()
        data_adapter.Fill(data_set, "TCLUB5")
        If data_set.Tables(0).Rows.Count >= 1 Then
            MessageBox.Show("تم تسجيل بيانات المستخدم سابقاً", _
                "تكرار بيانات مستخدم", MessageBoxButtons.OK, _
                MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, _
                MessageBoxOptions.RtlReading)
            TEXT2.Focus()
            SEARCHUSERS = True
            Exit Function
        End If

        data_adapter.Dispose()
        constringsearch.Close()

    End Function

    ''' <summary>
    ''' Indexing the table rows by BS.Position works because BS has no sort or filter, so its
    ''' positions follow the table's row order.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            .TEXT1.Text = ds.Tables("TCLUB5").Rows(BS.Position).Item("F1").ToString
            .TEXT2.Text = ds.Tables("TCLUB5").Rows(BS.Position).Item("F2").ToString

        End With
    End Sub

    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click

        On Error Resume Next
        ' Remembers the current row so that the same row can be selected again after the reload.
        Static positionold As Integer
        positionold = BS.Position
        If Not UPDATERECORD() Then
            MessageBox.Show("لم يتم تعديل البيانات" & vbCrLf & Err.Description, _
                "تعديل", MessageBoxButtons.OK, _
                MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, _
                MessageBoxOptions.RtlReading)
            Exit Sub
        End If
        frmClub5_Load(sender, e)
        BS.Position = positionold
        RecordCount()

    End Sub

    ''' <summary>
    ''' Only F2 can be changed. The row is found by the F1 in TEXT1, and if no row has that key
    ''' nothing is updated and the result is False.
    ''' </summary>
    Private Function UPDATERECORD() As Boolean
        On Error Resume Next
        Dim SQLSTRING As String = " Update TCLUB5 SET  F2 = @F2 " & _
        " WHERE F1 = @F1"
        Dim SQLCOM102 As New SqlCommand
        With SQLCOM102
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@F1", SqlDbType.Int).Value = TEXT1.Text.Trim
            .Parameters.Add("@F2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .CommandText = SQLSTRING
            If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
            SqlConnection1.Open()
            UPDATERECORD = (.ExecuteNonQuery() > 0)
            SqlConnection1.Close()
        End With

    End Function


    ''' <summary>
    ''' Each row becomes one top-level node with a single child node. The tree is cleared first, so
    ''' node index i matches row index i. The node texts come from the second and third columns of
    ''' the loaded table.
    ''' </summary>
    Private Sub DISPLAYTREEVIEW()
        On Error Resume Next
        TreeView1.Nodes.Clear()
        Dim i As Integer
        ds.AcceptChanges()
        For i = 0 To ds.Tables("TCLUB5").Rows.Count - 1
            TreeView1.Nodes.Add(ds.Tables("TCLUB5").Rows(i).Item(1).ToString)
            TreeView1.Nodes(i).Nodes.Add(ds.Tables("TCLUB5").Rows(i).Item(2).ToString)
        Next
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

        On Error Resume Next
        ' The selected node's text is looked up as an F2 value. This applies to child nodes as
        ' well, and when nothing matches the position stays where it is.
        Dim criteria As String = "SELECT  F1,F2  FROM TCLUB5 " & _
                       "WHERE F2 = @F2"
        Dim constringsearch As New SqlConnection(constring4)
        Dim data_set As New DataSet
        Dim data_adapter As New SqlDataAdapter(criteria, constringsearch)
        data_adapter.SelectCommand.Parameters.AddWithValue("@F2", TreeView1.SelectedNode.Text)
        data_set.Clear()
        data_adapter.Fill(data_set)
        If data_set.Tables(0).Rows.Count > 0 Then
            ' The F1 of the first matching row is turned into a BindingSource index with Find.
            BS.Position = BS.Find("F1", data_set.Tables(0).Rows(0).Item(0))
        End If

        data_adapter.Dispose()
        constringsearch.Close()

    End Sub

    Private Sub DISPLAYLISTVIEW()

        On Error Resume Next
        Dim sqlconnect5 As New SqlConnection()
        Dim sqlcomm4 As New SqlCommand
        Dim SQLREAD3 As SqlDataReader
        Dim colNum5 As Integer

        ' The aliases become the ListView column headers. F2 is the first field, so it becomes
        ' each item's text, and F1 becomes the subitem.
        Dim seltex5 As String = "SELECT  F2 AS [المنطقة], F1 AS [كود] " & _
           " FROM TCLUB5 ORDER BY F1"
        sqlconnect5.ConnectionString = constring4
        sqlconnect5.Open()
        With sqlcomm4
            .Connection = sqlconnect5
            .CommandType = CommandType.Text
            .CommandText = seltex5
        End With

        SQLREAD3 = sqlcomm4.ExecuteReader
        ' Clear removes the columns as well as the items, so repeated loads do not stack up
        ' duplicate columns.
        ListView1.Clear()
        'coulmns width in listview 
        For colNum5 = 0 To SQLREAD3.FieldCount - 1
            ListView1.Columns.Add(SQLREAD3.GetName(colNum5), 390, HorizontalAlignment.Center)
        Next
        'End coulmns in listview 


        While SQLREAD3.Read
            Dim imte4 As New ListViewItem
            imte4.Text = CStr(SQLREAD3(0))
            For colNum5 = 1 To SQLREAD3.FieldCount - 1
                ' NULL fields are skipped instead of being added as empty subitems.
                If Not IsDBNull(SQLREAD3(colNum5)) Then imte4.SubItems.Add(CStr(SQLREAD3(colNum5)))
            Next
            ListView1.Items.Add(imte4)
        End While

        sqlconnect5.Close()


    End Sub

    Private Sub ListView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.Click
        On Error Resume Next

        ' The list and BS are both ordered by F1, so an item's index equals its BindingSource
        ' position. For example, clicking the third item selects position 2.
        BS.Position() = Val(ListView1.SelectedIndices(0).ToString())


    End Sub
End Class
