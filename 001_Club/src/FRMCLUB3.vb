' Windows form for browsing and editing rows of table TCLUB3, which pairs a code C1 with a title
' C2. Load fills a form-level DataSet through a BindingSource, then rebuilds a tree view and a
' list view from the table. Every position change, from buttons, tree or list, goes through
' RecordCount, which refreshes the counter label, the navigation buttons and the two text boxes.
' Add, save, edit and delete write to the database directly and then rerun the Load handler, so
' all views are rebuilt from fresh data.
Imports System.Data.SqlClient

Public Class frmClub3
    Private WithEvents BS As New BindingSource
    ''' <summary>
    ''' Holds the rows the BindingSource walks through; DISPLAYRECORD and DISPLAYTREEVIEW read it by
    ''' row index, which works because the BindingSource applies no sort or filter of its own.
    ''' </summary>
    Private ds As New DataSet

    Private Sub frmClub3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' With Resume Next, any failing step is skipped and the rest still runs, so a failed
        ' connection leaves the views empty instead of raising an error.
        On Error Resume Next
        ' Save, edit and delete call this handler again, so it also serves as the full refresh
        ' after any change.
        SqlConnection1.ConnectionString = constring4
        ' Constraint checks stay off while the table fills and come back on once filling is done.
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        Dim ssql As String = "SELECT * FROM TCLUB3 ORDER BY C1"
        SqlDataAdapter1 = New SqlClient.SqlDataAdapter(ssql, SqlConnection1)
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "TCLUB3")
        BS.DataSource = ds
        BS.DataMember = "TCLUB3"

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
    ''' Example with 5 rows at position 0: the label reads "1 من 5", First and Previous are
    ''' disabled, and Next and Last are enabled. At position 4, Next and Last become disabled.
    ''' </summary>
    Private Sub RecordCount()

        On Error Resume Next
        Dim Firstbol As Boolean = False
        Dim LastBol As Boolean = False

        Dim PresentRecord As Integer
        Dim TotalRecord As Integer = BS.Count

        PresentRecord = BS.Position + 1

        RECORDSLABEL.Text = PresentRecord.ToString & " من " & TotalRecord.ToString

        If BS.Position > 0 Then
            Firstbol = True
        End If

        If BS.Position < ds.Tables("TCLUB3").Rows.Count - 1 Then
            LastBol = True
        End If

        FIRSTBUTTON.Enabled = Firstbol
        PREVIOUSBUTTON.Enabled = Firstbol
        NEXTBUTTON.Enabled = LastBol
        LASTBUTTON.Enabled = LastBol
        ' The text boxes are not bound to the BindingSource, so they are filled by hand here for
        ' the current position.
        DISPLAYRECORD()
    End Sub

    Private Sub SHOWBUTTON()

        On Error Resume Next
        ' Save, edit and delete are enabled from the values BUTTON1, BUTTON2 and BUTTON3, which
        ' this form does not set.
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3
    End Sub

    Private Sub TEXT1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT1.KeyDown, TEXT2.KeyDown

        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter works like Tab, so focus moves from TEXT1 to the next control.
                SendKeys.SendWait("{TAB}")
        End Select
    End Sub
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click

        On Error Resume Next
        CLEARDATA1(Me)
        MAXRECORD()
        TEXT1.Focus()
    End Sub

    ''' <summary>
    ''' Fills TEXT1 with the highest C1 plus one, so a table whose maximum is 7 gives 8.
    ''' </summary>
    Private Sub MAXRECORD()

        On Error Resume Next
        Dim ssql As String
        ssql = "SELECT MAX(C1) FROM TCLUB3"
        Dim cmd As New SqlClient.SqlCommand
        Dim MAXNO As Integer
        With cmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            ' The shared connection is closed first, because Open would fail on a connection that
            ' is already open.
            If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
            SqlConnection1.Open()
            .CommandText = ssql
            ' On an empty table the query returns DBNull, CInt fails and is skipped, MAXNO stays 0
            ' and TEXT1 gets 1.
            MAXNO = CInt(.ExecuteScalar())
        End With
        TEXT1.Text = Val(MAXNO) + 1
        SqlConnection1.Close()

    End Sub

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("TCLUB3", "C1", TEXT1, BS, True)
        ' The form reloads so the deleted row disappears from the table, tree and list.
        frmClub3_Load(sender, e)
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
    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click

        On Error Resume Next
        ' x holds the row count before the insert and is used to move the position after the
        ' reload.
        Static x As Integer
        x = CInt(BS.Count)
        ' A title already in C2 raises a warning, and then the insert below is not called.
        If SEARCHUSERS() Then Exit Sub
        If Not SAVERECORD() Then
            MessageBox.Show("لم يتم حفظ البيانات" & vbCrLf & Err.Description, "حفظ", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            Exit Sub
        End If
        frmClub3_Load(sender, e)
        BS.Position = x + 1
        RecordCount()
    End Sub
    ''' <summary>
    ''' Returns True only when the insert changes at least one row. A failure at any step leaves the
    ''' result at its default, False.
    ''' </summary>
    Private Function SAVERECORD() As Boolean

        On Error Resume Next
        Dim ssql As String
        ssql = "INSERT INTO TCLUB3(C1, C2) VALUES     (@C1, @C2)"
        Dim cmd As New SqlClient.SqlCommand
        With cmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@C1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@C2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .CommandText = ssql
        End With
        If SqlConnection1.State = ConnectionState.Open Then
            SqlConnection1.Close()
        End If

        SqlConnection1.Open()
        ' The values from both text boxes are trimmed before they are stored.
        SAVERECORD = (cmd.ExecuteNonQuery() > 0)
        SqlConnection1.Close()
    End Function
    ''' <summary>
    ''' Returns True when some row already has TEXT2's value in C2, after showing the warning and
    ''' moving focus back to TEXT2. Otherwise it returns False.
    ''' </summary>
    Private Function SEARCHUSERS() As Boolean

        On Error Resume Next
        Dim myConnection As New SqlConnection(constring4)
        Dim mydataset As DataSet
        Dim sqlstring As String
        Dim mysqldata As SqlDataAdapter
        sqlstring = "SELECT C2  FROM TCLUB3 WHERE (TCLUB3.C2)=@C2"
        mydataset = New DataSet
        mysqldata = New SqlDataAdapter(sqlstring, myConnection)
        mysqldata.SelectCommand.Parameters.Add("@C2", SqlDbType.NVarChar).Value = TEXT2.Text
        mydataset.Clear()
        mysqldata.Fill(mydataset, "TCLUB3")
        If mydataset.Tables(0).Rows.Count >= 1 Then
            MessageBox.Show("تم تسجيل بيانات المستخدم سابقاً", "تكرار بيانات مستخدم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            TEXT2.Focus()
            SEARCHUSERS = True
            Exit Function
        End If
        mysqldata.Dispose()
        myConnection.Close()

    End Function

    Private Sub DISPLAYRECORD()

        On Error Resume Next
        With Me
            ' Uses BS.Position as the row index into the table, so each text box shows the same
            ' row the counter label reports.
            .TEXT1.Text = ds.Tables("TCLUB3").Rows(BS.Position).Item("C1").ToString()
            .TEXT2.Text = ds.Tables("TCLUB3").Rows(BS.Position).Item("C2").ToString()
        End With


    End Sub

    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click

        On Error Resume Next
        ' The current position is saved so the same row is selected again after the reload.
        Static x As Integer
        x = BS.Position
        If Not UPDATERECORD() Then
            MessageBox.Show("لم يتم تعديل البيانات" & vbCrLf & Err.Description, "تعديل", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            Exit Sub
        End If
        frmClub3_Load(sender, e)
        BS.Position = x
        RecordCount()

    End Sub
    ''' <summary>
    ''' Only C2 changes, and C1 in TEXT1 picks the row. If no row has that code, zero rows change
    ''' and the function returns False, which makes the caller show the error.
    ''' </summary>
    Private Function UPDATERECORD() As Boolean

        On Error Resume Next
        Dim ssql As String
        ssql = " Update TCLUB3 SET  C2 = @C2 WHERE C1 = @C1"
        Dim cmd As New SqlClient.SqlCommand
        With cmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@C1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@C2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim

            .CommandText = ssql
        End With
        If SqlConnection1.State = ConnectionState.Open Then
            SqlConnection1.Close()
        End If

        SqlConnection1.Open()
        UPDATERECORD = (cmd.ExecuteNonQuery() > 0)
        SqlConnection1.Close()
    End Function

    Private Sub DISPLAYTREEVIEW()

        On Error Resume Next
        TreeView1.Nodes.Clear()
        ' Clears any pending row states, so every row is treated as unchanged.
        ds.AcceptChanges()
        For i As Integer = 0 To ds.Tables("TCLUB3").Rows.Count - 1
            ' Each row gets a root node from the column at index 1 and a child node from the
            ' column at index 2, so node i matches row i.
            TreeView1.Nodes.Add(ds.Tables("TCLUB3").Rows(i).Item(1).ToString)
            TreeView1.Nodes(i).Nodes.Add(ds.Tables("TCLUB3").Rows(i).Item(2).ToString)
        Next
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

        On Error Resume Next
        Dim ssql As String
        Dim da As SqlDataAdapter
        ssql = "SELECT  C1,C2  FROM TCLUB3 WHERE C2 = @C2"
        ' This local DataSet hides the form's ds. It only serves to find the C1 value for the
        ' selected node's text.
        Dim con As New SqlConnection(constring4)
        Dim ds As New DataSet
        da = New SqlClient.SqlDataAdapter(ssql, con)
        da.SelectCommand.Parameters.Add("@C2", SqlDbType.NVarChar).Value = TreeView1.SelectedNode.Text
        ds.Clear()
        da.Fill(ds)
        If ds.Tables(0).Rows.Count > 0 Then
            ' BS.Find turns that code into a position. Setting it raises PositionChanged, which
            ' refreshes the label and text boxes.
            BS.Position = BS.Find("C1", ds.Tables(0).Rows(0).Item(0))
        End If
        da.Dispose()
        con.Close()

    End Sub

    Private Sub DISPLAYLISTVIEW()

        On Error Resume Next
        Dim conn As New SqlConnection
        Dim cmd As New SqlCommand
        Dim dr As SqlDataReader
        Dim ssql As String
        Dim i As Integer
        ' Puts C2 first so it becomes the item text and C1 a sub-item. Sorting by C1 keeps list
        ' indexes in step with BindingSource positions.
        ssql = "SELECT  C2 AS [الوظيفة], C1 AS [كود]  FROM TCLUB3 ORDER BY C1"
        conn.ConnectionString = constring4
        conn.Open()
        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = ssql
        dr = cmd.ExecuteReader
        ' Clear removes both the columns and the items, so the headers are rebuilt from the
        ' reader's field names on each call.
        ListView1.Clear()
        For i = 0 To dr.FieldCount - 1
            ListView1.Columns.Add(dr.GetName(i), 390, HorizontalAlignment.Center)
        Next
        Do While dr.Read()
            Dim item As ListViewItem
            item = New ListViewItem
            item.Text = dr(0)
            For i = 1 To dr.FieldCount - 1
                ' A NULL C1 adds no sub-item, and that row's code cell stays blank.
                If Not IsDBNull(dr(i)) Then item.SubItems.Add(CStr(dr(i)))
            Next
            ListView1.Items.Add(item)
        Loop
        conn.Close()
    End Sub

    Private Sub ListView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.Click

        On Error Resume Next
        ' The clicked item's index is used directly as the BindingSource position. This only works
        ' because both lists share the same C1 order.
        BS.Position = Val(ListView1.SelectedIndices(0).ToString)
    End Sub
End Class
