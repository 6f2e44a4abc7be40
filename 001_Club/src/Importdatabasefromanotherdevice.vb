''' <summary>
''' The screen that Form1's "استيراد قاعدة بيانات من جهاز آخر" menu item opens (Form1.7.vb). Nothing in the first commit tells more of
''' it than its name and that menu, so it is a plain window under that title.
''' </summary>
Public Class Importdatabasefromanotherdevice
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "استيراد قاعدة بيانات من جهاز آخر"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
    End Sub
End Class
