''' <summary>
''' A text box that also takes its alignment as SelectionAlignment (the name Form40's designer sets).
''' </summary>
Public Class gTextBox
    Inherits TextBox

    Public Property SelectionAlignment() As HorizontalAlignment
        Get
            Return TextAlign
        End Get
        Set(ByVal value As HorizontalAlignment)
            TextAlign = value
        End Set
    End Property

End Class
