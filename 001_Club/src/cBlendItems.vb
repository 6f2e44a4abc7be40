Imports System.ComponentModel

''' <summary>
''' The colours and positions of a gLabel's gradient (gLabel.ForeColorBlend): iColor(i) stands at iPoint(i),
''' positions from 0 to 1.
''' </summary>
<Serializable()> _
Public Class cBlendItems

    Private _iColor As Color() = New Color() {Color.AliceBlue, Color.RoyalBlue, Color.Navy}
    Private _iPoint As Single() = New Single() {0.0!, 0.5!, 1.0!}

    Public Sub New()
    End Sub

    Public Sub New(ByVal colors As Color(), ByVal points As Single())
        Me.iColor = colors
        Me.iPoint = points
    End Sub

    <Description("The colours of the blend")> _
    Public Property iColor() As Color()
        Get
            Return _iColor
        End Get
        Set(ByVal value As Color())
            _iColor = value
        End Set
    End Property

    <Description("The position of each colour, from 0 to 1")> _
    Public Property iPoint() As Single()
        Get
            Return _iPoint
        End Get
        Set(ByVal value As Single())
            _iPoint = value
        End Set
    End Property

    ''' <summary>The same colours under the name that Form2d's designer uses.</summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public Property Colors() As Color()
        Get
            Return iColor
        End Get
        Set(ByVal value As Color())
            iColor = value
        End Set
    End Property

    ''' <summary>The same positions under the name that Form2d's designer uses.</summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public Property Positions() As Single()
        Get
            Return iPoint
        End Get
        Set(ByVal value As Single())
            iPoint = value
        End Set
    End Property

    ''' <summary>
    ''' True when the blend can be given to a brush: at least two colours, as many positions, from 0 to 1.
    ''' </summary>
    Public Function IsValid() As Boolean
        If _iColor Is Nothing OrElse _iPoint Is Nothing Then Return False
        If _iColor.Length < 2 OrElse _iColor.Length <> _iPoint.Length Then Return False
        Return _iPoint(0) = 0.0! AndAlso _iPoint(_iPoint.Length - 1) = 1.0!
    End Function

End Class
