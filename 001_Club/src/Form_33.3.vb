' Lists parts and looks up a single part's details and order number from an OleDb database whose
' connection string is the con33 setting. On load, a1 fills cboPart from TPM_Part, then aaaaa
' binds clbParts to the 配件庫 rows. Pressing Enter in cboPart copies the chosen key into txtSearch
' and forwards the key to txtSearch_KeyDown, which calls getDataID. getDataID fills the part text
' boxes and then finds a matching 叫件單 row. Each method opens and closes its own connections, so
' the only state shared between methods is partTable and partSet.
Imports System.Data.OleDb

Partial Public Class Form_33
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilt on every a1 call and held inside partSet, which a1 also recreates.
    ''' </summary>
    Private partTable As System.Data.DataTable
    Private partSet As DataSet

    Private Sub txtSearch_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        If txtSearch.Text <> "" Then
            ' Neither key does anything while txtSearch is empty; F5 only repaints the form.
            If e.KeyCode = Keys.F5 Then
                Me.Refresh()
            End If
            If e.KeyCode = Keys.Enter Then
                clearall()
                Call getDataID(txtSearch.Text)
            End If
        End If
    End Sub

    Private Sub Form_33_Load(sender As System.Object, e As System.EventArgs)
        a1()
        aaaaa()
    End Sub


    Public Sub a1()
        Dim Con As New OleDbConnection
        Con.ConnectionString = My.Settings.con33
        Con.Open()
        Try

            ' A fresh table each call, so reloading does not stack rows onto the old ones.
            partTable = New DataTable
            partSet = New DataSet
            partSet.Tables.Add(partTable)
            Dim SqlCommand As OleDbDataAdapter = New OleDbDataAdapter("SELECT *FROM  TPM_Part", Con)
            SqlCommand.Fill(partTable)


            cboPart.Items.Clear()

            ' The bar's Maximum equals the row count and i rises by one per row, so the last row
            ' sets Value exactly to Maximum.
            pbLoading.Maximum = partTable.Rows.Count
            Dim i As Object

            For Each x As DataRow In partTable.Rows

                ' Each item reads as column 0, "&&", column 1, e.g. "P01&&Bolt"; cboPart_KeyDown
                ' splits on that marker.
                cboPart.Items.Add(x(0).ToString & "&&" & x(1))
                i += 1
                pbLoading.Value = i
            Next

            pbLoading.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Con.Close()
        End Try
    End Sub

    Public Sub aaaaa77()
        Try
            Dim sqlmiss As String = "SELECT  *FROM 配件庫   where 品號=@a"
            Dim cona As New OleDbConnection(My.Settings.con33)

            Dim cmd As OleDbCommand = New OleDbCommand("" & sqlmiss & "", cona)


            cona.Open()

            cmd.ExecuteReader()

            cona.Close()


        Catch ex As Exception
        End Try
    End Sub
    Public Sub aaaaa33()
        Try
            Dim sqlmiss As String = "SELECT  *FROM 配件庫  where  品號 like  '@w4'"
            Dim ssfc As Integer
            Dim cona As New OleDbConnection(My.Settings.con33)
            Dim cmd As OleDbCommand = New OleDbCommand("" & sqlmiss & "", cona)


            cona.Open()

            Dim newmiss As OleDbDataReader = cmd.ExecuteReader()
            Do While newmiss.Read()
                ssfc += 1
            Loop
            ' aaaaa77 runs only when the reader returned exactly four rows.
            If ssfc = 4 Then
                Call aaaaa77()
            End If
            cona.Close()

        Catch ex As Exception
        End Try
    End Sub
    Public Sub aaaaa()
        Try
            ' The row count check runs before the list is bound.
            Call aaaaa33()
            Dim sqlmiss As String = "SELECT  *FROM 配件庫 order by  品號"
            Dim cona As New OleDbConnection(My.Settings.con33)
            Dim cmd As OleDbCommand = New OleDbCommand("" & sqlmiss & "", cona)

            Dim ssstoolBar58 As New BindingSource

            cona.Open()

            Dim newmiss As OleDbDataReader = cmd.ExecuteReader()

            ssstoolBar58.DataSource = newmiss
            clbParts.DataSource = ssstoolBar58
            ' The second assignment wins, so DisplayMember ends up empty.
            clbParts.DisplayMember = "選択"
            clbParts.DisplayMember = ""
            ' With no rows, index 0 is out of range and the empty Catch swallows the error.
            clbParts.SetItemCheckState(0, CheckState.Checked)

            cona.Close()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub RefreshTable_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub cboPart_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        If cboPart.Text <> "" Then
            If e.KeyCode = Keys.F5 Then
                Me.Refresh()
            End If
            If e.KeyCode = Keys.Enter Then
                ' Keeps the text before "&&" plus one character: "P01&&Bolt" has the marker at
                ' index 3, so Substring(0, 4) gives "P01&".
                txtSearch.Text = cboPart.Text.ToString.Substring(0, cboPart.Text.ToString.IndexOf("&&") + 1)
                txtInput.Text = ""
                Try
                    For Each i As Integer In clbParts.CheckedIndices
                        clbParts.SetItemChecked(i, False)
                    Next
                Catch ex As Exception
                End Try
                ' The same Enter key event is passed on, so the search handler takes its Enter
                ' branch.
                txtSearch_KeyDown(sender, e)
            End If
        End If
    End Sub

    Public Sub getDataID(ByVal id As String)
        Dim Con As New OleDbConnection
        Dim cmd As OleDbCommand = New OleDbCommand
        Con.ConnectionString = My.Settings.con33
        Dim StockCon As New OleDbConnection(My.Settings.con33)
        cmd.Connection = Con
        cmd.CommandType = CommandType.Text
        ' OleDb matches the ? placeholder by position, not by the "@id" name; wrapping id in %
        ' makes it a contains match, so "12" also matches "A123".
        cmd.CommandText = "SELECT *FROM 配件庫 WHERE 品號 LIKE ?"
        cmd.Parameters.AddWithValue("@id", "%" & id & "%")
        Try

            Con.Open()
            Dim Reader As OleDbDataReader = cmd.ExecuteReader()

            ' Only the first matching row is read; with no match, Reader(0) throws and the outer
            ' Catch closes the connections, leaving the text boxes unchanged.
            Reader.Read()
            txtPartId.Text = Reader(0).ToString
            txtPartNo.Text = Reader(1).ToString
            txtRemark.Text = Reader(8).ToString
            txtPartName.Text = Reader(2).ToString
            cboPart.Text = ""

            Dim connectionA As New OleDbConnection
            Dim cmdd As OleDbCommand = New OleDbCommand
            connectionA.ConnectionString = My.Settings.con33
            Dim connectionB As New OleDbConnection(My.Settings.con33)
            cmdd.Connection = connectionA

            cmdd.CommandType = CommandType.Text
            cmdd.CommandText = "SELECT *FROM 叫件單 WHERE 叫件備號 LIKE ?"
            ' Column 6 of the part row becomes the contains pattern for 叫件備號 in 叫件單.
            cmdd.Parameters.AddWithValue("@no", "%" & Reader(6).ToString & "%")

            Dim r As OleDbDataReader
            Try

                connectionA.Open()


                r = cmdd.ExecuteReader()

                r.Read()
                txtOrderNo.Text = r(1).ToString

            Catch ex As Exception
                connectionA.Close()
                connectionB.Close()
            End Try
            txtPartName.Text = Reader(2).ToString

            r.Close()
            connectionA.Close()
            connectionB.Close()

            Reader.Close()


            Con.Close()
            StockCon.Close()


        Catch ex As Exception
            Con.Close()
            StockCon.Close()
        End Try
    End Sub

    Private Sub LoadData_Click(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub clbParts_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim a As Object
            For Each r As Object In clbParts.CheckedItems
                ' 削除 is called late-bound on each checked item; the part number is the text after
                ' the "物料編號：" marker.
                Dim newTemp As String = r.削除("選択").ToString
                Dim allT As String = "物料編號："
                Dim pos As Integer = InStr(newTemp, allT)
                ' For "X物料編號：A12", pos is 2 and the marker is 5 characters long, so Mid starts at
                ' 7 and returns "A12"; without the marker pos is 0 and the first four characters
                ' are dropped.
                Dim no As String = Mid(newTemp, pos + Len(allT))
                a = a & no & "、"
            Next
            ' The @PARTS@ placeholder disappears after the first replacement, so later clicks
            ' leave the text unchanged; with nothing checked, a is Nothing and ToString throws
            ' into the empty Catch.
            txtPartList.Text = txtPartList.Text.ToString.Replace("@PARTS@", a.ToString)
        Catch ex As Exception
        End Try
    End Sub

End Class
