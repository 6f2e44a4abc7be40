' Loads member and registration-transaction data from an OLE DB database into the form's text
' boxes, keeps the registration-transaction record up to date, and prints a member report when
' Enter is pressed. Each data method builds its own connection from Program.Connect_permision,
' runs one text command, reads only the first row and closes. The key handler fills TextBox3 and
' runs its handler, then checks the clock against startdate and CheckTime.Status. If printing goes
' ahead, it sets the report parameters, fills the member table and hands export and printing to a
' background thread.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Partial Public Class Form2d
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only its clock time matters: Button1_Click_1 compares its TimeOfDay with the current one to
    ''' decide whether printing goes ahead.
    ''' </summary>
    Dim startdate As DateTime
    ''' <summary>
    ''' Copies columns 2 to 5 of the first matching member row into TextBox2, txtmemid, txtnokk and
    ''' txtnama; if reading fails, all four boxes are blanked so no earlier member's data stays on
    ''' screen.
    ''' </summary>
    Public Sub getDatacome()
        Dim conn As OleDbConnection
        Dim comm As OleDbCommand
        Dim dataread As OleDbDataReader
        Dim conn2 As OleDbConnection
        conn = New OleDbConnection
        comm = New OleDbCommand
        conn.ConnectionString = Program.Connect_permision
        conn2 = New OleDbConnection(Program.Connect_permision)
        comm.Connection = conn
        comm.CommandType = CommandType.Text
        comm.CommandText = "select * from member where nama=''"

        Try
            conn.Open()
            Try
                dataread = comm.ExecuteReader
                ' Only the first row is read. If there is none, the indexing below throws and the
                ' inner Catch blanks the boxes.
                dataread.Read()

                ' Columns are taken by position, not by name, so a change in the member table's
                ' column order changes what each box shows.
                Me.TextBox2.Text = dataread(2).ToString
                Me.txtmemid.Text = dataread(3).ToString
                Me.txtnokk.Text = dataread(4).ToString
                Me.txtnama.Text = dataread(5).ToString

                dataread.Close()
            Catch ex As Exception
                Me.TextBox2.Text = ""
                Me.txtmemid.Text = ""
                Me.txtnokk.Text = ""
                Me.txtnama.Text = ""
                dataread.Close()

                conn2.Close()

            End Try

            dataread.Close()

            conn.Close()
        Catch oleEx As OleDbException
            If dataread IsNot Nothing Then dataread.Close()

            conn2.Close()
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        getDatacome()

    End Sub
    ''' <summary>
    ''' Same pattern as getDatacome, but takes column 0 of the first transaksi_reg row into
    ''' txttrans; if the read fails, txttrans keeps its previous text.
    ''' </summary>
    Private Sub getdatatrans()
        Dim conn As OleDbConnection
        Dim comm As OleDbCommand
        Dim dataread As OleDbDataReader

        Dim conn2 As OleDbConnection

        conn = New OleDbConnection
        comm = New OleDbCommand
        conn.ConnectionString = Program.Connect_permision
        conn2 = New OleDbConnection(Program.Connect_permision)
        comm.Connection = conn
        comm.CommandType = CommandType.Text
        comm.CommandText = "select * from transaksi_reg where nomor_anggota=''"


        Try
            conn.Open()
            Try
                dataread = comm.ExecuteReader
                dataread.Read()
                Me.txttrans.Text = dataread(0).ToString
                dataread.Close()
            Catch ex As Exception
                dataread.Close()

                conn2.Close()
            End Try

            dataread.Close()
            conn.Close()
        Catch oleEx As OleDbException
            If dataread IsNot Nothing Then dataread.Close()

            conn2.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Decides from the first transaksi_reg row: a row dated today needs nothing, a row with
    ''' another date gets the update, and no row runs the second command.
    ''' </summary>
    Private Sub gettran()
        Dim conn As OleDbConnection
        Dim comm As OleDbCommand
        Dim dataread As OleDbDataReader
        Dim conn2 As OleDbConnection
        conn = New OleDbConnection
        comm = New OleDbCommand
        conn.ConnectionString = Program.Connect_permision
        conn2 = New OleDbConnection(Program.Connect_permision)
        comm.Connection = conn
        comm.CommandType = CommandType.Text
        comm.CommandText = "select * from transaksi_reg where nomor_anggota=''"

        Try
            conn.Open()
            dataread = comm.ExecuteReader
            dataread.Read()
            ' The branch follows HasRows, not the value returned by Read.
            If dataread.HasRows Then

                ' CDate parses the text of column 1 and compares it with today at midnight, so a
                ' stored value that carries any other time of day never matches and takes the
                ' update branch.
                If CDate(dataread(1).ToString) = Date.Now.Date Then
                    conn.Close()

                    dataread.Close()
                    conn2.Close()
                    Exit Sub
                Else
                    Try
                        ' The same connection can't run another command while the reader is open,
                        ' so both are closed and conn is reopened before the update.
                        conn.Close()

                        dataread.Close()
                        conn2.Close()
                        conn2.Open()
                        conn.Open()
                        comm.CommandText = "update transaksi_reg set petugas='' where nomor_anggota=''"
                        ' The update runs through ExecuteReader; it returns no rows, and only the
                        ' statement's effect on the table matters.
                        dataread = comm.ExecuteReader
                        dataread.Read()
                        dataread.Close()
                        conn.Close()
                        conn2.Close()
                    Catch ex2 As Exception
                        conn.Close()
                        conn2.Close()
                        MessageBox.Show(ex2.Message)
                    End Try

                End If


            Else
                Try
                    conn.Close()

                    dataread.Close()
                    conn2.Close()
                    conn2.Open()
                    conn.Open()
                    comm.CommandText = ""
                    dataread = comm.ExecuteReader
                    dataread.Read()
                    dataread.Close()
                    conn.Close()
                    conn2.Close()
                Catch ex2 As Exception
                End Try
            End If

        Catch ex As Exception
            If dataread IsNot Nothing Then dataread.Close()
            conn.Close()
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Val reads leading digits only, so "12ab" gives 12 and non-numeric text gives 0. On any
    ''' exception the return value is never assigned and the function returns Nothing.
    ''' </summary>
    Private Function getnumber() As Object
        Dim conn As OleDbConnection
        Dim comm As OleDbCommand
        Dim dataread As OleDbDataReader
        Dim conn2 As OleDbConnection
        conn = New OleDbConnection
        comm = New OleDbCommand
        conn.ConnectionString = Program.Connect_permision
        conn2 = New OleDbConnection(Program.Connect_permision)
        comm.Connection = conn
        comm.CommandType = CommandType.Text
        comm.CommandText = ""

        Try
            conn.Open()
            dataread = comm.ExecuteReader
            dataread.Read()
            getnumber = Val(dataread(""))
            dataread.Close()
            conn.Close()
        Catch ex As Exception
            conn.Close()
        End Try

    End Function

    ''' <summary>
    ''' Same lookup as getnumber; every exception is swallowed and the result is then Nothing.
    ''' </summary>
    Private Function getnumber2() As Object
        Dim conn As OleDbConnection
        Dim comm As OleDbCommand
        Dim dataread As OleDbDataReader
        Dim conn2 As OleDbConnection
        conn = New OleDbConnection
        comm = New OleDbCommand
        conn.ConnectionString = Program.Connect_permision
        conn2 = New OleDbConnection(Program.Connect_permision)
        comm.Connection = conn
        comm.CommandType = CommandType.Text
        comm.CommandText = ""

        Try
            conn.Open()
            dataread = comm.ExecuteReader
            dataread.Read()
            getnumber2 = Val(dataread(""))
        Catch ex As Exception
        End Try

    End Function

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Label12 is stamped with the current date and time whenever TextBox2 changes, for example
        ' when getDatacome fills or clears it.
        Me.Label12.Text = Date.Now
    End Sub

    ''' <summary>
    ''' Needs non-empty TextBox1 text. F5 refreshes the form and then leaves, because it isn't
    ''' Enter; only Enter goes on.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As KeyEventArgs)

        Dim rptPARAM9 As ReportParameter
        Dim rptPARAM10 As ReportParameter
        Dim rptParam11 As ReportParameter
        If Me.TextBox1.Text = "" Then
            Exit Sub
        End If
        If e.KeyCode = Keys.F5 Then
            Me.Refresh()
        End If
        If e.KeyCode <> Keys.Enter Then
            Exit Sub
        End If

        ' TextBox3 gets a prefix of the trimmed TextBox1 text, cut just after the position IndexOf
        ' returns, and TextBox3's key handler then runs with the same key event.
        Me.TextBox3.Text = Me.TextBox1.Text.Trim.Substring(0, Me.TextBox1.Text.Trim.IndexOf("") + 1)
        Me.TextBox3_KeyDown(sender, e)

        ' Printing goes ahead only when CheckTime.Status is 1 and the current time of day is
        ' after startdate's. Both sides are compared by clock time.
        If Not (startdate.TimeOfDay < Date.Now.TimeOfDay And CheckTime.Status = 1) Then
            Exit Sub
        End If

        ' Each parameter name must match a parameter defined in the local report, or SetParameters
        ' fails.
        rptPARAM9 = New ReportParameter
        rptPARAM9.Name = "id"
        rptPARAM9.Values.Add(Me.lblid.Text)

        rptPARAM10 = New ReportParameter
        rptPARAM10.Name = "petugas"
        rptPARAM10.Values.Add(Me.lblpetugas.Text)


        rptParam11 = New ReportParameter
        rptParam11.Name = "nokartu"
        rptParam11.Values.Add(Me.lblnokartu.Text)

        ' When CheckBox1 is clear, the parameters are built but never applied, and nothing is
        ' refreshed or printed.
        If Me.CheckBox1.Checked Then
            ' The bound 2 gives three slots, one for each parameter.
            Dim parameterArr(2) As ReportParameter
            parameterArr(0) = rptPARAM9
            parameterArr(1) = rptPARAM10
            parameterArr(2) = rptParam11

            ReportViewer1.LocalReport.SetParameters(parameterArr)

            ' The member table is filled, using lblnomor's text as the query argument, before
            ' RefreshReport, so the report renders the new rows.
            Me.MemberTableAdapter.Fill(Me.DataSet1.member, Me.lblnomor.Text)
            ReportViewer1.RefreshReport()

            ' Export and printing run on a separate thread that is never joined, so the key
            ' handler returns at once.
            Dim trd As Threading.Thread = New Threading.Thread(AddressOf a4)

            trd.Start()

        End If
    End Sub
    ''' <summary>
    ''' Runs Export on the local report and then Print; an exception from either is swallowed, so a
    ''' failed print shows no message.
    ''' </summary>
    Public Sub a4()
        Try
            Export(ReportViewer1.LocalReport)
            Print()
        Catch ex As Exception
        End Try
    End Sub

End Class
