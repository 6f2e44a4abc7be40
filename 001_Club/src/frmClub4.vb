''' <summary>
''' A Windows form that browses, adds, edits and deletes rows of table TCLUB4 in SQL Server, and
''' shows one row at a time in TEXT1–TEXT15 and a photo box. Load fills the form-level DataSet ds
''' and binds BS to it. Every change of BS position raises BS_PositionChanged, which runs
''' RecordCount; that updates the counter and navigation buttons, then calls DISPLAYRECORD to copy
''' the current row into the fields and SHOWPHOTO to fetch column D16 from the database. Save, edit
''' and delete send SQL straight to the database and then rerun the Load handler, so ds and BS
''' always hold freshly fetched data afterwards. Most methods use On Error Resume Next, so a failing
''' statement is skipped and the ones after it still run.
''' </summary>
Public Class frmClub4
#Region "main connection code"
    Dim Memo As New IO.MemoryStream
    ''' <summary>
    ''' Declared WithEvents so that BS_PositionChanged is wired to this instance; replacing BS with
    ''' a new object would keep the handler working only through this field.
    ''' </summary>
    Private WithEvents BS As New BindingSource
    ''' <summary>
    ''' Holds the single table TCLUB4; DISPLAYRECORD and DISPLAYTREEVIEW index its rows by
    ''' BS.Position, which matches only while BS has no sort or filter of its own.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' One report object is reused by every press of Print.
    ''' </summary>
    Private rpt As New rptEgyClub
#End Region
    ''' <summary>
    ''' h and i keep a count or position across the reload that save and edit trigger, because the
    ''' reload rebinds BS.
    ''' </summary>
    Dim h%, i%
#Region "Form Load"

    Private Sub frmClub4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        ' The Load handler runs again after every save, edit and delete, so each step here must
        ' tolerate repeated runs.
        SqlConnection1.ConnectionString = constring4
        ' Constraints are off while the table is refilled and switched back on at the end of the
        ' load.
        ds.EnforceConstraints = False
        SqlConnection1.Open()
        ' ORDER BY D1 makes navigation and the tree follow D1 order.
        Dim query As String = "SELECT * FROM TCLUB4 ORDER BY D1"
        SqlDataAdapter1 = New SqlClient.SqlDataAdapter(query, SqlConnection1)
        ' Without clearing, each reload would add the table's rows to the ones already in ds.
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "TCLUB4")

        BS.DataSource = ds
        BS.DataMember = "TCLUB4"

        SqlDataAdapter1.Dispose()
        SqlConnection1.Close()
        ds.EnforceConstraints = True

        ' RecordCount runs after the tree is built and shows the first row; the combo lists are
        ' filled last.
        SHOWBUTTON()
        Call DISPLAYTREEVIEW()
        RecordCount()

        ' TEXT5 gets its choices from column B3 of TCLUB2, and TEXT11 and TEXT12 from column C2 of
        ' TCLUB3.
        Call FILLCOMBOBOX("TCLUB2", "B3", TEXT5)
        Call FILLCOMBOBOX("TCLUB3", "C2", TEXT11)
        Call FILLCOMBOBOX("TCLUB3", "C2", TEXT12)

    End Sub

#End Region
#Region "Record Count Pointer"
    ''' <summary>
    ''' Position changes made by the navigation buttons land here too, and those buttons call
    ''' RecordCount again, so the fields are repainted twice per move.
    ''' </summary>
    Private Sub BS_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BS.PositionChanged
        On Error Resume Next
        Call RecordCount()
    End Sub
    ''' <summary>
    ''' Example: with 10 rows at position 0 the label reads "1 من 10", First and Previous are
    ''' disabled and Next and Last enabled; at position 9 it is the reverse.
    ''' </summary>
    Private Sub RecordCount()
        On Error Resume Next
        Dim Current%
        Dim FirstPos As Boolean = False
        Dim Count%
        Dim LastPos As Boolean = False
        Count = Me.BS.Count
        Current = Me.BS.Position + 1
        Me.RECORDSLABEL.Text = (Current).ToString & " من " & Count.ToString
        ' Enable/disable the starting and ending buttons.
        If Me.BS.Position > 0 Then FirstPos = True
        ' Uses the table's row count; with BS bound straight to the table this equals BS.Count.
        If Me.BS.Position < ds.Tables("TCLUB4").Rows.Count - 1 Then
            LastPos = True
        End If
        FIRSTBUTTON.Enabled = FirstPos
        PREVIOUSBUTTON.Enabled = FirstPos
        NEXTBUTTON.Enabled = LastPos
        LASTBUTTON.Enabled = LastPos

        ' Redrawing the fields here ties every navigation path, including the tree, to the same
        ' display code.
        Call DISPLAYRECORD()

    End Sub
#End Region
#Region "Buttons Rules"
    ''' <summary>
    ''' Save, Edit and Delete are enabled from the flags BUTTON1, BUTTON2 and BUTTON3, which are set
    ''' outside this form.
    ''' </summary>
    Private Sub SHOWBUTTON()
        On Error Resume Next
        SAVEBUTTON.Enabled = BUTTON1
        EDITBUTTON.Enabled = BUTTON2
        DELETEBUTTON.Enabled = BUTTON3

    End Sub
#End Region
#Region "Adding"
    ''' <summary>
    ''' Enter in any listed field sends a Tab, moving focus to the next control in tab order; TEXT11
    ''' and TEXT12 are not in the list.
    ''' </summary>
    Private Sub TEXT1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TEXT6.KeyDown, TEXT4.KeyDown, TEXT3.KeyDown, TEXT1.KeyDown, TEXT7.KeyDown, TEXT9.KeyDown, TEXT10.KeyDown, TEXT14.KeyDown, TEXT8.KeyDown, TEXT2.KeyDown, TEXT15.KeyDown, TEXT13.KeyDown, TEXT5.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                SendKeys.SendWait("{TAB}")
        End Select
    End Sub
    ''' <summary>
    ''' Add does not insert anything: it clears the inputs and proposes the next D1, and the row is
    ''' written only by Save.
    ''' </summary>
    Private Sub ADDBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADDBUTTON.Click
        On Error Resume Next

        Call CLEARDATA1(Me)
        Call MAXRECORD()

        TEXT1.Focus()
    End Sub
    ''' <summary>
    ''' Example: if MAX(D1) is 41, TEXT1 becomes 42. On an empty table MAX returns NULL, converting
    ''' it to an integer raises an error that is skipped, ID stays 0 and TEXT1 becomes 1.
    ''' </summary>
    Private Sub MAXRECORD()
        On Error Resume Next
        Dim ID%
        Dim query As String
        query = "SELECT MAX(D1) FROM TCLUB4"
        Dim cmd As New SqlClient.SqlCommand
        With cmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            ' Closing first keeps Open from failing when a previous step left the connection open.
            If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
            SqlConnection1.Open()
            .CommandText = query
            ID = .ExecuteScalar()
        End With
        TEXT1.Text = Val(ID) + 1
        SqlConnection1.Close()
    End Sub

#End Region
#Region "DELETING"
    ''' <summary>
    ''' Deletes the row whose D1 is in TEXT1 and then reloads; this handler has no On Error
    ''' statement, so an exception from either call is not suppressed here.
    ''' </summary>
    Private Sub DELETEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DELETEBUTTON.Click
        MYDELETERECORD("TCLUB4", "D1", TEXT1, BS, True)
        Call frmClub4_Load(sender, e)
    End Sub

#End Region
#Region "Moving"
    Private Sub FIRSTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTBUTTON.Click
        On Error Resume Next
        ' Setting Position raises PositionChanged, which already calls RecordCount.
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
        ' On an empty table this sets -1.
        BS.Position = BS.Count - 1
        RecordCount()
    End Sub
    Private Sub BUTTONCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BUTTONCANCEL.Click
        On Error Resume Next
        ' The text boxes are not bound, so the practical effect is that RecordCount repaints them
        ' from ds and discards what was typed.
        BS.CancelEdit()
        RecordCount()
    End Sub


#End Region
#Region "Save"
    Private Sub SAVEBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SAVEBUTTON.Click
        On Error Resume Next

        ' Number of rows before the insert, used after the reload to choose the position.
        h = BS.Count

        ' SEARCHUSERS shows a message and moves focus when D2 already exists; it returns nothing
        ' to this method.
        Call SEARCHUSERS()
        If Not SAVERECORD() Then
            MessageBox.Show("لم يتم حفظ البيانات" & vbCrLf & Err.Description, "حفظ", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            Exit Sub
        End If
        Call frmClub4_Load(sender, e)
        BS.Position = h + 1
        Call RecordCount()
    End Sub

    ''' <summary>
    ''' Returns True only when the insert affects a row; if any statement throws, the assignment on
    ''' the result line is skipped and the function returns its default, False.
    ''' </summary>
    Private Function SAVERECORD() As Boolean
        On Error Resume Next

        ' All sixteen columns are written, with D1 taken from TEXT1 as proposed by MAXRECORD or as
        ' typed.
        Dim query As String = "INSERT INTO TCLUB4(D1, D2, D3, D4, D5, D6, D7, D8, D9, D10, D11, D12, D13, D14, D15, D16) VALUES     (@D1, @D2, @D3, @D4, @D5, @D6, @D7, @D8, @D9, @D10, @D11, @D12, @D13, @D14, @D15, @D16)"
        Dim cmd As New SqlClient.SqlCommand

        ' The photo comes from whatever file OpenFileDialog1 last held, not from what PictureBox1
        ' currently shows.
        Dim fs As New IO.FileStream(OpenFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)

        Dim br As New IO.BinaryReader(fs)
        ' An upper bound of Length - 1 gives exactly Length bytes: a 2048-byte file fills indices
        ' 0 to 2047.
        Dim image1 As Byte() = New Byte(fs.Length - 1) {}
        br.Read(image1, 0, CInt(fs.Length))
        With cmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1
            .Parameters.Add("@D1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@D2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@D3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@D4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@D5", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@D6", SqlDbType.DateTime).Value = TEXT6.Text.Trim
            .Parameters.Add("@D7", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@D8", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@D9", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@D10", SqlDbType.NVarChar).Value = TEXT10.Text.Trim
            .Parameters.Add("@D11", SqlDbType.NVarChar).Value = TEXT11.Text.Trim

            .Parameters.Add("@D12", SqlDbType.NVarChar).Value = TEXT12.Text.Trim
            .Parameters.Add("@D13", SqlDbType.NVarChar).Value = TEXT13.Text.Trim
            .Parameters.Add("@D14", SqlDbType.NVarChar).Value = TEXT14.Text.Trim
            .Parameters.Add("@D15", SqlDbType.NVarChar).Value = TEXT15.Text.Trim
            ' With no photo chosen the file cannot be read and image1 stays Nothing: store an empty photo then.
            .Parameters.Add("@D16", SqlDbType.Image).Value = If(image1, New Byte() {})

            .CommandText = query
        End With
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        SAVERECORD = (cmd.ExecuteNonQuery() > 0)
        SqlConnection1.Close()

    End Function

#End Region
#Region "Search Record"
    ''' <summary>
    ''' Uses its own connection and a local DataSet that hides the form's ds, so the bound data is
    ''' untouched. It compares D2 with the untrimmed TEXT2, while Save stores it trimmed, so "ABC "
    ''' does not match a stored "ABC".
    ''' </summary>
    Private Sub SEARCHUSERS()
        On Error Resume Next
        Dim RETURNVAL As Boolean
        Dim query = "SELECT D2  FROM TCLUB4 WHERE (TCLUB4.D2)=@D2"
        Dim cn As New SqlClient.SqlConnection(constring4)
        Dim ds As New DataSet
        Dim SqlDataAdapter1 As New SqlClient.SqlDataAdapter(query, cn)
        SqlDataAdapter1.SelectCommand.Parameters.AddWithValue("@D2", TEXT2.Text)
        ds.Clear()
        SqlDataAdapter1.Fill(ds, "TCLUB4")
        ' One or more matches ends the method right after the message.
        If ds.Tables(0).Rows.Count >= 1 Then
            MessageBox.Show("تم تسجيل بيانات المستخدم سابقاً", "تكرار بيانات مستخدم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            TEXT2.Focus()
            RETURNVAL = True
            Exit Sub
        End If
        SqlDataAdapter1.Dispose()
        cn.Close()
    End Sub
#End Region
#Region "DISPLAYRECORD"

    ''' <summary>
    ''' The row is picked by BS.Position. On an empty table the position is -1, each lookup fails
    ''' and is skipped, and the fields keep their previous text.
    ''' </summary>
    Private Sub DISPLAYRECORD()
        On Error Resume Next
        With Me
            .TEXT1.Text = ds.Tables("TCLUB4").Rows(BS.Position)("D1").ToString

            .TEXT2.Text = ds.Tables("TCLUB4").Rows(BS.Position)("D2").ToString

            .TEXT3.Text = ds.Tables("TCLUB4").Rows(BS.Position)("D3").ToString

            .TEXT4.Text = ds.Tables("TCLUB4").Rows(BS.Position)("D4").ToString

            .TEXT5.Text = ds.Tables("TCLUB4").Rows(BS.Position)("D5").ToString

            ' TEXT6 takes the raw D6 value; a NULL date fails to assign and is skipped, so the
            ' previous date stays visible.
            .TEXT6.Value = ds.Tables("TCLUB4").Rows(BS.Position)("D6")

            .TEXT7.Text = ds.Tables("TCLUB4").Rows(BS.Position)("D7").ToString

            .TEXT8.Text = ds.Tables("TCLUB4").Rows(BS.Position)("D8").ToString

            .TEXT9.Text = ds.Tables("TCLUB4").Rows(BS.Position)("D9").ToString

            .TEXT10.Text = ds.Tables("TCLUB4").Rows(BS.Position)("D10").ToString

            .TEXT11.Text = ds.Tables("TCLUB4").Rows(BS.Position)("D11").ToString

            .TEXT12.Text = ds.Tables("TCLUB4").Rows(BS.Position)("D12").ToString

            .TEXT13.Text = ds.Tables("TCLUB4").Rows(BS.Position)("D13").ToString

            .TEXT14.Text = ds.Tables("TCLUB4").Rows(BS.Position)("D14").ToString

            .TEXT15.Text = ds.Tables("TCLUB4").Rows(BS.Position)("D15").ToString

        End With

        ' The photo is read again from the database by D1 instead of from ds.
        Call SHOWPHOTO()
    End Sub

#End Region
#Region "Editing"
    ''' <summary>
    ''' Saved so the same row can be shown again after the reload.
    ''' </summary>
    Private Sub EDITBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITBUTTON.Click
        On Error Resume Next
        i = BS.Position

        If Not UPDATERECORD() Then
            MessageBox.Show("لم يتم تعديل البيانات" & vbCrLf & Err.Description, "تعديل", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, MessageBoxOptions.RtlReading)
            Exit Sub
        End If
        Call frmClub4_Load(sender, e)
        BS.Position = i
        Call RecordCount()

    End Sub

#End Region
#Region "UPDATE RECORD "
    ''' <summary>
    ''' Matches the row by D1 from TEXT1 and leaves D1 and the photo D16 alone; D16 is changed only
    ''' by EDITPHOTOBUTTON. Returns False when no row has that D1 or when a statement throws.
    ''' </summary>
    Private Function UPDATERECORD() As Boolean
        On Error Resume Next
        Dim query As String

        query = " Update TCLUB4 SET  D2 = @D2, D3= @D3, D4 = @D4, D5 = @D5, D6 = @D6, D7 = @D7, D8 = @D8, D9= @D9, D10= @D10, D11 = @D11, " _
                & "D12 = @D12, D13 = @D13, D14 = @D14, D15 = @D15 " _
                & "WHERE D1 = @D1"

        Dim cmd As New SqlClient.SqlCommand
        With cmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1

            .Parameters.Add("@D1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@D2", SqlDbType.NVarChar).Value = TEXT2.Text.Trim
            .Parameters.Add("@D3", SqlDbType.NVarChar).Value = TEXT3.Text.Trim
            .Parameters.Add("@D4", SqlDbType.NVarChar).Value = TEXT4.Text.Trim
            .Parameters.Add("@D5", SqlDbType.NVarChar).Value = TEXT5.Text.Trim
            .Parameters.Add("@D6", SqlDbType.DateTime).Value = TEXT6.Text.Trim
            .Parameters.Add("@D7", SqlDbType.NVarChar).Value = TEXT7.Text.Trim
            .Parameters.Add("@D8", SqlDbType.NVarChar).Value = TEXT8.Text.Trim
            .Parameters.Add("@D9", SqlDbType.NVarChar).Value = TEXT9.Text.Trim
            .Parameters.Add("@D10", SqlDbType.NVarChar).Value = TEXT10.Text.Trim
            .Parameters.Add("@D11", SqlDbType.NVarChar).Value = TEXT11.Text.Trim

            .Parameters.Add("@D12", SqlDbType.NVarChar).Value = TEXT12.Text.Trim
            .Parameters.Add("@D13", SqlDbType.NVarChar).Value = TEXT13.Text.Trim
            .Parameters.Add("@D14", SqlDbType.NVarChar).Value = TEXT14.Text.Trim
            .Parameters.Add("@D15", SqlDbType.NVarChar).Value = TEXT15.Text.Trim

        End With
        cmd.CommandText = query
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        UPDATERECORD = (cmd.ExecuteNonQuery() > 0)
        SqlConnection1.Close()
    End Function
#End Region

    ''' <summary>
    ''' Builds one top-level node per row whose text is column index 2, the value
    ''' TreeView1_AfterSelect looks up as D3; its children are columns 3 to 14. Because the nodes
    ''' are cleared first, node index xx matches row index xx.
    ''' </summary>
    Private Sub DISPLAYTREEVIEW()
        On Error Resume Next
        TreeView1.Nodes.Clear()
        ' Marks all rows of ds as unchanged.
        ds.AcceptChanges()
        For xx = 0 To ds.Tables("TCLUB4").Rows.Count - 1
            TreeView1.Nodes.Add(ds.Tables("TCLUB4").Rows(xx).Item(2).ToString)
            TreeView1.Nodes(xx).Nodes.Add(ds.Tables("TCLUB4").Rows(xx).Item(3).ToString)
            TreeView1.Nodes(xx).Nodes.Add(ds.Tables("TCLUB4").Rows(xx).Item(4).ToString)
            TreeView1.Nodes(xx).Nodes.Add(ds.Tables("TCLUB4").Rows(xx).Item(5).ToString)
            TreeView1.Nodes(xx).Nodes.Add(ds.Tables("TCLUB4").Rows(xx).Item(6).ToString)
            TreeView1.Nodes(xx).Nodes.Add(ds.Tables("TCLUB4").Rows(xx).Item(7).ToString)
            TreeView1.Nodes(xx).Nodes.Add(ds.Tables("TCLUB4").Rows(xx).Item(8).ToString)
            TreeView1.Nodes(xx).Nodes.Add(ds.Tables("TCLUB4").Rows(xx).Item(9).ToString)
            TreeView1.Nodes(xx).Nodes.Add(ds.Tables("TCLUB4").Rows(xx).Item(10).ToString)
            TreeView1.Nodes(xx).Nodes.Add(ds.Tables("TCLUB4").Rows(xx).Item(11).ToString)
            TreeView1.Nodes(xx).Nodes.Add(ds.Tables("TCLUB4").Rows(xx).Item(12).ToString)
            TreeView1.Nodes(xx).Nodes.Add(ds.Tables("TCLUB4").Rows(xx).Item(13).ToString)
            TreeView1.Nodes(xx).Nodes.Add(ds.Tables("TCLUB4").Rows(xx).Item(14).ToString)

        Next

    End Sub

    ''' <summary>
    ''' Any node, top-level or child, is looked up as a D3 value. When several rows share that D3,
    ''' the first row the server returns wins, and its D1 is located in BS; the position change then
    ''' repaints the fields.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        On Error Resume Next

        Dim query = "SELECT  D1,D2,D3,D4,D5,D6,D7,D8,D9,D10,D11,D12,D13,D14,D15   FROM TCLUB4 WHERE D3 = @D3"
        Dim cn As New SqlClient.SqlConnection(constring4)
        Dim ds As New DataSet()
        Dim SqlDataAdapter2 As New SqlClient.SqlDataAdapter(query, cn)
        SqlDataAdapter2.SelectCommand.Parameters.AddWithValue("@D3", TreeView1.SelectedNode.Text)
        ds.Clear()
        SqlDataAdapter2.Fill(ds)
        If ds.Tables(0).Rows.Count > 0 Then

            BS.Position = BS.Find("D1", ds.Tables(0).Rows(0).Item(0))

        End If

        SqlDataAdapter2.Dispose()
        cn.Close()

    End Sub

    Private Sub SELECTPHOTOBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SELECTPHOTOBUTTON.Click
        On Error Resume Next
        ' The JPEG filter is the first entry, matching FilterIndex 1.
        OpenFileDialog1.Filter = "JPEGFILES(*.jpg)|*.jpg |ALLFILES(*.*)|*.*"
        With OpenFileDialog1
            .FilterIndex = 1
            .Title = "حدد شعار الشركة"
            .ShowDialog()
            ' Only a preview: the file's bytes reach the database later, through Save or
            ' EDITPHOTOBUTTON.
            If Len(.FileName) > 0 Then PictureBox1.Image = Image.FromFile(OpenFileDialog1.FileName)

        End With
    End Sub

    ''' <summary>
    ''' Replaces D16 of the row whose D1 is in TEXT1 with the bytes of the file last chosen in
    ''' OpenFileDialog1; the number of affected rows is not checked.
    ''' </summary>
    Private Sub EDITPHOTOBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDITPHOTOBUTTON.Click
        On Error Resume Next
        Dim query As String

        query = " Update TCLUB4 SET  D16 = @D16 " _
                & "WHERE D1 = @D1"

        Dim cmd As New SqlClient.SqlCommand
        With cmd
            .CommandType = CommandType.Text
            .Connection = SqlConnection1

            Dim fs As New IO.FileStream(OpenFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)

            Dim br As New IO.BinaryReader(fs)
            Dim image1 As Byte() = New Byte(fs.Length - 1) {}
            br.Read(image1, 0, CInt(fs.Length))

            .Parameters.Add("@D1", SqlDbType.NVarChar).Value = TEXT1.Text.Trim
            .Parameters.Add("@D16", SqlDbType.Image).Value = image1

        End With
        cmd.CommandText = query
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()
        cmd.ExecuteNonQuery()
        SqlConnection1.Close()

    End Sub
    ''' <summary>
    ''' Fetches D16 for the D1 in TEXT1. An empty byte array, as Save stores when no photo was
    ''' chosen, clears the picture box.
    ''' </summary>
    Private Sub SHOWPHOTO()
        On Error Resume Next
        Dim BA As Byte()
        Dim query As String = "SELECT D16 FROM TCLUB4 WHERE D1 = @D1"
        If SqlConnection1.State = ConnectionState.Open Then SqlConnection1.Close()
        SqlConnection1.Open()

        Dim cmd As New SqlClient.SqlCommand(query, SqlConnection1)
        cmd.Parameters.AddWithValue("@D1", TEXT1.Text)
        BA = cmd.ExecuteScalar
        If BA.Length > 0 Then
            Dim image1 As New IO.MemoryStream(BA, True)
            image1.Write(BA, 0, BA.Length)

            PictureBox1.Image = New Bitmap(image1)
            image1.Close()
        Else
            PictureBox1.Image = Nothing

        End If

        SqlConnection1.Close()

    End Sub

    ''' <summary>
    ''' Opens the report in a new preview window, limited to rows whose D3 matches TEXT3.
    ''' </summary>
    Private Sub PRINTBUTTON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTBUTTON.Click
        Dim FRM As New frmPRINT
        On Error Resume Next
        ' Prepares rpt with the database name "CLUBDB" and two empty strings before it is shown.
        Call GETSERVERNAMEANDDATABASENAME(rpt, "CLUBDB", "", "")
        ' Each single quote in TEXT3 is doubled before the text is placed inside the quoted
        ' pattern, so O'Neil becomes 'O''Neil'.
        rpt.RecordSelectionFormula = "{TCLUB4.D3} like '" & TEXT3.Text.Replace("'", "''") & "'"
        FRM.CrystalReportViewer1.ReportSource = rpt
        ' The viewer opens at 95 percent zoom.
        FRM.CrystalReportViewer1.Zoom(95)
        FRM.CrystalReportViewer1.RefreshReport()
        FRM.Show()

    End Sub
End Class
