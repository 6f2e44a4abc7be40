' Prints pages held as metafile streams and fills lookup controls from an OleDb database. Print
' checks the stream list and printer, resets PagesCounter and starts the job. DrawStream then
' handles each PrintPage event, drawing the stream at PagesCounter and advancing it until the list
' runs out. a1 runs once the form is shown, filling dt from the database and adding each row's
' first two columns as autocomplete entries while a progress bar tracks them. change looks up the
' name for the id in txt_name_kalfa and shows it in txtcode.
Imports System.Data.OleDb
Imports win = System.Windows.Forms
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index of the next stream to print, shared by Print and DrawStream; Print resets it to zero
    ''' before each job.
    ''' </summary>
    Dim PagesCounter As Integer
    Dim StreamsList As IList(Of Stream)
    Dim dt As DataTable

    Private Sub DrawStream(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Using metafile As New Metafile(StreamsList(PagesCounter))
            Dim destRect As Rectangle
            Dim pageRect As Rectangle
            pageRect = e.PageBounds
            ' The graphics origin sits at the printable area's corner, so subtracting the hard
            ' margins moves drawing back to the physical page corner; a page left of 0 with a
            ' margin of 25 gives -25.
            Dim left As Integer = pageRect.Left - CInt(e.PageSettings.HardMarginX)
            Dim top As Integer = pageRect.Top - CInt(e.PageSettings.HardMarginY)
            destRect = New Rectangle(left, top, e.PageBounds.Width, e.PageBounds.Height)
            ' The white fill makes transparent parts of the metafile print as white.
            e.Graphics.FillRectangle(Brushes.White, destRect)
            e.Graphics.DrawImage(metafile, destRect)
            End Using
            PagesCounter += 1
            ' With three streams, the counter reaches 3 after the third page and 3 < 3 is false,
            ' which ends the job.
            e.HasMorePages = (PagesCounter < StreamsList.Count)
        Catch ex As Exception
            win.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Print()
        Try
            If Not StreamsList Is Nothing Then
                If StreamsList.Count = 0 Then
                    Throw New Exception("Error, 0x0004C")
                End If
                If Not PrintDoc.PrinterSettings.IsValid Then
                    Throw New Exception("Error, 0x0059")
                End If
                ' Removing the handler before adding it keeps repeated Print calls from attaching
                ' it twice, which would draw two pages per event.
                RemoveHandler PrintDoc.PrintPage, AddressOf DrawStream
                AddHandler PrintDoc.PrintPage, AddressOf DrawStream
                PagesCounter = 0
                PrintDoc.Print()
            Else
                Throw New Exception("Error, 0x0004C")
            End If

        Catch ex As Exception
            win.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Form2_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Public Sub a1()
        Dim con As New OleDbConnection
        Dim row As DataRow
        Dim i As Object
        con.ConnectionString = SmsControl1.get_club_ConnectionString
        con.Open()
        Try
            dt = New DataTable
            ' Each call adds a new table to ds.
            ds.Tables.Add(dt)
            Dim da As New OleDbDataAdapter("", con)
            da.Fill(dt)

            ComboBox_nama_kalfh.AutoCompleteCustomSource.Clear()
            ' The maximum equals the row count, so the bar reaches it exactly on the last row.
            ProgressBar1.Maximum = dt.Rows.Count
            For Each row In dt.Rows
                ComboBox_nama_kalfh.AutoCompleteCustomSource.Add(row(0).ToString & "" & row(1))
                i = i + 1
                ProgressBar1.Value = i
            Next
            ProgressBar1.Visible = False
            Me.Refresh()

            SmsControl1.Dispose_connection(con)
        Catch ex As Exception
            ProgressBar1.Visible = False
            win.MessageBox.Show(ex.Message)
        Finally
            ' Runs even when opening or filling fails, so the connection is always released.
            con.Dispose()
        End Try
    End Sub


    Private Sub xx()

        Try
            If InvokeRequired Then
                ' Re-invokes on the thread that owns the form when called from another thread.
                Invoke(New MethodInvoker(AddressOf xx))
            End If

        Catch ex As Exception
        End Try
    End Sub
    Public Sub change()

        Try
            If txt_name_kalfa.Text <> "" Then

                Dim x As String
                x = "select name from Mokalfat where id_kalfa=?"
                Using con As New OleDbConnection
                    con.ConnectionString = SmsControl1.get_club_ConnectionString
                    Using cmd As New OleDbCommand(x, con)
                        ' OleDb binds parameters by position to the ? markers, so the name given
                        ' here is not used.
                        cmd.Parameters.AddWithValue("?", txt_name_kalfa.Text)
                        con.Open()
                        ' Convert.ToString turns a missing row or a database null into an empty
                        ' string.
                        txtcode.Text = Convert.ToString(cmd.ExecuteScalar())
                    End Using
                End Using
                txtcode.Refresh()
                txtcode.Focus()
                txtcode.SelectAll()
            Else
                txtcode.Text = txt_name_kalfa.Text
                txtcode.Refresh()
            End If
        Catch ex As Exception
            ' On any failure, the box falls back to the raw input text.
            txtcode.Text = txt_name_kalfa.Text
            txtcode.Refresh()
        End Try
    End Sub

    Private Sub KeyDown_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ComboBox_nama_kalfh.Focus()
    End Sub

    Private Sub Form2_Shown_1(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Loading after the form is shown lets the progress bar be seen while rows are added.
        a1()
    End Sub

    Private Sub Form2_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ComboBox_nama_kalfh.Focus()
    End Sub
End Class
