' Maintains the TCLUB2 table through one form. Loading reads every row, ordered by B1, into the
' DataSet ds, and the BindingSource BS tracks the current row. Text boxes, a tree view and a list
' view are filled by hand rather than through data binding. Each save, edit or delete writes
' directly to the database with its own command and then reruns the load handler so that every
' view is rebuilt. Almost every routine uses On Error Resume Next, so a failed step is passed over
' silently and leaves earlier values in place.
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlClient

Public Class frmClub2

    ''' <summary>
    ''' BS is declared WithEvents so that BS_PositionChanged can redraw the record whenever the
    ''' current row moves.
    ''' </summary>
    Private WithEvents BS As New BindingSource

    ''' <summary>
    ''' ds holds the one in-memory table, TCLUB2, which DISPLAYRECORD, RecordCount and
    ''' DISPLAYTREEVIEW all read by row index.
    ''' </summary>
    Private ds As New DataSet

    ''' <summary>
    ''' Runs at startup and again after every save, edit and delete, so any setup step placed here
    ''' is repeated after each database change.
    ''' </summary>
    Private Sub frmClub2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SqlConnection1.ConnectionString = constring4
        'FILL DS
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        Dim SQL_1 As String = "SELECT * FROM TCLUB2 ORDER BY B1"
        SqlDataAdapter1 = New SqlDataAdapter(SQL_1, SqlConnection1)
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "TCLUB2")
        BS.DataSource = ds
        BS.DataMember = "TCLUB2"
        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        ds.EnforceConstraints = True
        ' Order matters: the tree and the record display need ds to be filled first. The combo
        ' source comes from a different table, TCLUB1.
        SHOWBUTTON()
        DISPLAYTREEVIEW()
        RecordCount()
        DISPLAYLISTVIEW()
        FILLCOMBOBOX("TCLUB1", "A2", TEXT2)
    End Sub

    Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        RecordCount()
    End Sub

    ''' <summary>
    ''' With position 2 of 5 rows, the label reads 3 and 5 with the separator word between them.
    ''' First and Previous are enabled while the position is above 0, and Next and Last while it is
    ''' below the last row index. On an empty table the position is -1 and all four buttons are
    ''' disabled.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim FirstBool As Boolean = False
        Dim LastBool As Boolean = False

        Dim TotalRecords As Integer = BS.Count
        Dim CurrentRecord As Integer = BS.Position + 1

        RECORDSLABEL.Text = CurrentRecord.ToString + " من " + TotalRecords.ToString

        If (BS.Position > 0) Then
            FirstBool = True
        End If
        If BS.Position < ds.Tables("TCLUB2").Rows.Count - 1 Then LastBool = True
        FIRSTBUTTON.Enabled = FirstBool
        PREVIOUSBUTTON.Enabled = FirstBool
        NEXTBUTTON.Enabled = LastBool
        LASTBUTTON.Enabled = LastBool

        ' The text boxes are not bound, so this call is the only thing that keeps them in step
        ' with the current position.
        DISPLAYRECORD()
    End Sub

    Private Sub SHOWBUTTON()
        On Error Resume Next
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3
    End Sub


    ''' <summary>
    ''' One handler serves all four text boxes. Pressing Enter is turned into Tab so that focus
    ''' moves to the next control in tab order.
    ''' </summary>
    Private Sub TEXT1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT1.KeyDown, TEXT2.KeyDown, TEXT3.KeyDown, TEXT4.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                System.Windows.Forms.SendKeys.SendWait("{TAB}")
        End Select
    End Sub

    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next
        CLEARDATA1(Me)
        MAXRECORD()
        TEXT1.Focus()
    End Sub

    ''' <summary>
    ''' Suggests the next code as the current maximum B1 plus one; for example, a maximum of 7 gives
    ''' 8. On an empty table MAX returns NULL and the CInt conversion fails. The error is ignored,
    ''' so MY_CODE stays 0 and the suggestion becomes 1.
    ''' </summary>
    Private Sub MAXRECORD()
        On Error Resume Next
        Dim SQL As String = "SELECT MAX(B1) FROM TCLUB2"
        Dim SQLC As New SqlCommand
        Dim MY_CODE As Integer

        With SQLC
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            ' An open connection is closed first so that the following Open call does not fail on
            ' an already open connection.
            If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
            SqlConnection1.Open()
            .CommandText = SQL
            MY_CODE = CInt(.ExecuteScalar)
        End With
        TEXT1.Text = CStr(Val(MY_CODE) + 1)
        SqlConnection1.Close()
    End Sub

    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("TCLUB2", "B1", TEXT1, BS, True)
        frmClub2_Load(sender, e)
    End Sub


    ''' <summary>
    ''' Setting Position raises PositionChanged, which already calls RecordCount. The explicit call
    ''' here therefore runs it a second time, or only once when the position does not change. The
    ''' same holds for the other navigation buttons.
    ''' </summary>
    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
        BS.Position = 0
        RecordCount()
    End Sub

    Private Sub PREVIOUSBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PREVIOUSBUTTON.Click
        On Error Resume Next
        BS.Position -= 1
        RecordCount()
    End Sub

    Private Sub NEXTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NEXTBUTTON.Click
        On Error Resume Next
        BS.Position += 1
        RecordCount()
    End Sub

    Private Sub LASTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LASTBUTTON.Click
        On Error Resume Next
        BS.Position = BS.Count - 1
        RecordCount()
    End Sub

    ''' <summary>
    ''' CancelEdit does not touch the unbound text boxes, so RecordCount is what actually restores
    ''' them from ds and discards anything typed.
    ''' </summary>
    Private Sub BUTTONCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUTTONCANCEL.Click
        On Error Resume Next
        BS.CancelEdit()
        RecordCount()
    End Sub


    ''' <summary>
    ''' The row count is taken before the reload. A save is refused when SEARCHUSERS finds the same
    ''' B2 already in the table. After the reload, the position is set to one past the old count.
    ''' </summary>
    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next
        Dim MAXRECORD1 As Integer = 0
        MAXRECORD1 = BS.Count
        If SEARCHUSERS() Then Exit Sub
        If Not SAVERECORD() Then
            ' Err.Description is shown here because On Error Resume Next leaves the last error in
            ' Err rather than raising it.
            System.Windows.Forms.MessageBox.Show("لم يتم حفظ البيانات" & vbCrLf & Err.Description, "حفظ", MessageBoxButtons.OK, _
            MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, _
            MessageBoxOptions.RtlReading)
            Exit Sub
        End If
        frmClub2_Load(sender, e)
        BS.Position = MAXRECORD1 + 1
        RecordCount()
    End Sub

    ''' <summary>
    ''' Returns True only when the insert reports at least one affected row. If Open or
    ''' ExecuteNonQuery fails, the error is skipped and the function keeps its default result,
    ''' False. All four values are trimmed and sent as NVarChar.
    ''' </summary>
    Private Function SAVERECORD() As Boolean
        On Error Resume Next
        Dim SQL As String = "INSERT INTO TCLUB2(B1, B2, B3, B4) VALUES     (@B1, @B2, @B3, @B4)"
        Dim SQLC As New SqlCommand
        With SQLC
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@B1", SqlDbType.NVarChar).Value = CStr(TEXT1.Text.Trim)
            .Parameters.Add("@B2", SqlDbType.NVarChar).Value = CStr(TEXT2.Text.Trim)
            .Parameters.Add("@B3", SqlDbType.NVarChar).Value = CStr(TEXT3.Text.Trim)
            .Parameters.Add("@B4", SqlDbType.NVarChar).Value = CStr(TEXT4.Text.Trim)
            .CommandText = SQL
        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        SAVERECORD = (SQLC.ExecuteNonQuery() > 0)
        SqlConnection1.Close()
    End Function

    ''' <summary>
    ''' Returns True, and shows a message, when any row already has the B2 value typed in TEXT2.
    ''' Otherwise it returns the default, False. The comparison uses the untrimmed text, while the
    ''' insert stores the trimmed value.
    ''' </summary>
    Private Function SEARCHUSERS() As Boolean
        On Error Resume Next
        Dim sqlCnn As New SqlConnection(constring4)
        Dim STRQuery As String = "SELECT B2  FROM TCLUB2 WHERE (TCLUB2.B2)=@B2"
        Dim DBDataSet As New DataSet
        Dim DBDataAdapter As SqlDataAdapter = New SqlDataAdapter(STRQuery, sqlCnn)
        DBDataAdapter.SelectCommand.Parameters.AddWithValue("@B2", TEXT2.Text)
        DBDataSet.Clear()
        DBDataAdapter.Fill(DBDataSet, "TCLUB2")
        If DBDataSet.Tables(0).Rows.Count >= 1 Then
            System.Windows.Forms.MessageBox.Show("تم تسجيل بيانات المستخدم سابقاً", "تكرار بيانات مستخدم", MessageBoxButtons.OK, _
            MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, _
            MessageBoxOptions.RtlReading)
            TEXT2.Focus()
            SEARCHUSERS = True
            Exit Function
        End If
        DBDataAdapter.Dispose()
        sqlCnn.Close()
    End Function

    ''' <summary>
    ''' Reads ds rows by BS.Position. This assumes BS has no sort or filter, so that its order is
    ''' the same as the table's row order.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            .TEXT1.Text = ds.Tables("TCLUB2").Rows(BS.Position).Item("B1").ToString
            .TEXT2.Text = ds.Tables("TCLUB2").Rows(BS.Position).Item("B2").ToString
            .TEXT3.Text = ds.Tables("TCLUB2").Rows(BS.Position).Item("B3").ToString
            .TEXT4.Text = ds.Tables("TCLUB2").Rows(BS.Position).Item("B4").ToString
        End With
    End Sub

    ''' <summary>
    ''' The position is saved before the reload, which rebuilds BS, and is restored afterwards so
    ''' the edited record stays on screen.
    ''' </summary>
    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        Dim i As Integer
        i = BS.Position
        If Not UPDATERECORD() Then
            System.Windows.Forms.MessageBox.Show("لم يتم تعديل البيانات" & vbCrLf & Err.Description, "تعديل", MessageBoxButtons.OK, _
            MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, _
            MessageBoxOptions.RtlReading)
            Exit Sub
        End If
        frmClub2_Load(sender, e)
        BS.Position = i
        RecordCount()
    End Sub


    ''' <summary>
    ''' B1 is only used to locate the row and is never changed. If no row has the B1 shown in TEXT1,
    ''' nothing is updated and the function returns False.
    ''' </summary>
    Private Function UPDATERECORD() As Boolean
        On Error Resume Next
        Dim SQL As String = " Update TCLUB2 SET  B2 = @B2, B3= @B3, B4 = @B4 WHERE B1 = @B1"
        Dim SQLC As New SqlCommand
        With SQLC
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@B1", SqlDbType.NVarChar).Value = CStr(TEXT1.Text.Trim)
            .Parameters.Add("@B2", SqlDbType.NVarChar).Value = CStr(TEXT2.Text.Trim)
            .Parameters.Add("@B3", SqlDbType.NVarChar).Value = CStr(TEXT3.Text.Trim)
            .Parameters.Add("@B4", SqlDbType.NVarChar).Value = CStr(TEXT4.Text.Trim)
            .CommandText = SQL
        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        UPDATERECORD = (SQLC.ExecuteNonQuery() > 0)
        SqlConnection1.Close()
    End Function



    Private Sub DISPLAYTREEVIEW()
        On Error Resume Next
        TreeView1.Nodes.Clear()
        ' Each top-level node gets the text of column 1, and its child nodes get the texts of
        ' columns 2 to 4 of the same row.
        ds.AcceptChanges()
        Dim i As Integer
        For i = 0 To ds.Tables("TCLUB2").Rows.Count - 1
            TreeView1.Nodes.Add(ds.Tables("TCLUB2").Rows(i).Item(1).ToString())
            TreeView1.Nodes(i).Nodes.Add(ds.Tables("TCLUB2").Rows(i).Item(2).ToString())
            TreeView1.Nodes(i).Nodes.Add(ds.Tables("TCLUB2").Rows(i).Item(3).ToString())
            TreeView1.Nodes(i).Nodes.Add(ds.Tables("TCLUB2").Rows(i).Item(4).ToString())
        Next
    End Sub

    ''' <summary>
    ''' Looks up rows whose B2 equals the selected node's text, takes the B1 of the first match, and
    ''' moves BS to that row. Selecting a child node only changes the position if its text also
    ''' happens to match some B2 value. When nothing matches, the position is left as it is.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        On Error Resume Next
        Dim strsql As String = "SELECT  B1,B2,B3,B4  FROM TCLUB2 WHERE B2 = @B2"
        Dim sqlConn As New SqlConnection(constring4)
        Dim DS_10 As New DataSet
        Dim SDS_10 As New SqlDataAdapter(strsql, sqlConn)
        SDS_10.SelectCommand.Parameters.AddWithValue("@B2", TreeView1.SelectedNode.Text)

        DS_10.Clear()
        SDS_10.Fill(DS_10)

        If DS_10.Tables(0).Rows.Count > 0 Then
            BS.Position = BS.Find("B1", DS_10.Tables(0).Rows(0).Item(0))
        End If
        SDS_10.Dispose()
        sqlConn.Close()
    End Sub


    ''' <summary>
    ''' Columns are selected in reverse order, so the item text is B4 and B1 ends up last. Because
    ''' NULL fields are skipped rather than added as blanks, later values in a row shift left under
    ''' the wrong headers.
    ''' </summary>
    Private Sub DISPLAYLISTVIEW()
        On Error Resume Next
        Dim sqlConn As New SqlConnection       'make connection
        Dim sqlComm As New SqlCommand
        Dim sqlDR As SqlDataReader
        Dim i As Integer
        Dim strSQL As String = "SELECT  B4 AS [البيان],B3 AS [المجموعة],B2 AS [المشرف], B1 AS [كود] " +
                                " FROM TCLUB2 ORDER BY B1"
        sqlConn.ConnectionString = constring4
        sqlConn.Open()
        sqlComm.Connection = sqlConn         'define connection
        sqlComm.CommandType = CommandType.Text
        sqlComm.CommandText = strSQL         'define SQL Commnad
        sqlDR = sqlComm.ExecuteReader        'use a datareader
        ListView1.Clear()
        For i = 0 To sqlDR.FieldCount - 1    'Use the Header Column names
            ' The header text comes from the SQL column aliases, and each column is given a fixed
            ' width of 300.
            ListView1.Columns.Add(sqlDR.GetName(i), 300, HorizontalAlignment.Center)

        Next
        While sqlDR.Read
            Dim row As New ListViewItem      'new row from listview
            row.Text = sqlDR(0)                'add columns to listview
            For i = 1 To sqlDR.FieldCount - 1
                If Not IsDBNull(sqlDR(i)) Then                  'why add blanks?
                    row.SubItems.Add(sqlDR(i))
                End If
            Next
            ListView1.Items.Add(row)           'add the row to the listview
        End While
        sqlConn.Close()
    End Sub


    Private Sub ListView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.Click
        On Error Resume Next
        ' The list index is used as the position, which matches because the list rows come back
        ' in the same B1 order as the table. A click with nothing selected raises an error,
        ' which is ignored.
        Me.BS.Position = CType(Val(ListView1.SelectedIndices.Item(0).ToString), Integer)
    End Sub


End Class
