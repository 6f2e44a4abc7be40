' Click handlers for the main MDI form. Most of them hide every MDI child, run a series of
' database commands on new OleDb connections built from getconstring and opened and closed through
' openconnection and closeconnection, then show a target form. Most commands sit in their own Try
' with an empty or disposing Catch, so a failing step does not stop the next one. userbtn_Click
' instead branches on its first command and exits early when it fails. The dashboard,
' import/export, product upload and maintenance forms are shown as MDI children through their
' My.Forms default instances.
Imports System.Data.OleDb
Imports OTSMS
Imports System.Security.Cryptography
Partial Public Class Form1
    Inherits Form

    Private Sub userbtn_Click(sender As Object, e As EventArgs)
        Dim con, con1, con2 As OleDbConnection
        ' rowcount is an Object, so it starts as Nothing and late binding makes Nothing + 1 equal
        ' 1. If no rows are read it stays Nothing, which never equals 3.
        Dim rowcount As Object

        ' Hide keeps the children open in MdiChildren, so they keep their state and can be shown
        ' again later.
        For Each c As Form In Me.MdiChildren
            c.Hide()
        Next
        For Each c As Form In Me.MdiChildren
            c.Hide()
        Next
        For Each c As Form In Me.MdiChildren
            c.Hide()
        Next

        con = New OleDbConnection((getconstring))
        ' The outcome of this first command picks the path: on success the con1 and con2 steps
        ' below run, and on any exception the Catch runs its fallback and exits before them.
        Try
            Dim cmd As New OleDbCommand("", con)
            openconnection(con)
            cmd.ExecuteNonQuery()
            closeconnection(con)

        Catch ex As Exception
            con.Dispose()
            Using con3 As New OleDbConnection((getconstring))
                Dim cm3 As New OleDbCommand("", con3)
                openconnection(con3)
                Dim reader As OleDbDataReader = cm3.ExecuteReader()
                ' Counts every row the reader returns. For example, exactly 3 rows makes rowcount
                ' 3 and runs cm4, while 2 or 4 rows skip it.
                While reader.Read()
                    rowcount += 1
                End While
                If rowcount = 3 Then
                    Try
                        ' cm4 has its own connection, so the reader still open on con3 does not
                        ' block it. Its failure is ignored.
                        Using con4 As New OleDbConnection((getconstring))
                        Dim cm4 As New OleDbCommand("", con4)
                        openconnection(con4)
                        cm4.ExecuteNonQuery()
                        closeconnection(con4)
                        End Using
                    Catch ex1 As Exception
                    End Try
                End If
                reader.Close()
            End Using
            Dim frm = New Form1
            ' Shows the My.Forms default instance of Form1, not the frm created above.
            My.Forms.Form1.Show()
            Exit Sub
        End Try

        ' The result is ignored either way: the con2 steps run whether or not this one fails.
        con1 = New OleDbConnection((getconstring))
        Try
            Dim cm1 As New OleDbCommand("", con1)
            openconnection(con1)
            cm1.ExecuteNonQuery()
            closeconnection(con1)
        Catch ex As Exception
        End Try

        con2 = New OleDbConnection((getconstring))
        Try
            Dim cm2 As New OleDbCommand("", con2)
            openconnection(con2)
            cm2.ExecuteNonQuery()
            closeconnection(con2)
        Catch ex As Exception
        End Try
        ' Each step reuses con2 with a fresh command and its own Try, so one failing step does not
        ' prevent the next.
        Try
            Dim cm2 As New OleDbCommand("", con2)
            openconnection(con2)
            cm2.ExecuteNonQuery()
            closeconnection(con2)
        Catch ex As Exception
        End Try
        Try
            Dim cm2 As New OleDbCommand("", con2)
            openconnection(con2)
            cm2.ExecuteNonQuery()
            closeconnection(con2)
        Catch ex As Exception
        End Try
        Try
            Dim cm2 As New OleDbCommand("", con2)
            openconnection(con2)
            cm2.ExecuteNonQuery()
            closeconnection(con2)
        Catch ex As Exception
        End Try
        ' As in the fallback path, the default Form1 instance is the one shown.
        Dim j = New Form1
        My.Forms.Form1.Show()
    End Sub

    Private Sub btn_region_Click(sender As Object, e As EventArgs)
        ' Unlike the other forms, region is shown without an MdiParent, so it opens as a separate
        ' top-level window.
        Dim reportfrm = New region
        My.Forms.region.Show()
    End Sub

    Private Sub btn_cust_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btn_prod_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btn_vend_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)
        ' update clears and fills the grid, so it runs on the UI thread, from the form's message loop.
        Me.BeginInvoke(New MethodInvoker(AddressOf update))
    End Sub

    Private Sub dashboardmenu_Click(sender As Object, e As EventArgs)
        For Each c As Form In Me.MdiChildren
            c.Hide()
        Next
        For Each c As Form In Me.MdiChildren
            c.Hide()
        Next
        For Each c As Form In Me.MdiChildren
            c.Hide()
        Next
        ' The default instance is reused, so reopening brings back the same Form2 window, with its
        ' earlier state, inside this form.
        Dim reportfrm = My.Forms.Form2
        reportfrm.MdiParent = Me
        reportfrm.Show()
    End Sub

    Private Sub btnimportexport_Click(sender As Object, e As EventArgs)
        For Each c As Form In Me.MdiChildren
            c.Hide()
        Next
        For Each c As Form In Me.MdiChildren
            c.Hide()
        Next
        For Each c As Form In Me.MdiChildren
            c.Hide()
        Next
        Dim reportfrm = My.Forms.ImportExport
        reportfrm.MdiParent = Me
        reportfrm.Show()
    End Sub

    Private Sub updatemenu_Click(sender As Object, e As EventArgs)
        ' Queues update the same way Label1_Click does, rather than running it inside the click.
        Me.BeginInvoke(New MethodInvoker(AddressOf update))
    End Sub

    Private Sub procurementbtn_Click(sender As Object, e As EventArgs)
        For Each c As Form In Me.MdiChildren
            c.Hide()
        Next
        For Each c As Form In Me.MdiChildren
            c.Hide()
        Next
        For Each c As Form In Me.MdiChildren
            c.Hide()
        Next
        ' The two commands run only when DoesFieldExist returns False. Each failure is ignored,
        ' and ProductUpload opens in either case.
        If Not DoesFieldExist("", "") Then
            Try
                Using con As New OleDbConnection((getconstring))
                Dim cmd As New OleDbCommand("", con)
                openconnection(con)
                cmd.ExecuteNonQuery()
                closeconnection(con)
                End Using
            Catch ex As Exception
            End Try
            Try
                Using con1 As New OleDbConnection((getconstring))
                Dim cm1 As New OleDbCommand("", con1)
                openconnection(con1)
                cm1.ExecuteNonQuery()
                closeconnection(con1)
                End Using
            Catch ex As Exception
            End Try
        End If
        Dim reportfrm = My.Forms.ProductUpload
        reportfrm.MdiParent = Me
        reportfrm.Show()
    End Sub

    Private Sub maintenancebtn_Click(sender As Object, e As EventArgs)
        Dim con, con1, con2 As OleDbConnection

        For Each c As Form In Me.MdiChildren
            c.Hide()
        Next
        For Each c As Form In Me.MdiChildren
            c.Hide()
        Next
        For Each c As Form In Me.MdiChildren
            c.Hide()
        Next

        ' Unlike userbtn_Click, a failure here only disposes the connection and moves on, so the
        ' later commands still run and Maintenance still opens.
        con = New OleDbConnection((getconstring))
        Try
            Dim cmd As New OleDbCommand("", con)
            openconnection(con)
            cmd.ExecuteNonQuery()
            closeconnection(con)
        Catch ex As Exception
            con.Dispose()
        End Try

        con1 = New OleDbConnection((getconstring))
        Try
            Dim cm1 As New OleDbCommand("", con1)
            openconnection(con1)
            cm1.ExecuteNonQuery()
            closeconnection(con1)
        Catch ex As Exception
            con1.Dispose()
        End Try

        con2 = New OleDbConnection((getconstring))
        Try
            Dim cm2 As New OleDbCommand("", con2)
            openconnection(con2)
            cm2.ExecuteNonQuery()
            closeconnection(con2)
        Catch ex As Exception
            con2.Dispose()
        End Try

        Dim reportfrm = New Maintenance
        ' The form shown is the My.Forms default instance, so repeated clicks reuse one
        ' Maintenance window.
        reportfrm = My.Forms.Maintenance
        reportfrm.MdiParent = Me
        reportfrm.Show()
    End Sub
End Class
