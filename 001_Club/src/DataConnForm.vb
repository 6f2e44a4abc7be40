''' <summary>
''' The screen that Form1's F7 opens (Form1.2.vb). Nothing in the first commit tells more of it than its name,
''' so it is a plain window.
''' </summary>
Public Class DataConnForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Name = "DataConnForm"
        Me.Text = "DataConnForm"
    End Sub
End Class
