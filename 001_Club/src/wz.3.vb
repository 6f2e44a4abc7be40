Imports System.Data.OleDb
Partial Public Class wz
    Inherits Form

    ''' <summary>
    ''' Counts rows whose command ran without error in student, including rows that needed the
    ''' fallback. It is shown in Label2 and is not reset here, so it keeps adding up across calls.
    ''' </summary>
    Dim ok As Integer
    Dim tim As Integer
    Dim no As Integer

    Private Sub sms_uye_gonder()
        Dim baglanti As OleDbConnection
        Dim komut As OleDbCommand
        Dim sayi As Integer = 0
        baglanti = New OleDbConnection
        komut = New OleDbCommand
        baglanti.ConnectionString = ConStr()
        Dim baglanti2 As New OleDbConnection(ConStr())
        komut.CommandType = CommandType.Text
        Dim Rnd As New Random
        ' Gives one value: the highest musteri Id minus the lowest. For example, Ids from 5 to 42
        ' give 37.
        komut.CommandText = "Select (Select Max(Id) From musteri)-(Select Min(Id) From musteri)"
        Try
            komut.Connection = baglanti
            baglanti.Open()
            komut.ExecuteReader()
            baglanti.Close()
            Application.DoEvents()
        Catch ex As Exception
            ' Closing the connection in the Catch releases it when the open or the query fails.
            ' The error is then dropped without any message.
            baglanti.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The signature fits a CancelEventArgs handler. It stores the chosen file's folder in
    ''' TextBox1, and student reads its database from that folder. It also clears RichTextBox1,
    ''' resets no and sets tim to 1.
    ''' </summary>
    Private Sub sms_gonder(kime As System.Object, e As System.ComponentModel.CancelEventArgs)
        TextBox1.Text = IO.Path.GetDirectoryName(OpenFileDialog1.FileName)
        no = 0
        RichTextBox1.Text() = ""
        tim = 1
    End Sub
    ''' <summary>
    ''' Loads the ayar Ids into DataGridView1, then runs one command per grid row built from that
    ''' row's cells, counting successes in ok. It returns 1 once the loop finishes.
    ''' </summary>
    Public Function student()
        Dim ada As OleDbDataAdapter
        Dim veritabani As DataSet
        Dim baglanti As OleDbConnection
        Dim konekt As OleDbConnection
        Dim komut As OleDbCommand
        Dim num_row As Integer, satir As Integer
        veritabani = New DataSet
        ' The Jet database is found by folder: TextBox1 must already hold a directory, which
        ' sms_gonder sets.
        baglanti = New OleDbConnection("Provider = Microsoft.jet.OleDB.4.0;Data Source = " & TextBox1.Text & "\x319.mdb")
        ada = New OleDbDataAdapter("Select Id From ayar", baglanti)
        Try
            baglanti.Open()
            ada.Fill(veritabani, "ayar_id") 'verileri çeker doldurur
            ' Binding to the DataSet with DataMember "ayar_id" shows the table that Fill created
            ' under that name.
            DataGridView1.DataSource = veritabani
            DataGridView1.DataMember = "ayar_id"
            baglanti.Close()
        Catch exc As Exception
            baglanti.Close()
            MsgBox(exc.Message)
        End Try

        konekt = New OleDbConnection()
        komut = New OleDbCommand()
        konekt.ConnectionString = ConStr()
        Dim baglanti3 As New OleDbConnection(ConStr())
        komut.CommandType = CommandType.Text
        Dim Rnd As New Random
        ' Rows 3 through RowCount minus 3 are handled. For example, RowCount 10 gives rows 3 to 7.
        ' Any RowCount below 6 skips the loop.
        num_row = DataGridView1.RowCount - 3 'kac kullanici var

        For satir = 3 To num_row
            ' The grid's Text picks the column set: "3" uses cells 1 to 5, anything else uses
            ' cells 0 to 4.
            If DataGridView1.Text = "3" Then
                ' The cell values are joined with no separators. If cell 4 holds Nothing, ToString
                ' throws here, outside the Try, and the exception leaves student.
                komut.CommandText = "" & DataGridView1.Rows(satir).Cells(5).Value & "" & DataGridView1.Rows(satir).Cells(4).Value.ToString() & "" & DataGridView1.Rows(satir).Cells(3).Value & "" & DataGridView1.Rows(satir).Cells(2).Value & "" & DataGridView1.Rows(satir).Cells(1).Value & "" & DataGridView1.Rows(satir).Cells(5).Value & "" & ""
                komut.Connection = konekt
            Else
                komut.CommandText = "" & DataGridView1.Rows(satir).Cells(4).Value & "" & DataGridView1.Rows(satir).Cells(3).Value.ToString() & "" & DataGridView1.Rows(satir).Cells(2).Value & "" & DataGridView1.Rows(satir).Cells(1).Value & "" & DataGridView1.Rows(satir).Cells(0).Value & "" & DataGridView1.Rows(satir).Cells(4).Value & "" & ""
                komut.Connection = konekt
            End If

            Try
                konekt.Open()
                komut.ExecuteNonQuery()
                konekt.Close()
                Application.DoEvents()
                ok += 1
                Label2.Text() = "" & ok
            Catch ex As Exception
                ' If the first command fails, a second command is tried on a new connection, with
                ' the cells in a different order. A failure of this second command is swallowed
                ' and the row is skipped.
                Dim baglanti2 As New OleDbConnection
                Dim komut2 As New OleDbCommand
                baglanti2.ConnectionString = ConStr()
                Try
                    If DataGridView1.Text = "3" Then
                        komut2.CommandText = "" & DataGridView1.Rows(satir).Cells(4).Value.ToString() & "" & DataGridView1.Rows(satir).Cells(3).Value & "" & DataGridView1.Rows(satir).Cells(2).Value & "" & DataGridView1.Rows(satir).Cells(1).Value & "" & DataGridView1.Rows(satir).Cells(5).Value & "" & DataGridView1.Rows(satir).Cells(5).Value & ""
                        komut2.Connection = baglanti2
                    Else
                        komut2.CommandText = "" & DataGridView1.Rows(satir).Cells(3).Value.ToString() & "" & DataGridView1.Rows(satir).Cells(2).Value & "" & DataGridView1.Rows(satir).Cells(1).Value & "" & DataGridView1.Rows(satir).Cells(0).Value & "" & DataGridView1.Rows(satir).Cells(4).Value & "" & DataGridView1.Rows(satir).Cells(4).Value & ""
                        komut2.Connection = baglanti2
                    End If
                    baglanti2.Open()
                    komut2.ExecuteNonQuery()
                    baglanti2.Close()
                    Application.DoEvents()
                    ok += 1
                    Label2.Text() = "" & ok
                Catch ex2 As Exception
                    baglanti2.Close()
                End Try
                Application.DoEvents()
                ' Closing konekt here lets the next row's Open succeed on the same connection
                ' object.
                konekt.Close()
            End Try
        Next
        Return 1
    End Function
End Class
