' Loads message records through OLE DB into two grids and lets the user pick one entry to look up
' by its key. On load, a1 fills DataGridView1 with one "key-text" row per record while advancing a
' progress bar, and then aaaaa binds a second query's reader to DataGridView. Pressing Enter on a
' DataGridView1 cell copies the key prefix into Textbox1. It then forwards the key to the Textbox1
' handler, which clears the entry fields and calls getDataID.
Imports System.Data.OleDb
Partial Public Class Cform3
    Inherits System.Windows.Forms.Form

    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Messeg3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents UsernameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimetaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As club.gLabel
    Friend WithEvents GLabel3 As club.gLabel
    Friend WithEvents GLabel5 As club.gLabel
    Friend WithEvents GLabel7 As club.gLabel
    Friend WithEvents Label3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' a1 attaches dt to ds and then fills it with the messeg rows.
    ''' </summary>
    Dim dt As DataTable
    Dim ds As DataSet
    ''' <summary>
    ''' Resets the entry fields and Messeg so that a new lookup starts with no leftover values.
    ''' </summary>
    Function clearall()
        Me.TextBox2.Text = ""
        Me.TextBox3.Text = ""
        Me.TextBox4.Text = ""
        Me.TextBox5.Text = ""
        Me.TextBox4.Text = ""
        Me.Messeg.Text = ""
    End Function
    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs)
        ' An empty Textbox1 ends the handler before any key is checked, so Enter then neither
        ' clears the fields nor looks anything up.
        If Me.Textbox1.Text = "" Then
            Exit Sub
        End If
        If e.KeyCode = Keys.F5 Then
            Me.Refresh()
        End If
        If e.KeyCode = Keys.Enter Then
            clearall()
            getDataID(Me.Textbox1.Text)
        End If

    End Sub


    Public Sub a1()
        Dim cn As OleDbConnection
        Dim dr As DataRow
        cn = New OleDbConnection
        cn.ConnectionString = constr
        cn.Open()

        Try
            ds.Tables.Add(dt)
            Dim da As New OleDbDataAdapter("Select * from  messeg", cn)
            da.Fill(dt)
            DataGridView1.Rows.Clear()
            ' Maximum equals the row count and the value rises by one per row, so with 3 rows the
            ' bar shows 1, 2 and 3 and is then hidden.
            ProgressBar1.Maximum = dt.Rows.Count
            Dim i

            For Each dr In dt.Rows
                ' Each row joins the first two columns with a dash, which the KeyPress handler
                ' later cuts at.
                DataGridView1.Rows.Add(dr.Item(0).ToString & "-" & dr.Item(1))
                i = i + 1
                ProgressBar1.Value = CInt(i)
            Next
            ProgressBar1.Visible = False
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            cn.Close()
        End Try

    End Sub
    Private Sub Form4_Load(sender As System.Object, e As System.EventArgs)
        a1()
        aaaaa()
    End Sub
    Sub aaaaa()
        Dim cn As OleDbConnection
        Dim rd As OleDbDataReader
        Dim sds As String
        Dim bs As BindingSource
        sds = "Select * from messegp"
        cn = New OleDbConnection(constr)
        Dim cmd As New OleDbCommand(sds, cn)
        cn.Open()
        rd = cmd.ExecuteReader
        bs = New BindingSource
        bs.DataSource = rd
        Me.DataGridView.DataSource = bs
        Me.DataGridView.Text = "عدد الرسائل : "
        Me.DataGridView.Text = ""
        cn.Close()
    End Sub
    Private Sub Textbox1_TextChanged(sender As System.Object, e As System.EventArgs)
    End Sub
    Private Sub TextBox1_KeyPress(sender As Object, e As KeyEventArgs)
        Dim row As Integer
        ' With no current cell or an empty value there is nothing to copy, so the handler returns.
        If Me.DataGridView1.CurrentCell Is Nothing OrElse Convert.ToString(Me.DataGridView1.CurrentCell.Value) = "" Then
            Exit Sub
        End If
        If e.KeyCode = Keys.F5 Then
            Me.Refresh()
        End If
        If e.KeyCode = Keys.Enter Then
            ' Keeps the text up to and including the first dash. For "12-Ali" the dash is at index
            ' 2, which gives "12-". With no dash the length is 0, so Textbox1 becomes empty and
            ' TextBox1_KeyDown returns at once.
            Me.Textbox1.Text = Convert.ToString(Me.DataGridView1.CurrentCell.Value).Substring(0, Convert.ToString(Me.DataGridView1.CurrentCell.Value).IndexOf("-") + 1)
            Me.TextBox6.Text = ""
            Me.Messeg2.Text = ""

            Try
                ' Any exception while clearing the selection is swallowed, so the lookup below
                ' still runs.
                For Each row In Me.DataGridView.SelectedIndices
                    Me.DataGridView.SetSelected(row, False)
                Next
            Catch ex As Exception
            End Try
            TextBox1_KeyDown(sender, e)
        End If

    End Sub

End Class
