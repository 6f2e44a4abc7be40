' Runs a single-table record form over TCLUB6 with browsing, adding, editing, deleting and saving.
' Load fills the form DataSet from SQL Server and binds it to BS, then builds the tree view, list
' view and combo boxes. RecordCount is the hub: it runs on every position change, sets the
' navigation buttons and copies the current row into the text boxes through DISPLAYRECORD. Add,
' edit and delete all write straight to the database with their own commands and then re-run the
' load handler, so the DataSet is always rebuilt from the table rather than updated in place.
Imports System.Data.SqlClient
Imports PinkieControls

Public Class frmClub6
    ''' <summary>
    ''' BS wraps the TCLUB6 table of ds. DISPLAYRECORD indexes ds rows by BS.Position, so this only
    ''' lines up while BS has no Sort or Filter.
    ''' </summary>
    Private WithEvents BS As New BindingSource
    Dim ds As New DataSet
    Private Sub frmClub6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring4
        ' Constraints are switched off during the fill and back on afterwards. ds.Clear empties
        ' the DataSet first, so a reload replaces the rows and does not append to them.
        ds.EnforceConstraints = False

        SqlConnection1.Open()
        Dim strsql As String
        strsql = "SELECT * FROM TCLUB6 ORDER BY G1"
        SqlDataAdapter1 = New SqlDataAdapter(strsql, SqlConnection1)
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "TCLUB6")
        BS.DataSource = ds
        BS.DataMember = "TCLUB6"
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        ds.EnforceConstraints = True

        ' The order matters: RecordCount shows the current record before the list view and combo
        ' boxes are filled.
        SHOWBUTTON()
        DISPLAYTREEVIEW()
        RecordCount()
        DISPLAYLISTVIEW()
        FILLCOMBOBOX("TCLUB5", "F2", TEXT9)
        FILLCOMBOBOX("TCLUB4", "D3", TEXT3)
        FILLCOMBOBOX("TCLUB6", "G4", TEXT4)
        FILLCOMBOBOX("TCLUB6", "G5", TEXT5)
        FILLCOMBOBOX("TCLUB6", "G6", TEXT6)
    End Sub
    ''' <summary>
    ''' Position changes from the tree view or list view clicks also pass through here, so the
    ''' buttons and text boxes follow any move.
    ''' </summary>
    Private Sub BS_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub
    ''' <summary>
    ''' FIRST means "not at the first row" and LAST means "not at the last row". With 5 rows at
    ''' Position 0, the label shows 1 and 5, First and Previous are disabled, and Next and Last are
    ''' enabled. At Position 4, Next and Last are disabled instead.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim FIRST As Boolean = False
        Dim LAST As Boolean = False
        Dim CurPos As Integer
        Dim Cnt As Integer

        Cnt = BS.Count
        CurPos = BS.Position + 1
        RECORDSLABEL.Text = CurPos.ToString & " من " & Cnt.ToString
        If BS.Position > 0 Then
            FIRST = True
        End If

        If BS.Position < (ds.Tables("TCLUB6").Rows.Count - 1) Then
            LAST = True
        End If

        FIRSTBUTTON.Enabled = FIRST
        PREVIOUSBUTTON.Enabled = FIRST
        NEXTBUTTON.Enabled = LAST
        LASTBUTTON.Enabled = LAST
        DISPLAYRECORD()
    End Sub
    ''' <summary>
    ''' The enabled states come from BUTTON1, BUTTON2 and BUTTON3.
    ''' </summary>
    Private Sub SHOWBUTTON()
        On Error Resume Next
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3

    End Sub
    Private Sub TEXT1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT4.KeyDown, TEXT2.KeyDown, TEXT3.KeyDown, TEXT1.KeyDown, TEXT5.KeyDown, TEXT6.KeyDown, TEXT7.KeyDown, TEXT8.KeyDown, TEXT9.KeyDown, TEXT10.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter is turned into Tab, so pressing Enter in any of the ten boxes moves focus
                ' to the next control in tab order.
                SendKeys.SendWait("{TAB}")
        End Select
    End Sub

    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        ' The form is cleared first, and then TEXT1 gets the next key, so the new record starts
        ' with a proposed G1.
        CLEARDATA1(Me)
        MAXRECORD()
        TEXT1.Focus()
    End Sub
    ''' <summary>
    ''' Proposes the next G1 as the current maximum plus one, so a maximum of 17 gives 18. On an
    ''' empty table MAX returns NULL and the cast fails. Under On Error Resume Next, lngValue keeps
    ''' 0 and TEXT1 becomes 1.
    ''' </summary>
    Private Sub MAXRECORD()
        On Error Resume Next
        Dim strsql As String
        strsql = "SELECT MAX(G1) FROM TCLUB6"
        Dim thisCmd As New SqlCommand
        With thisCmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            ' The shared connection is closed if it is open and then reopened, so the command
            ' always starts from a fresh open state.
            If SqlConnection1.State = ConnectionState.Open Then
                SqlConnection1.Close()
            End If
            SqlConnection1.Open()
            .CommandText = strsql
            Dim lngValue As Integer
            lngValue = CType(.ExecuteScalar(), Integer)
            TEXT1.Text = Val(lngValue) + 1

            SqlConnection1.Close()
        End With
    End Sub
    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("TCLUB6", "G1", TEXT1, BS, True)
        ' Reloading rebuilds the DataSet, the tree, the list and the combo boxes so that the
        ' deleted row disappears from all of them.
        frmClub6_Load(sender, e)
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
        BS.CancelEdit()
        RecordCount()
    End Sub
    Dim SavedCount As Integer
    ''' <summary>
    ''' Save runs in a fixed order. It rejects a duplicate G2, inserts the row, then reloads
    ''' everything. The new row carries the largest G1 and the load orders by G1, so SavedCount + 1
    ''' points at the end of the list. Err.Description holds the last error caught under On Error
    ''' Resume Next.
    ''' </summary>
    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next
        SavedCount = BS.Count
        If SEARCHUSERS() Then Exit Sub
        If Not SAVERECORD() Then
            MessageBox.Show("لم يتم حفظ البيانات" & vbCrLf & Err.Description, "حفظ", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            Exit Sub
        End If
        frmClub6_Load(sender, e)
        BS.Position = SavedCount + 1
        RecordCount()
    End Sub
    ''' <summary>
    ''' Returns True only when the INSERT reports at least one affected row. The text values are
    ''' converted to Int and DateTime by SqlClient when the command runs.
    ''' </summary>
    Private Function SAVERECORD() As Boolean
        On Error Resume Next
        Dim strsql As String
        strsql = "INSERT INTO TCLUB6(G1, G2, G3, G4, G5, G6, G7, G8, G9, G10) VALUES     (@G1, @G2, @G3, @G4, @G5, @G6, @G7, @G8, @G9, @G10)"
        Dim thisCmd As New SqlCommand
        With thisCmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@G1", SqlDbType.Int).Value = TEXT1.Text.Trim
            .Parameters.Add("@G2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@G3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@G4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@G5", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@G6", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@G7", SqlDbType.DateTime).Value = TEXT7.Text.Trim
            .Parameters.Add("@G8", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@G9", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@G10", SqlDbType.NVarChar).Value = TEXT10.Text.Trim
            .CommandText = strsql
        End With
        If SqlConnection1.State = ConnectionState.Open Then
            SqlConnection1.Close()
        End If
        SqlConnection1.Open()
        SAVERECORD = (thisCmd.ExecuteNonQuery() > 0)
        SqlConnection1.Close()
    End Function
    ''' <summary>
    ''' Returns True, after warning the user and focusing TEXT2, when some row already has the same
    ''' G2. Otherwise it falls through and returns the default False. It uses its own connection and
    ''' DataSet so the form's ds is left untouched.
    ''' </summary>
    Private Function SEARCHUSERS() As Boolean
        On Error Resume Next
        Dim PATH As String = constring4
        Dim Connection1 As New SqlConnection(PATH)
        Dim strsql As String = "SELECT G2  FROM TCLUB6 WHERE (TCLUB6.G2)=@G2"
        Dim ds As New DataSet
        Dim da As New SqlDataAdapter(strsql, Connection1)
        da.SelectCommand.Parameters.Add("@G2", SqlDbType.NVarChar).Value = TEXT2.Text
        ds.Clear()
        da.Fill(ds, "TCLUB6")
        If ds.Tables(0).Rows.Count >= 1 Then
            MessageBox.Show("تم تسجيل بيانات المستخدم سابقاً", "تكرار بيانات مستخدم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            TEXT2.Focus()
            SEARCHUSERS = True
            Exit Function
        End If
        da.Dispose()
        Connection1.Close()
    End Function
    ''' <summary>
    ''' Copies every column of the row at BS.Position into the text boxes. G7 is assigned to Value
    ''' rather than Text, so TEXT7 takes the raw column value.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            .TEXT1.Text = ds.Tables("TCLUB6").Rows(BS.Position).Item("G1").ToString
            .TEXT2.Text = ds.Tables("TCLUB6").Rows(BS.Position).Item("G2").ToString
            .TEXT3.Text = ds.Tables("TCLUB6").Rows(BS.Position).Item("G3").ToString
            .TEXT4.Text = ds.Tables("TCLUB6").Rows(BS.Position).Item("G4").ToString
            .TEXT5.Text = ds.Tables("TCLUB6").Rows(BS.Position).Item("G5").ToString
            .TEXT6.Text = ds.Tables("TCLUB6").Rows(BS.Position).Item("G6").ToString
            .TEXT7.Value = ds.Tables("TCLUB6").Rows(BS.Position).Item("G7")
            .TEXT8.Text = ds.Tables("TCLUB6").Rows(BS.Position).Item("G8").ToString
            .TEXT9.Text = ds.Tables("TCLUB6").Rows(BS.Position).Item("G9").ToString
            .TEXT10.Text = ds.Tables("TCLUB6").Rows(BS.Position).Item("G10").ToString

        End With
    End Sub
    Dim SavedPosition As Integer
    ''' <summary>
    ''' UPDATERECORD leaves G1 unchanged and the reload orders by G1, so the edited row comes back
    ''' at the same index and SavedPosition reselects it.
    ''' </summary>
    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        SavedPosition = BS.Position
        If Not UPDATERECORD() Then
            MessageBox.Show("لم يتم تعديل البيانات" & vbCrLf & Err.Description, "تعديل", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            Exit Sub
        End If
        frmClub6_Load(sender, e)
        BS.Position = SavedPosition
        RecordCount()
    End Sub
    ''' <summary>
    ''' G1 serves only as the WHERE key and is never in SET. If no row has that G1, zero rows are
    ''' affected and the function returns False, which makes the caller show the error message.
    ''' </summary>
    Private Function UPDATERECORD() As Boolean
        On Error Resume Next
        Dim thisCommand As New SqlCommand
        Dim strsql As String = " Update TCLUB6 SET  G2 = @G2, G3= @G3, G4 = @G4, G5 = @G5, G6 = @G6, G7 = @G7, G8 = @G8, G9 = @G9, G10 = @G10 WHERE G1 = @G1"
        thisCommand.CommandType = CommandType.Text
        thisCommand.Connection = SqlConnection1
        With thisCommand
            .Parameters.Add("@G1", SqlDbType.Int).Value = TEXT1.Text.Trim
            .Parameters.Add("@G2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@G3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@G4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@G5", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@G6", SqlDbType.NVarChar).Value = TEXT6.Text.Trim
            .Parameters.Add("@G7", SqlDbType.DateTime).Value = TEXT7.Text.Trim
            .Parameters.Add("@G8", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@G9", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@G10", SqlDbType.NVarChar).Value = TEXT10.Text.Trim
        End With
        thisCommand.CommandText = strsql
        If SqlConnection1.State = ConnectionState.Open Then
            SqlConnection1.Close()
        End If
        SqlConnection1.Open()
        UPDATERECORD = (thisCommand.ExecuteNonQuery() > 0)
        SqlConnection1.Close()

    End Function

    Private Sub DISPLAYTREEVIEW()
        On Error Resume Next
        Dim I As Integer
        TreeView1.Nodes.Clear()
        ds.AcceptChanges()
        For I = 0 To (ds.Tables("TCLUB6").Rows.Count - 1)
            TreeView1.Nodes.Add(ds.Tables("TCLUB6").Rows(I)(2).ToString)
            TreeView1.Nodes(I).Nodes.Add(ds.Tables("TCLUB6").Rows(I)(3).ToString)
            TreeView1.Nodes(I).Nodes.Add(ds.Tables("TCLUB6").Rows(I)(4).ToString)
            TreeView1.Nodes(I).Nodes.Add(ds.Tables("TCLUB6").Rows(I)(5).ToString)
            TreeView1.Nodes(I).Nodes.Add(ds.Tables("TCLUB6").Rows(I)(6).ToString)
            TreeView1.Nodes(I).Nodes.Add(ds.Tables("TCLUB6").Rows(I)(7).ToString)
            TreeView1.Nodes(I).Nodes.Add(ds.Tables("TCLUB6").Rows(I)(8).ToString)
            TreeView1.Nodes(I).Nodes.Add(ds.Tables("TCLUB6").Rows(I)(9).ToString)
        Next
    End Sub
    ''' <summary>
    ''' Matches the clicked node's text against G3 with a separate query and takes the first match.
    ''' BS.Find then turns its G1 into a position in the bound list. If nothing matches, the
    ''' position stays where it was.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        On Error Resume Next
        Dim PATH As String = constring4
        Dim connection1 As New SqlConnection(PATH)
        Dim SQLDA As SqlDataAdapter
        Dim SQLDS As DataSet
        Dim strsql As String = "SELECT  G1,G2,G3,G4,G5,G6,G7,G8,G9,G10   FROM TCLUB6 WHERE G3 = @G3"
        SQLDS = New DataSet
        SQLDA = New SqlDataAdapter(strsql, connection1)
        SQLDA.SelectCommand.Parameters.Add("@G3", SqlDbType.NVarChar).Value = TreeView1.SelectedNode.Text
        SQLDS.Clear()
        SQLDA.Fill(SQLDS)
        If SQLDS.Tables(0).Rows.Count > 0 Then
            ' The search matches G3 against the clicked node's text, so a child node only moves
            ' the position when its text equals a G3 value.
            BS.Position = BS.Find("G1", SQLDS.Tables(0).Rows(0).Item(0))
        End If
        SQLDA.Dispose()
        connection1.Close()
    End Sub
    ''' <summary>
    ''' The columns are selected from G10 down to G1 with display aliases. G10 becomes the item text
    ''' and the other columns become subitems, so the column headers follow the same reversed order.
    ''' </summary>
    Private Sub DISPLAYLISTVIEW()
        On Error Resume Next
        Dim lvi As ListViewItem
        Dim strsql As String
        Dim myconnection As New SqlConnection
        Dim mycmd As New SqlCommand
        Dim dr As SqlClient.SqlDataReader
        Dim i As Integer

        strsql = "SELECT  G10 AS [العنوان],G9 AS [المنطقة],G8 AS [المدرسة],G7 AS [التاريخ ],G6 AS [الموسم],G5 AS [الفصل الدراسى],G4 AS [المرحلة],G3 AS [اسم العضو],G2 AS [كود العضو], G1 AS [رقم الاشتراك]  FROM TCLUB6 ORDER BY G1"

        myconnection.ConnectionString = constring4
        myconnection.Open()
        With mycmd
            .Connection = myconnection
            .CommandType = CommandType.Text
            .CommandText = strsql
            dr = .ExecuteReader
        End With

        ListView1.Clear()
        ' The headers come from the reader's field names, which are the aliases in the SELECT, and
        ' each column is 300 pixels wide.
        For i = 0 To dr.FieldCount - 1
            ListView1.Columns.Add(dr.GetName(i), 300, HorizontalAlignment.Center)
        Next
        Do While dr.Read
            lvi = New ListViewItem
            lvi.Text = CType(dr(0), String)
            For i = 1 To dr.FieldCount - 1
                If Not IsDBNull(dr(i)) Then
                    lvi.SubItems.Add(CType(dr(i), String))
                End If
            Next
            ListView1.Items.Add(lvi)
        Loop
        myconnection.Close()
    End Sub
    ''' <summary>
    ''' Both the list view and BS are ordered by G1, so the clicked item's index is used directly as
    ''' the BS position. Setting it raises PositionChanged, which refreshes the form.
    ''' </summary>
    Private Sub ListView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.Click
        On Error Resume Next
        BS.Position = CInt(Val(ListView1.SelectedIndices.Item(0).ToString))
    End Sub
End Class
