''' <summary>
''' The screen that Form1's F6 opens (Form1.2.vb). Nothing in the first commit tells more of it than its name,
''' so it is a plain window.
''' </summary>
Public Class UserRegForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Name = "UserRegForm"
        Me.Text = "UserRegForm"
    End Sub
End Class
