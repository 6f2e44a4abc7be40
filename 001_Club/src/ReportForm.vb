''' <summary>
''' The screen that Form1's F8 opens (Form1.2.vb). Nothing in the first commit tells more of it than its name,
''' so it is a plain window.
''' </summary>
Public Class ReportForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Name = "ReportForm"
        Me.Text = "ReportForm"
    End Sub
End Class
