' Asks for confirmation when the main MDI form is closing: on Yes it closes the child forms,
' disposes itself and ends the process, and on No it cancels the close.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' Button2 makes No the default, so pressing Enter keeps the program running.
            If MessageBox.Show("هل أنت متأكد من إغلاق البرنامج؟    ", "رسالة", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                For Each frm As Form In Me.MdiChildren
                    frm.Close()
                Next
                For Each frm As Form In Me.MdiChildren
                    frm.Close()
                Next
                For Each frm As Form In Me.MdiChildren
                    frm.Close()
                Next
                ' End follows immediately, so the process stops right after disposal.
                Me.Dispose()
                End

            Else
                e.Cancel = True

            End If
        Catch ex As Exception
        End Try

    End Sub

End Class
