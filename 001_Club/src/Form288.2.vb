' Part of a Windows form that holds click and key-press handler methods.
Partial Class Form288
    Inherits System.Windows.Forms.Form

    Private Sub Control_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Control_KeyPress(sender As Object, e As KeyPressEventArgs)
    End Sub
End Class
