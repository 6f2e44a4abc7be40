''' <summary>
''' Holds a position, a color and an enabled flag, all three set together by the constructor.
''' </summary>
Class ColorStop
    Property pPos As Single
    Property pColor As Color
    Property pEnabled As Boolean
    Sub New(ByVal position As Single, ByVal stopColor As Color, ByVal enabledValue As Boolean)
        Me.pPos = position
        Me.pColor = stopColor
        Me.pEnabled = enabledValue
    End Sub
End Class
