' Fills a grid with user rows and a checked list with member names when the form loads, and looks
' up one member by number when Enter is pressed in the text box. The lookup path is
' TextBox2_KeyDown, then clearall, then getDataID, so the labels are reset before each search. Two
' handlers share the Load event: one copies label texts from Form1, and the other runs a1 and
' aaaaa. The report helpers read the name combo box, the date picker and the finger1 table of
' ClubDataSet61.
Imports System.Data.OleDb
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Messeg3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents UsernameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimetaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents Label3 As System.Windows.Forms.TextBox
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ClubDataSet61 As club.clubDataSet61
    Friend WithEvents Finger1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Finger1TableAdapter As club.clubDataSet61TableAdapters.finger1TableAdapter
    Friend WithEvents TableAdapterManager As club.clubDataSet61TableAdapters.TableAdapterManager
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Private WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer

    ''' <summary>
    ''' Each a1 call replaces both dTable1 and dSet with fresh objects.
    ''' </summary>
    Private dTable1 As DataTable
    Private dSet As DataSet
    ''' <summary>
    ''' Read from application settings once per form instance, and a1 opens its OleDb connection
    ''' with it.
    ''' </summary>
    Private SQLOLEDBCONNString As String = My.Settings.clubConnectionString

    Private Sub Form3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Pressing F5 also calls this handler directly, so the form is disposed without going
        ' through Close.
        Me.Dispose()
    End Sub

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is a one-time copy at load, so later changes to Form1's labels do not show here.
        Me.Label3.Text = Form1.Label3.Text
        Me.Label2.Text = Form1.label8.Text ' Date 
    End Sub


    ''' <summary>
    ''' GLabel5 is cleared twice, and GLabel7 ends with the welcome text. Any exception is
    ''' swallowed, and since no return type is declared the function returns Nothing.
    ''' </summary>
    Public Function clearall()
        Try
            Me.Label10.Text = ""
            Me.TextBox2.Text = ""
            Me.Label1.Text = "اسم النادى"
            Me.GLabel5.Text = ""
            Me.GLabel7.Text = ""

            Me.GLabel3.Text = ""
            Me.GLabel5.Text = ""
            Me.GLabel7.Text = "Welcome - اهلا وسهلا"

        Catch x As Exception


        End Try


    End Function
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        Try
            ' Both keys are ignored while Form1's TextBox1 is empty.
            If Form1.TextBox1.Text <> "" Then
                If 1 = 1 Then

                    If e.KeyCode = Keys.F5 Then

                        ' The close-reason arguments are built here because the handler is called
                        ' directly, not raised by a real close.
                        Form3_FormClosing(sender, (New System.Windows.Forms.FormClosingEventArgs(CloseReason.UserClosing, False)))

                    End If


                    If e.KeyCode = Keys.Enter Then
                        ' Clearing first means a number with no match, or a failed lookup, leaves
                        ' blank labels instead of the previous member's values.
                        clearall()
                        getDataID(Me.TextBox2.Text)
                    End If

                End If
            End If
        Catch ex As Exception

        End Try
    End Sub


    Sub a1()
        Dim myConnection As OleDbConnection
        Dim rw As DataRow
        Dim dataAdapter As OleDbDataAdapter
        myConnection = New OleDbConnection()
        myConnection.ConnectionString = SQLOLEDBCONNString
        ' The connection is opened before the Try, so an Open failure is not caught by the MsgBox
        ' handler and reaches the Load handler instead.
        myConnection.Open()
        Dim i As Integer

        Try

            dSet = New DataSet()
            dTable1 = New DataTable()
            dSet.Tables.Add(dTable1)
            ' Rows come newest first, by descending id.
            dataAdapter = New OleDbDataAdapter("Select * From M_user  order by id desc ", myConnection)
            dataAdapter.Fill(dTable1)

            Me.DataGridView1.Rows.Clear()
            ' Setting Maximum to the row count lets the bar end full. With 3 rows, Value goes 1,
            ' 2, 3. With zero rows the loop is skipped and the bar is simply hidden.
            Me.ProgressBar1.Maximum = dTable1.Rows.Count

            i = 0
            For Each rw In dTable1.Rows
                ' Only the first two columns reach the grid. Column 0 is added as a string and
                ' column 1 unchanged.
                Me.DataGridView1.Rows.Add(rw(0).ToString, rw(1))
                i = i + 1
                Me.ProgressBar1.Value = i
            Next
            Me.ProgressBar1.Visible = False


            myConnection.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The Finally block closes the connection on the error path as well. Closing a
            ' connection that is already closed does not throw.
            myConnection.Close()
        End Try

    End Sub

    Private Sub Form3_Load_1(sender As Object, e As EventArgs) Handles MyBase.Load
        a1()
        aaaaa()
    End Sub

    ''' <summary>
    ''' Lists the club's members (ST_DATA) in the send list, by name.
    ''' </summary>
    Public Sub aaaaa()
        Dim members As New clubDataSet.ST_DATADataTable()
        Dim adapter As New clubDataSetTableAdapters.ST_DATATableAdapter()
        Try
            adapter.Fill(members)
            Me.MembersCheckedListBox.DataSource = members
            Me.MembersCheckedListBox.DisplayMember = "ST_NAME"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Looks the member up by number and shows the number, the name and the entry time. When
    ''' no member has the number, the labels stay as clearall left them.
    ''' </summary>
    Public Sub getDataID(ByVal id As String)
        Dim member As New clubDataSet1.ST_DATADataTable()
        Dim adapter As New clubDataSet1TableAdapters.ST_DATATableAdapter()
        Try
            ' The typed adapter's Fill takes the number as its query argument. If several rows
            ' match, only the first is shown.
            adapter.Fill(member, id)
            If member.Rows.Count > 0 Then
                Me.GLabel3.Text = member.Rows(0)("ST_NUM").ToString()
                Me.GLabel5.Text = member.Rows(0)("ST_NAME").ToString()
                Me.Label10.Text = member.Rows(0)("timeenter").ToString()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The report's parameters are the member name and the day of the attendance rows.
    ''' </summary>
    Private Sub SetReportParameters(ByVal report As Microsoft.Reporting.WinForms.LocalReport)
        Dim parameters As New List(Of Microsoft.Reporting.WinForms.ReportParameter)
        parameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("name", Me.nameComboBox.Text))
        ' .Date drops the time of day, and the short date string follows the current culture's
        ' format.
        parameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("dateenter", Me.DateTimePicker1.Value.Date.ToShortDateString()))
        report.SetParameters(parameters)
    End Sub

    ''' <summary>
    ''' Shows how many attendance rows the report holds.
    ''' </summary>
    Private Sub RefreshTotals()
        ' The row count is appended to the prefix, so 12 rows show the prefix followed by 12.
        Me.Label9.Text = "العدد : " & Me.ClubDataSet61.finger1.Rows.Count
    End Sub

    ''' <summary>
    ''' The third gateway: the same HTTP post as SendSms.
    ''' </summary>
    Private Function SendWebServiceSms(ByVal userName As String, ByVal password As String, ByVal senderName As String, ByVal numbers As String, ByVal message As String) As Object
        ' The result of SendSms is passed back unchanged.
        Return SendSms(userName, password, senderName, numbers, message)
    End Function
End Class
