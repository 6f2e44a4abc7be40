Imports System.Drawing.Drawing2D

''' <summary>The state of the mouse over a SwitchButton.</summary>
Public Enum MouseState
    None
    Hover
    Down
End Enum

''' <summary>
''' An on/off switch: a click turns it over. It shows OnText in OnFont on SwitchOnColor while checked, OffText in
''' OffFont on SwitchOffColor otherwise, with the knob on the side of its state.
''' </summary>
Public Class SwitchButton
    Inherits Control

    Private _isChecked As Boolean
    Private _onText As String = "On"
    Private _offText As String = "Off"
    Private _onFont As Font
    Private _offFont As Font
    Private _switchOnColor As Color = Color.WhiteSmoke
    Private _switchOffColor As Color = Color.Gainsboro
    Private _mouseState As MouseState = MouseState.None

    Public Sub New()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or
                 ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint, True)
        Cursor = Cursors.Hand
    End Sub

    Public Property IsChecked() As Boolean
        Get
            Return _isChecked
        End Get
        Set(ByVal value As Boolean)
            _isChecked = value
            Invalidate()
        End Set
    End Property

    Public Property OnText() As String
        Get
            Return _onText
        End Get
        Set(ByVal value As String)
            _onText = value
            Invalidate()
        End Set
    End Property

    Public Property OffText() As String
        Get
            Return _offText
        End Get
        Set(ByVal value As String)
            _offText = value
            Invalidate()
        End Set
    End Property

    Public Property OnFont() As Font
        Get
            Return If(_onFont, Font)
        End Get
        Set(ByVal value As Font)
            _onFont = value
            Invalidate()
        End Set
    End Property

    Public Property OffFont() As Font
        Get
            Return If(_offFont, Font)
        End Get
        Set(ByVal value As Font)
            _offFont = value
            Invalidate()
        End Set
    End Property

    Public Property SwitchOnColor() As Color
        Get
            Return _switchOnColor
        End Get
        Set(ByVal value As Color)
            _switchOnColor = value
            Invalidate()
        End Set
    End Property

    Public Property SwitchOffColor() As Color
        Get
            Return _switchOffColor
        End Get
        Set(ByVal value As Color)
            _switchOffColor = value
            Invalidate()
        End Set
    End Property

    Public Property SwitchButtonMouseState() As MouseState
        Get
            Return _mouseState
        End Get
        Set(ByVal value As MouseState)
            _mouseState = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        IsChecked = Not IsChecked
        MyBase.OnClick(e)
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        SwitchButtonMouseState = MouseState.Hover
        MyBase.OnMouseEnter(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        SwitchButtonMouseState = MouseState.None
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        SwitchButtonMouseState = MouseState.Down
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        SwitchButtonMouseState = MouseState.Hover
        MyBase.OnMouseUp(e)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        Dim h As Integer = Height - 1
        If Width < 2 OrElse h < 2 Then Return
        Dim back As Color = If(_isChecked, _switchOnColor, _switchOffColor)
        If _mouseState = MouseState.Down Then back = ControlPaint.Dark(back, 0.05!)
        Using path As New GraphicsPath()
            path.AddArc(0, 0, h, h, 90, 180)
            path.AddArc(Width - h - 1, 0, h, h, 270, 180)
            path.CloseFigure()
            Using b As New SolidBrush(back)
                g.FillPath(b, path)
            End Using
            Using p As New Pen(If(_mouseState = MouseState.None, Color.Gray, Color.DimGray))
                g.DrawPath(p, path)
            End Using
        End Using
        Dim knob As New Rectangle(If(_isChecked, Width - h - 1, 0) + 2, 2, h - 4, h - 4)
        Using b As New SolidBrush(If(_isChecked, Color.SeaGreen, Color.Gray))
            g.FillEllipse(b, knob)
        End Using
        Dim textArea As New Rectangle(If(_isChecked, 0, h), 0, Width - h, Height)
        TextRenderer.DrawText(g, If(_isChecked, OnText, OffText), If(_isChecked, OnFont, OffFont), textArea, ForeColor,
                              TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
    End Sub

End Class
