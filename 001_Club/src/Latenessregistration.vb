''' <summary>
''' The screen that Form1's "تسجيل تأخر" menu item opens (Form1.7.vb). Nothing in the first commit tells more of
''' it than its name and that menu, so it is a plain window under that title.
''' </summary>
Public Class Latenessregistration
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "تسجيل تأخر"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
    End Sub
End Class
