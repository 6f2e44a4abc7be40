' Partial Windows form class with load, close and key-press handlers, where only the close handler
' acts, by disposing the form.
Imports System.Data.OleDb
Imports OTSMS.SmsManager
Imports System.IO.Ports


Partial Public Class Form278
    Inherits System.Windows.Forms.Form

    Private Sub Form278_Load(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Form278_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs)
        ' Releases the form's resources once it has closed.
        Me.Dispose()
    End Sub

    Private Sub TextBox2_Keypress(sender As Object, e As KeyPressEventArgs)

    End Sub


End Class
