''' <summary>
''' A flat text box with a single-line border.
''' </summary>
Public Class BeautyTextBox
    Inherits TextBox

    Public Sub New()
        BorderStyle = BorderStyle.FixedSingle
    End Sub

End Class
