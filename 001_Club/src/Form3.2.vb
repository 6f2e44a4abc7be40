' Fills a member list from an OLE DB database and shows one member's details, including a name
' looked up in a second table through the member's job key. Searching and selecting in the list
' also fill the form's text boxes. Pressing Enter in the search box takes the code part of the
' search text and unchecks every list item. It then passes the key event on to the list's own key
' handler. A further helper formats a date under the Hijri or Gregorian calendar.
Imports System.Globalization
Imports System
Imports System.data.Sql
Imports System.Data.SqlClient
Imports System.Data.OleDb
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Public Sub aaaaa()
        Dim condb As OleDbConnection
        Dim reader As OleDbDataReader
        Dim bs As BindingSource

        'Main Query String
        Dim selectSQL As String = "SELECT * FROM Members"
        condb = New OleDbConnection(getConnectionString())
        ' If Open throws, reader is still Nothing, which the check in Finally allows for before
        ' the connection is closed.
        Try
            condb.Open()
            Dim command As OleDbCommand = New OleDbCommand(selectSQL, condb)
            reader = command.ExecuteReader
            bs = New BindingSource
            bs.DataSource = reader
            DataListView1.DataSource = bs

            'بعد از ست سورس
            DataListView1.DisplayMember = "Name"
            DataListView1.DisplayMember = ""
        Finally
            If reader IsNot Nothing Then reader.Close()
            condb.Close()
        End Try
    End Sub


    Private Sub New_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtsearchlib_KeyDown(sender As Object, e As KeyEventArgs)

        ' An empty search box ignores every key. F5 and Enter are checked separately, so each is
        ' handled on its own.
        If txtsearchlib.Text = "" Then
        Else
            If e.KeyCode = Keys.F5 Then
                ManualReport()
            End If
            If e.KeyCode = Keys.Enter Then
                ' Keeps the text up to and including the first "-". For example, "12-Ali" gives
                ' "12-", and text with no "-" gives an empty string, because IndexOf returns -1
                ' and the length becomes 0.
                lblSearchCode.Text = txtsearchlib.Text.Trim.Substring(0, txtsearchlib.Text.Trim.IndexOf("-") + 1)
                txtSearchName.Text = ""
                Textsmsnp.Text = ""
                Try
                    Dim index As Integer


                    ' Clears all check marks before the list's key handler receives the same Enter
                    ' event.
                    For Each index In Me.DataListView1.CheckedIndices

                        DataListView1.SetItemChecked(index, False)

                    Next

                Catch ex As Exception

                End Try
                DataListView1_KeyDown(sender, e)
            End If
        End If
    End Sub


    Public Sub getDataID(ByVal id As String)
        Dim sql_con As OleDbConnection
        Dim sql_cmd As OleDbCommand
        Dim sql_con2 As OleDbConnection
        Dim DR As OleDbDataReader
        Dim DRRr As OleDbDataReader
        sql_con = New OleDbConnection
        sql_cmd = New OleDbCommand
        sql_con.ConnectionString = getConnectionString()
        sql_con2 = New OleDbConnection(getConnectionString())
        sql_cmd.Connection = sql_con
        sql_cmd.CommandType = CommandType.Text
        ' OLE DB binds "?" placeholders by position, so the parameter name added below is not what
        ' matches it.
        sql_cmd.CommandText = "SELECT * FROM MEMBERS  WHERE [IDMember]=? "
        sql_cmd.Parameters.AddWithValue("@IDMember", id)
        Try
            sql_con.Open()
            ' If no row has this id, Read returns False and the Item calls throw. The outer Catch
            ' then clears all five detail boxes.
            DR = sql_cmd.ExecuteReader()
            DR.Read()
            txtnamekaruk.Text = DR.Item(0).ToString
            txtnam.Text = DR.Item(1).ToString
            txtnumbekaruk.Text = DR.Item(8).ToString
            txtCodMelli.Text = DR.Item(2).ToString
            txtsearchlib.Text = ""
            Dim dcon As New OleDbConnection
            Dim da As New OleDbCommand
            dcon.ConnectionString = getConnectionString()
            Dim dbcon As OleDbConnection = New OleDbConnection(getConnectionString())
            da.Connection = dcon
            da.CommandType = CommandType.Text
            da.CommandText = "SELECT * FROM Jobs0 WHERE [IDJobs0]=? "
            ' Column 6 of the member row is the key into Jobs0. Column 1 of the matching Jobs0 row
            ' fills txtnumbedarkar, and only that box is cleared if this lookup fails.
            da.Parameters.AddWithValue("@IDJobs0", DR.Item(6))
            Try
                dcon.Open()
                DRRr = da.ExecuteReader()
                Dim idd As Integer = 0
                DRRr.Read()
                txtnumbedarkar.Text = DRRr.Item(1).ToString
            Catch ex As Exception
                txtnumbedarkar.Text = ""
                dcon.Close()
                dbcon.Close()
            End Try
            txtCodMelli.Text = DR.Item(2).ToString
            If DRRr IsNot Nothing Then DRRr.Close()
            dcon.Close()
            dbcon.Close()
            DR.Close()
            sql_con.Close()
            sql_con2.Close()


        Catch ex As Exception
            txtnamekaruk.Text = ""
            txtnam.Text = ""
            txtnumbekaruk.Text = ""
            txtCodMelli.Text = ""
            txtnumbedarkar.Text = ""
            sql_con.Close()
            sql_con2.Close()
        End Try
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs)

    End Sub

    Private Sub stdDataListView1_MouseClick(sender As Object, e As MouseEventArgs)
        Try
            Textsmsnp.Text = "0"
            textpopn.Text = "#"
            Dim p, numppp As Object
            Dim idd As String
            For Each p In Me.DataListView1.SelectedItems
                ' Adds the numeric code before the "-" of each selected item to a running total.
                ' Val("12-") is 12, so "12-Ali" and "30-Reza" give 42.
                Textsmsnp.Text = CStr(CDbl(Textsmsnp.Text) + Val(p.Item("Name").ToString().Substring(0, p.Item("Name").ToString().IndexOf("-") + 1)))
                Dim itemText As String = p.Item("Name").ToString()
                Dim separator As String = ":"
                Dim position As Integer = InStr(itemText, separator)
                ' Mid is 1-based, so this starts just after the ":". "12-Ali:0912" gives "0912".
                ' With no ":", InStr is 0 and the whole text is taken.
                idd = Mid(itemText, position + Len(separator))
                ' Numbers are gathered one per line and then replace the "#" placeholder set
                ' above.
                numppp = numppp & idd & vbCrLf
            Next
            textpopn.Text = textpopn.Text.Trim.Replace("#", numppp.ToString())
        Catch ex As Exception

        End Try
    End Sub

    Public Function ConvertDateCalendar(ByVal DateConv As DateTime, ByVal Calendar As String, ByVal DateLangCulture As String) As String
        Dim DTFormat As DateTimeFormatInfo
        DateLangCulture = DateLangCulture.ToLower()
        ' English cultures do not accept HijriCalendar as their calendar, so Hijri dates under an
        ' "en-" culture use "ar-sa" instead.
        If Calendar = "Hijri" AndAlso DateLangCulture.StartsWith("en-") Then
            DateLangCulture = "ar-sa"
        End If
        ' Passing False ignores the user's overridden regional settings, so the culture's default
        ' formats apply.
        DTFormat = New CultureInfo(DateLangCulture, False).DateTimeFormat
        Select Case Calendar
            Case "Hijri"
                DTFormat.Calendar = New HijriCalendar()
            Case "Gregorian"
                DTFormat.Calendar = New GregorianCalendar()
            ' Calendar names are compared case-sensitively, and any other value returns an empty
            ' string.
            Case Else
                Return ""
        End Select
        ' .Date sets the time to midnight before formatting with the chosen culture and calendar.
        Return DateConv.Date.ToString(DTFormat)
    End Function


End Class
