' Three menu handlers on this MDI window dispose every open child window and then show one form as
' the new child, so only one screen is open at a time. Before opening the import screen, the
' import handler deletes the USERINFO rows with high IDs.
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub استيرادقاعدةبياناتمنجهازآخرToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles استيرادقاعدةبياناتمنجهازآخرToolStripMenuItem.Click
        ' Each pass reads the current child windows and disposes every one of them.
        For Each f1 As Form In Me.MdiChildren
            f1.Dispose()
        Next
        For Each f1 As Form In Me.MdiChildren
            f1.Dispose()
        Next
        For Each f1 As Form In Me.MdiChildren
            f1.Dispose()
        Next
        Dim cn As New OleDbConnection(Localtablecopy.database_USER_PSS)

        Try
            ' Only IDs strictly above 900000 are removed: a row with ID 900001 is deleted, and a
            ' row with ID 900000 stays.
            Dim cm As New OleDbCommand("DELETE *" _
                                  & " FROM USERINFO where ID > 900000", cn)

            cn.Open()
            cm.ExecuteNonQuery()

            cn.Close()
        Catch ex As Exception
            ' Any failure opening the database or deleting is reported, and the import screen
            ' still opens inside this window.
            cn.Close()
            Dim f1 As New Form
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        Dim f11 As New Form
        ' The form is reached through its Visual Basic default instance, which is created again if
        ' it was disposed above.
        Importdatabasefromanotherdevice.MdiParent = Me
        Importdatabasefromanotherdevice.Show()
    End Sub

    Private Sub البياناتالاساسيةToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles البياناتالاساسيةToolStripMenuItem.Click

    End Sub

    Private Sub تسجيلغيابToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تسجيلغيابToolStripMenuItem.Click
        For Each f1 As Form In Me.MdiChildren
            f1.Dispose()
        Next
        For Each f1 As Form In Me.MdiChildren
            f1.Dispose()
        Next
        For Each f1 As Form In Me.MdiChildren
            f1.Dispose()
        Next
        Dim f11 As New Form
        ' Absence registration opens as the only child once the clearing passes have run.
        Absenceregistration.MdiParent = Me
        Absenceregistration.Show()
    End Sub

    Private Sub تسجيلتأخرToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles تسجيلتأخرToolStripMenuItem.Click
        For Each f1 As Form In Me.MdiChildren
            f1.Dispose()
        Next
        For Each f1 As Form In Me.MdiChildren
            f1.Dispose()
        Next
        For Each f1 As Form In Me.MdiChildren
            f1.Dispose()
        Next
        Dim f11 As New Form
        ' Lateness registration also opens only after every earlier child has been disposed.
        Latenessregistration.MdiParent = Me
        Latenessregistration.Show()
    End Sub
End Class
