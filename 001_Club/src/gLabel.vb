Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Drawing.Drawing2D

''' <summary>
''' A label that paints its text with a colour blend (ForeColorBlend), and around it a glow and a shadow.
''' </summary>
Public Class gLabel
    Inherits Label

    ''' <summary>
    ''' Picks the text brush: Solid always paints ForeColor, while GradientLinear paints the colour
    ''' blend when the blend is present and valid, and otherwise falls back to ForeColor.
    ''' </summary>
    Public Enum eFillType
        Solid
        GradientLinear
    End Enum

    ''' <summary>
    ''' Holds the colours and positions that TextBrush copies into a GDI+ ColorBlend; when it is
    ''' Nothing or fails IsValid, the text is painted in ForeColor.
    ''' </summary>
    Private _foreColorBlend As New cBlendItems()
    Private _fillType As eFillType = eFillType.GradientLinear
    Private _fillTypeLinear As LinearGradientMode = LinearGradientMode.Vertical
    Private _border As Boolean
    Private _borderColor As Color = Color.Black
    Private _borderWidth As Single = 1.0!
    ''' <summary>
    ''' Serves both as the outermost ring radius of the glow halo and as the divisor of its alpha,
    ''' so a wider glow is drawn fainter per ring.
    ''' </summary>
    Private _glow As Integer = 4
    Private _glowColor As Color = Color.CornflowerBlue
    Private _glowState As Boolean
    Private _shadowState As Boolean
    Private _shadowColor As Color = Color.Black
    Private _shadowOffset As New Point(2, 2)
    Private _shadowBlur As Integer
    Private _featherState As Boolean
    Private _feather As Integer = 25
    Private _mouseOver As Boolean
    Private _mouseOverColor As Color = Color.Orange
    Private _autoFit As Boolean
    Private _pulse As Boolean
    ''' <summary>
    ''' Each tick moves pulseAlpha one step; the timer runs only while Pulse is on and the control
    ''' is not in the designer.
    ''' </summary>
    Private WithEvents PulseTimer As New Timer()
    ''' <summary>
    ''' The sign flips at each end of the 0..255 range, so the glow fades down and back up.
    ''' </summary>
    Private pulseStep As Integer = 10
    Private pulseAlpha As Integer = 255
    ''' <summary>
    ''' Set by OnMouseEnter and cleared by OnMouseLeave; the mouse-over colour is used only while
    ''' this and MouseOver are both true.
    ''' </summary>
    Private mouseInside As Boolean

    Public Sub New()
        ' UserPaint makes OnPaint draw everything itself; double buffering keeps the many halo
        ' passes from flickering; ResizeRedraw repaints after a size change, because the alignment
        ' depends on the client size.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                 ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor Or
                 ControlStyles.UserPaint, True)
        ' The default pulse step is 25 ms, which PulseSpeed can change.
        PulseTimer.Interval = 25
    End Sub

#Region "Properties"

    <Category("Appearance"), Description("The colours the text is painted with"),
     Editor(GetType(BlendTypeEditor), GetType(UITypeEditor))> _
    Public Property ForeColorBlend() As cBlendItems
        Get
            Return _foreColorBlend
        End Get
        Set(ByVal value As cBlendItems)
            _foreColorBlend = value
            Invalidate()
        End Set
    End Property

    <Category("Appearance"), DefaultValue(GetType(eFillType), "GradientLinear")> _
    Public Property FillType() As eFillType
        Get
            Return _fillType
        End Get
        Set(ByVal value As eFillType)
            _fillType = value
            Invalidate()
        End Set
    End Property

    <Category("Appearance"), DefaultValue(GetType(LinearGradientMode), "Vertical")> _
    Public Property FillTypeLinear() As LinearGradientMode
        Get
            Return _fillTypeLinear
        End Get
        Set(ByVal value As LinearGradientMode)
            _fillTypeLinear = value
            Invalidate()
        End Set
    End Property

    <Category("Border"), DefaultValue(False)> _
    Public Property Border() As Boolean
        Get
            Return _border
        End Get
        Set(ByVal value As Boolean)
            _border = value
            Invalidate()
        End Set
    End Property

    <Category("Border")> _
    Public Property BorderColor() As Color
        Get
            Return _borderColor
        End Get
        Set(ByVal value As Color)
            _borderColor = value
            Invalidate()
        End Set
    End Property

    <Category("Border")> _
    Public Property BorderWidth() As Single
        Get
            Return _borderWidth
        End Get
        Set(ByVal value As Single)
            _borderWidth = value
            Invalidate()
        End Set
    End Property

    <Category("Glow"), Description("How far the glow reaches, in pixels")> _
    Public Property Glow() As Integer
        Get
            Return _glow
        End Get
        Set(ByVal value As Integer)
            ' Negative values are stored as 0, which turns the glow off in OnPaint.
            _glow = Math.Max(0, value)
            Invalidate()
        End Set
    End Property

    <Category("Glow")> _
    Public Property GlowColor() As Color
        Get
            Return _glowColor
        End Get
        Set(ByVal value As Color)
            _glowColor = value
            Invalidate()
        End Set
    End Property

    <Category("Glow"), Description("Paints the glow")> _
    Public Property GlowState() As Boolean
        Get
            Return _glowState
        End Get
        Set(ByVal value As Boolean)
            _glowState = value
            Invalidate()
        End Set
    End Property

    <Category("Glow"), Description("Makes the glow come and go")> _
    Public Property Pulse() As Boolean
        Get
            Return _pulse
        End Get
        Set(ByVal value As Boolean)
            _pulse = value
            ' Each switch restarts the pulse at full strength.
            pulseAlpha = 255
            ' DesignMode is read when the property is set, so the glow stays steady in the
            ' designer.
            PulseTimer.Enabled = value AndAlso Not DesignMode
            Invalidate()
        End Set
    End Property

    <Category("Glow"), Description("Milliseconds between two steps of the pulse")> _
    Public Property PulseSpeed() As Integer
        Get
            Return PulseTimer.Interval
        End Get
        Set(ByVal value As Integer)
            ' Values below 1 are raised to 1, since the timer needs a positive interval.
            PulseTimer.Interval = Math.Max(1, value)
        End Set
    End Property

    <Category("Shadow"), Description("Paints the shadow")> _
    Public Property ShadowState() As Boolean
        Get
            Return _shadowState
        End Get
        Set(ByVal value As Boolean)
            _shadowState = value
            Invalidate()
        End Set
    End Property

    ''' <summary>The same switch as ShadowState, under the name that Form2d's designer uses.</summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public Property Shadow() As Boolean
        Get
            ' Reads and writes go through ShadowState, so both names share one field and repaint
            ' the same way.
            Return ShadowState
        End Get
        Set(ByVal value As Boolean)
            ShadowState = value
        End Set
    End Property

    <Category("Shadow")> _
    Public Property ShadowColor() As Color
        Get
            Return _shadowColor
        End Get
        Set(ByVal value As Color)
            _shadowColor = value
            Invalidate()
        End Set
    End Property

    <Category("Shadow")> _
    Public Property ShadowOffset() As Point
        Get
            Return _shadowOffset
        End Get
        Set(ByVal value As Point)
            _shadowOffset = value
            Invalidate()
        End Set
    End Property

    <Category("Shadow"), Description("How soft the shadow is: every 5 spread it one pixel")> _
    Public Property ShadowBlur() As Integer
        Get
            Return _shadowBlur
        End Get
        Set(ByVal value As Integer)
            ' Negative values are stored as 0; ShadowSoftness uses the value divided by 5.
            _shadowBlur = Math.Max(0, value)
            Invalidate()
        End Set
    End Property

    <Category("Shadow"), Description("Softens the shadow's edge")> _
    Public Property FeatherState() As Boolean
        Get
            Return _featherState
        End Get
        Set(ByVal value As Boolean)
            _featherState = value
            Invalidate()
        End Set
    End Property

    <Category("Shadow"), Description("How wide the softened edge is: every 5 one pixel")> _
    Public Property Feather() As Integer
        Get
            Return _feather
        End Get
        Set(ByVal value As Integer)
            ' Negative values are stored as 0; only FeatherState decides whether this width is
            ' used.
            _feather = Math.Max(0, value)
            Invalidate()
        End Set
    End Property

    <Category("Mouse"), Description("Paints the text in MouseOverColor while the mouse is over it")> _
    Public Property MouseOver() As Boolean
        Get
            Return _mouseOver
        End Get
        Set(ByVal value As Boolean)
            _mouseOver = value
            Invalidate()
        End Set
    End Property

    <Category("Mouse")> _
    Public Property MouseOverColor() As Color
        Get
            Return _mouseOverColor
        End Get
        Set(ByVal value As Color)
            _mouseOverColor = value
            Invalidate()
        End Set
    End Property

    <Category("Layout"), DefaultValue(False), Description("Shrinks the font until the text fits")> _
    Public Property AutoFit() As Boolean
        Get
            Return _autoFit
        End Get
        Set(ByVal value As Boolean)
            _autoFit = value
            Invalidate()
        End Set
    End Property

#End Region

#Region "Painting"

    ''' <summary>How far the glow and the shadow reach past the text.</summary>
    Private Function Spread() As Size
        ' The glow counts when GlowState or Pulse is on, matching the condition OnPaint paints it
        ' under.
        Dim glowReach As Integer = If(_glowState OrElse _pulse, _glow, 0)
        Dim shadowReach As Integer = If(_shadowState, ShadowSoftness(), 0)
        ' Each axis takes the larger of the glow and the shadow reach; e.g. glow 4, shadow offset
        ' (2,2), blur 10 gives softness 2, so w = Max(4, 2+2) = 4.
        Dim w As Integer = Math.Max(glowReach, If(_shadowState, Math.Abs(_shadowOffset.X) + shadowReach, 0))
        Dim h As Integer = Math.Max(glowReach, If(_shadowState, Math.Abs(_shadowOffset.Y) + shadowReach, 0))
        Return New Size(w, h)
    End Function

    Private Function ShadowSoftness() As Integer
        ' Integer division keeps one pixel of softness per 5 units; e.g. blur 12 gives 2, and with
        ' FeatherState on, feather 25 gives 5, so the result is 5.
        Return Math.Max(_shadowBlur \ 5, If(_featherState, _feather \ 5, 0))
    End Function

    Public Overrides Function GetPreferredSize(ByVal proposedSize As Size) As Size
        Dim s As Size = MyBase.GetPreferredSize(proposedSize)
        Dim extra As Size = Spread()
        ' The spread is added on both sides, plus 4 extra pixels of width; e.g. a base size of
        ' 100x20 with a spread of (4,4) becomes 112x28.
        Return New Size(s.Width + 2 * extra.Width + 4, s.Height + 2 * extra.Height)
    End Function

    Private Function TextFormat() As StringFormat
        Dim sf As New StringFormat()
        ' Maps the column of TextAlign to the horizontal alignment, and the second Select maps its
        ' row to the vertical alignment.
        Select Case TextAlign
            Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft
                sf.Alignment = StringAlignment.Near
            Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                sf.Alignment = StringAlignment.Far
            Case Else
                sf.Alignment = StringAlignment.Center
        End Select
        Select Case TextAlign
            Case ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight
                sf.LineAlignment = StringAlignment.Near
            Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight
                sf.LineAlignment = StringAlignment.Far
            Case Else
                sf.LineAlignment = StringAlignment.Center
        End Select
        If RightToLeft = RightToLeft.Yes Then sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.DirectionRightToLeft
        ' With UseMnemonic on, an ampersand prefix is drawn as an underline; when it is off, the
        ' text is drawn as it stands.
        If Not UseMnemonic Then sf.HotkeyPrefix = Drawing.Text.HotkeyPrefix.None Else sf.HotkeyPrefix = Drawing.Text.HotkeyPrefix.Show
        Return sf
    End Function

    ''' <summary>The font to paint with: with AutoFit, made smaller until the text fits the label.</summary>
    Private Function PaintFont(ByVal g As Graphics, ByVal area As RectangleF, ByVal sf As StringFormat) As Font
        Dim f As Font = Font
        ' The control's own Font is returned as is; callers compare the result against Font so
        ' they never dispose it.
        If Not _autoFit OrElse Text.Length = 0 Then Return f
        Dim size As Single = f.Size
        ' Shrinks by 0.5 pt a step, down to a 4 pt floor; e.g. a 12 pt font that never fits takes
        ' 16 steps to reach 4.
        Do While size > 4.0!
            ' The width is bounded so the text wraps as it will be drawn, and the large height
            ' lets the measure report the full wrapped height.
            Dim needed As SizeF = g.MeasureString(Text, f, New SizeF(area.Width, 10000.0!), sf)
            If needed.Width <= area.Width AndAlso needed.Height <= area.Height Then Exit Do
            size -= 0.5!
            ' Only the fonts this loop created are disposed; the control's Font is never disposed.
            If f IsNot Font Then f.Dispose()
            f = New Font(Font.FontFamily, size, Font.Style)
        Loop
        Return f
    End Function

    ''' <summary>Paints the text in one colour at each offset of a ring, the rings from radius 1 to radius.</summary>
    Private Sub PaintHalo(ByVal g As Graphics, ByVal f As Font, ByVal area As RectangleF, ByVal sf As StringFormat,
                          ByVal c As Color, ByVal alpha As Integer, ByVal radius As Integer, ByVal dx As Integer, ByVal dy As Integer)
        ' The alpha is clamped to 0..255 because Color.FromArgb rejects values outside that range.
        Using b As New SolidBrush(Color.FromArgb(Math.Max(0, Math.Min(255, alpha)), c))
            ' Draws outer rings first, eight directions 45 degrees apart on each ring; e.g. radius
            ' 3 makes 24 draws, and overlapping passes darken the area near the letters.
            For r As Integer = radius To 1 Step -1
                For k As Integer = 0 To 7
                    Dim a As Double = k * Math.PI / 4
                    ' dx and dy move the ring's centre, so the shadow halo surrounds the offset
                    ' shadow rather than the text.
                    Dim ox As Single = CSng(dx + r * Math.Cos(a))
                    Dim oy As Single = CSng(dy + r * Math.Sin(a))
                    g.DrawString(Text, f, b, New RectangleF(area.X + ox, area.Y + oy, area.Width, area.Height), sf)
                Next
            Next
        End Using
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
        ' The text area is the client area less the Padding, and both the halo and the brush are
        ' laid out inside it.
        Dim area As New RectangleF(Padding.Left, Padding.Top,
                                   ClientSize.Width - Padding.Horizontal, ClientSize.Height - Padding.Vertical)

        If _border AndAlso _borderWidth > 0 Then
            Using p As New Pen(_borderColor, _borderWidth)
                ' A pen stroke is centred on its path, so insetting by half the width keeps the
                ' whole border inside the client area.
                g.DrawRectangle(p, _borderWidth / 2, _borderWidth / 2, ClientSize.Width - _borderWidth, ClientSize.Height - _borderWidth)
            End Using
        End If
        ' The border is still drawn for empty text; returning here skips creating a font and
        ' string format for nothing.
        If Text.Length = 0 OrElse area.Width <= 0 OrElse area.Height <= 0 Then Return

        Using sf As StringFormat = TextFormat()
            ' PaintFont may return a new font, so the Try ensures the Finally disposes it even if
            ' painting throws.
            Dim f As Font = PaintFont(g, area, sf)
            Try
                If _shadowState Then
                    Dim soft As Integer = ShadowSoftness()
                    ' The halo alpha falls as softness grows; e.g. softness 2 gives 160 \ 3 = 53
                    ' per pass.
                    If soft > 0 Then PaintHalo(g, f, area, sf, _shadowColor, 160 \ (soft + 1), soft, _shadowOffset.X, _shadowOffset.Y)
                    ' The solid shadow is drawn over its halo, at the full ShadowColor.
                    Using b As New SolidBrush(_shadowColor)
                        g.DrawString(Text, f, b, New RectangleF(area.X + _shadowOffset.X, area.Y + _shadowOffset.Y, area.Width, area.Height), sf)
                    End Using
                End If

                ' The glow and the text come after the shadow so they are painted on top of it.
                If (_glowState OrElse _pulse) AndAlso _glow > 0 Then
                    ' Multiplication binds before the integer division; e.g. alpha 255 and glow 4
                    ' give 510 \ 6 = 85 per pass, and the pulse scales this down with pulseAlpha.
                    Dim alpha As Integer = If(_pulse, pulseAlpha, 255) * 2 \ (_glow + 2)
                    PaintHalo(g, f, area, sf, _glowColor, alpha, _glow, 0, 0)
                End If

                ' The text is drawn last, over the shadow and glow, and the brush is disposed here
                ' whatever kind TextBrush returns.
                Using b As Brush = TextBrush(g, f, area, sf)
                    g.DrawString(Text, f, b, area, sf)
                End Using
            Finally
                ' Disposes only a font that AutoFit created, never the control's own Font.
                If f IsNot Font Then f.Dispose()
            End Try
        End Using
    End Sub

    ''' <summary>The brush of the text: the mouse-over colour, the blend across the text, or ForeColor.</summary>
    Private Function TextBrush(ByVal g As Graphics, ByVal f As Font, ByVal area As RectangleF, ByVal sf As StringFormat) As Brush
        ' The checks run in order: disabled grey wins over the mouse-over colour, which wins over
        ' the blend.
        If Not Enabled Then Return New SolidBrush(SystemColors.GrayText)
        If _mouseOver AndAlso mouseInside Then Return New SolidBrush(_mouseOverColor)
        If _fillType = eFillType.Solid OrElse _foreColorBlend Is Nothing OrElse Not _foreColorBlend.IsValid() Then
            Return New SolidBrush(ForeColor)
        End If
        ' The blend spans the text itself, not the whole label.
        Dim sz As SizeF = g.MeasureString(Text, f, New SizeF(area.Width, area.Height), sf)
        Dim x As Single = area.X
        ' Offsets follow the StringFormat alignment; e.g. an area 200 wide with text 80 wide,
        ' centred, gives x += 60.
        If sf.Alignment = StringAlignment.Center Then x += (area.Width - sz.Width) / 2
        If sf.Alignment = StringAlignment.Far Then x += area.Width - sz.Width
        Dim y As Single = area.Y
        If sf.LineAlignment = StringAlignment.Center Then y += (area.Height - sz.Height) / 2
        If sf.LineAlignment = StringAlignment.Far Then y += area.Height - sz.Height
        ' Each side is at least 1, because LinearGradientBrush rejects a rectangle with zero width
        ' or height.
        Dim r As New RectangleF(x, y, Math.Max(1.0!, sz.Width), Math.Max(1.0!, sz.Height))
        ' The two black end colours are placeholders, since InterpolationColors below replaces
        ' them.
        Dim lb As New LinearGradientBrush(r, Color.Black, Color.Black, _fillTypeLinear)
        Dim cb As New ColorBlend()
        ' GDI+ needs colours and positions of equal length, with the positions running from 0 to
        ' 1; IsValid was checked before reaching here.
        cb.Colors = _foreColorBlend.iColor
        cb.Positions = _foreColorBlend.iPoint
        lb.InterpolationColors = cb
        Return lb
    End Function

#End Region

    Private Sub PulseTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles PulseTimer.Tick
        ' E.g. starting at 255 with step 10, the first tick reaches 265, is clamped to 255 and
        ' reverses; 26 ticks down and 26 up make a 52-tick cycle, 1.3 s at 25 ms.
        pulseAlpha += pulseStep
        If pulseAlpha >= 255 OrElse pulseAlpha <= 0 Then
            pulseAlpha = Math.Max(0, Math.Min(255, pulseAlpha))
            pulseStep = -pulseStep
        End If
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        ' Repaints only when MouseOver is on, because only then does the pointer change the brush.
        mouseInside = True
        If _mouseOver Then Invalidate()
        MyBase.OnMouseEnter(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        mouseInside = False
        If _mouseOver Then Invalidate()
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The timer is disposed with the control, so no ticks reach a disposed label.
        If disposing Then PulseTimer.Dispose()
        MyBase.Dispose(disposing)
    End Sub

End Class
