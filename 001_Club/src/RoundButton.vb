Imports System.Drawing.Drawing2D

''' <summary>
''' A button with rounded corners: its region is a rounded rectangle with a corner radius of a third of its height.
''' </summary>
Public Class RoundButton
    Inherits Button

    Public Sub New()
        FlatStyle = FlatStyle.Flat
        FlatAppearance.BorderSize = 0
    End Sub

    Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
        MyBase.OnSizeChanged(e)
        If Width <= 0 OrElse Height <= 0 Then Return
        Dim d As Integer = Math.Max(2, Math.Min(Width, Height) * 2 \ 3)
        Using path As New GraphicsPath()
            path.AddArc(0, 0, d, d, 180, 90)
            path.AddArc(Width - d - 1, 0, d, d, 270, 90)
            path.AddArc(Width - d - 1, Height - d - 1, d, d, 0, 90)
            path.AddArc(0, Height - d - 1, d, d, 90, 90)
            path.CloseFigure()
            Region = New Region(path)
        End Using
    End Sub

End Class
