' Seeds a class table with paired branch rows, then imports students from the workbook chosen in
' OpenFileDialog1 into a STUDENT table. classs1 and classs4 each insert the class rows and call
' ccountsheet. Only when that result is positive do they run ccountsheet1, which passes a workbook
' connection to getExcelSheetNames1. That method reads each table the workbook schema lists,
' derives a class value from every row and inserts one student per row into the BD.constr.conStr
' database. The field rowq keeps counting across calls, and Label1 shows its progress.
Imports System.Data.OleDb
Imports System.Data


Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Running count of attempted student inserts. It is never reset here, so a second import
    ''' continues from the previous total.
    ''' </summary>
    Dim rowq As Integer
    Function getExcelSheetNames1(ByVal oledbConn As OleDbConnection) As String
        Dim dt As DataTable
        Dim cn As OleDbConnection
        Dim cmd As OleDbCommand

        ' GetSchema needs an open connection, so a closed or broken one is opened first and closed
        ' again at the end.
        If oledbConn.State = ConnectionState.Broken OrElse oledbConn.State = ConnectionState.Closed Then
            oledbConn.Open()
        End If

        ' get the list of sheets in an excel workbook
        dt = oledbConn.GetSchema("Tables")
        ' The return value is set to an empty string here and never changed, so a completed import
        ' returns "".
        getExcelSheetNames1 = ""
        cn = New OleDbConnection
        cmd = New OleDbCommand
        cn.ConnectionString = BD.constr.conStr
        Dim con As New OleDbConnection(BD.constr.conStr)
        cmd.CommandType = CommandType.Text
        Dim r As New Random
        ' loop through the sheets
        For Each dr As DataRow In dt.Rows
            For Each dc As DataColumn In dt.Columns
                If dc.ColumnName = "TABLE_NAME" Then

                    Dim ds As New DataSet
                    ' Each sheet is read through its own connection with Excel 14.0 extended
                    ' properties, separate from the schema connection passed in.
                    Dim st As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & OpenFileDialog1.FileName & ";Extended Properties=Excel 14.0")
                    Dim adapter As New OleDbDataAdapter("SELECT * FROM [" & dr(dc) & "]", st)
                    st.Open()

                    Try
                        adapter.Fill(ds, "costs")
                        st.Close()

                        ' Shows the first cell of the sheet. An empty sheet throws here, and the
                        ' outer Catch skips that sheet without inserting anything.
                        MsgBox(ds.Tables(0).Rows(0).Item(0).ToString)

                        For Each drr As DataRow In ds.Tables(0).Rows

                            Dim pp
                            ' Column 5 picks the branch: "Dorsa" rows keep the trimmed column 3
                            ' value, and other rows get a leading 1, matching the ids classs1
                            ' creates. Example: "143012345" trims to "1430", which a non-Dorsa row
                            ' turns into "11430", the Kargahan id for school 1430.
                            If drr(5).ToString = "Dorsa" Then

                                ' Drops the last five characters of column 3. A value of five
                                ' characters or fewer gives "", and the row is still imported.
                                pp = drr(3).ToString.Substring(0, Math.Max(0, drr(3).ToString.Length - 5))

                            Else
                                pp = 1 & drr(3).ToString.Substring(0, Math.Max(0, drr(3).ToString.Length - 5))

                            End If
                            ' OleDb binds ? placeholders by position, so the four AddWithValue
                            ' calls must stay in this order, and their names are ignored. Column 0
                            ' fills both STUDENTNAME1 and PARENTNAME, and column 9 goes to BRAN.
                            cmd.CommandText = "insert into STUDENT(STUDENTNAME1,BRAN,PHONENUMBER3,PARENTNAME,PHONENUMBER2,PHONENUMBER1,PHONENUMBER4,IDENTITYNUMBER,SIM) values(?,?,?,?,N'',N'',N'',N'',N'""""')"
                            ' The same command object is reused for every row, so the previous
                            ' row's parameters must be cleared.
                            cmd.Parameters.Clear()
                            cmd.Parameters.AddWithValue("@p1", drr(0).ToString)
                            cmd.Parameters.AddWithValue("@p2", drr(9).ToString)
                            cmd.Parameters.AddWithValue("@p3", pp)
                            cmd.Parameters.AddWithValue("@p4", drr(0).ToString)


                            cmd.Connection = cn
                            Try
                                ' The connection is opened and closed for each row. DoEvents lets
                                ' the label repaint during a long import.
                                cn.Open()
                                cmd.ExecuteNonQuery()
                                cn.Close()
                                Application.DoEvents()
                                rowq += 1
                                Label1.Text = "Count: " & rowq
                            Catch ex As Exception
                                ' A failed insert still advances rowq, but the label is only
                                ' refreshed after a success, so it can lag behind the real count.
                                rowq += 1
                                ' Some error occured. Close the connection.
                                cn.Close()
                            End Try
                        Next
                    Catch ex As Exception
                        st.Close()
                    End Try
                End If

            Next
        Next


        oledbConn.Close()

    End Function

    ''' <summary>
    ''' Returns whatever getExcelSheetNames gives for a connection without extended properties.
    ''' classs1 and classs4 treat a positive result as the go-ahead to import.
    ''' </summary>
    Function ccountsheet()
        Dim cn As New OleDbConnection
        cn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & OpenFileDialog1.FileName
        Return getExcelSheetNames(cn)
    End Function
    ''' <summary>
    ''' Starts the student import on the chosen workbook. Its result is the empty string from
    ''' getExcelSheetNames1.
    ''' </summary>
    Function ccountsheet1()
        Dim cn As New OleDbConnection
        cn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & OpenFileDialog1.FileName
        Return getExcelSheetNames1(cn)
    End Function
    Function classs1()
        Dim cn As OleDbConnection
        Dim cmd As OleDbCommand
        Dim oledbConn As OleDbConnection
        Dim SheetName
        Dim bran
        Dim n As Integer
        Dim school As Object
        cn = New OleDbConnection
        cmd = New OleDbCommand
        cn.ConnectionString = BD.constr.conStr
        oledbConn = New OleDbConnection(BD.constr.conStr)
        cmd.CommandType = CommandType.Text
        Dim r As New Random

        school = 1429

        ' Seventeen passes: school starts at 1429 and is incremented first, so the ids run from
        ' 1430 to 1446, with SheetName values such as "KARGAHAN1430".
        For n = 0 To 16

            school = school + 1
            SheetName = "KARGAHAN" & school
            bran = "Dorsa"

            ' Values are concatenated into the SQL and matched to the class table's columns by
            ' position. A failed insert is swallowed and the loop continues.
            cmd.CommandText = "insert into class Values(N'" & school & "',N'" & SheetName & "',N'" & bran & "',N'')"
            cmd.Connection = cn
            Try
                cn.Open()
                cmd.ExecuteNonQuery()
                cn.Close()
                Application.DoEvents()
            Catch ex As Exception
                cn.Close()
            End Try

            bran = "Kargahan"
            ' The Kargahan row uses "1" & school as its id, for example 11430 beside the Dorsa
            ' row's 1430.
            cmd.CommandText = "insert into class Values(N'" & 1 & school & "',N'" & SheetName & "',N'" & bran & "',N'')"
            cmd.Connection = cn
            Try
                cn.Open()
                cmd.ExecuteNonQuery()
                cn.Close()
                Application.DoEvents()
            Catch ex As Exception
                cn.Close()
            End Try

        Next

        oledbConn.Close()
        ' The import runs after all class rows are written, and only when ccountsheet returns more
        ' than zero.
        If ccountsheet() > 0 Then
            ccountsheet1()
        End If

        Return 1
    End Function
    ''' <summary>
    ''' Performs the same class seeding and conditional import as classs1, with the same ids and a
    ''' return value of 1.
    ''' </summary>
    Function classs4()
        Dim cn As OleDbConnection
        Dim cmd As OleDbCommand
        Dim oledbConn As OleDbConnection
        Dim SheetName
        Dim bran
        Dim n As Integer
        Dim school As Object
        cn = New OleDbConnection
        cmd = New OleDbCommand
        cn.ConnectionString = BD.constr.conStr
        oledbConn = New OleDbConnection(BD.constr.conStr)
        cmd.CommandType = CommandType.Text
        Dim r As New Random

        school = 1429

        For n = 0 To 16

            school = school + 1
            SheetName = "KARGAHAN" & school
            bran = "Dorsa"

            cmd.CommandText = "insert into class Values(N'" & school & "',N'" & SheetName & "',N'" & bran & "',N'')"
            cmd.Connection = cn
            Try
                cn.Open()
                cmd.ExecuteNonQuery()
                cn.Close()
                Application.DoEvents()
            Catch ex As Exception
                cn.Close()
            End Try

            bran = "Kargahan"
            cmd.CommandText = "insert into class Values(N'" & 1 & school & "',N'" & SheetName & "',N'" & bran & "',N'')"
            cmd.Connection = cn
            Try
                cn.Open()
                cmd.ExecuteNonQuery()
                cn.Close()
                Application.DoEvents()
            Catch ex As Exception
                cn.Close()
            End Try

        Next

        oledbConn.Close()
        If ccountsheet() > 0 Then
            ccountsheet1()
        End If

        Return 1
    End Function
    Private Sub Form8_Load(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

End Class
