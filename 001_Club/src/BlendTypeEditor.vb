' A design-time property editor for a gLabel's ForeColorBlend. EditValue opens a drop-down
' BlendEditorControl holding a scaled copy of the label and returns the sample's blend once the
' drop-down closes. PaintValue draws the current blend as a horizontal gradient swatch in the
' property grid. Without a context, provider or editor service, both editing methods defer to the
' base editor.
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.Design

Public Class BlendTypeEditor
    Inherits UITypeEditor

    ''' <summary>
    ''' The drop-down style is offered only when a context exists; otherwise the base style applies.
    ''' </summary>
    Public Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
        If Not context Is Nothing Then
            Return UITypeEditorEditStyle.DropDown
        End If
        Return MyBase.GetEditStyle(context)
    End Function

    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, _
                                                                    ByVal provider As System.IServiceProvider, ByVal value As Object) As Object

        If context IsNot Nothing And provider IsNot Nothing Then

            ''//Get an instance of the IwindowsFormEditorService
            Dim editorService As IWindowsFormsEditorService = _
             CType(provider.GetService(GetType(IWindowsFormsEditorService)), IWindowsFormsEditorService)

            If editorService IsNot Nothing Then

                ''//Create an instance of a User Control to edit the blend
                Dim myUserControl As New BlendEditorControl(editorService)

                ' GetType Is matches only the exact gLabel type, so a subclass instance or any
                ' other owner leaves this default gLabel as the source of starting values.
                Dim lab As New gLabel
                If context.Instance.GetType Is GetType(gLabel) Then
                    lab = CType(context.Instance, gLabel)
                End If

                Dim ratio As Single

                With myUserControl
                    ' Scale the sample to the shape of the label
                    If lab.Width <= lab.Height Then
                        ' Taller-or-square labels keep the sample's height and shrink its width.
                        ' For a 40x80 label and a 120-high sample, width becomes 60 and ratio 1.5,
                        ' so a 10pt font becomes 15pt. Wider labels mirror this on the height.
                        .TheSample.Width = CInt(.TheSample.Height * (lab.Width / lab.Height))
                        .TheSample.Left = CInt((.panSampleHolder.Width - .TheSample.Width) / 2)
                        ratio = CSng(.TheSample.Width / lab.Width)
                    Else
                        .TheSample.Height = CInt(.TheSample.Width * (lab.Height / lab.Width))
                        .TheSample.Top = CInt((.panSampleHolder.Height - .TheSample.Height) / 2)
                        ratio = CSng(.TheSample.Height / lab.Height)
                    End If

                    ' Copy starting values
                    .TheSample.BackColor = lab.BackColor
                    .TheSample.Border = lab.Border
                    .TheSample.BorderColor = lab.BorderColor
                    .TheSample.Feather = lab.Feather
                    ' The fill type is always set to linear gradient here, whatever the label
                    ' uses.
                    .TheSample.FillType = gLabel.eFillType.GradientLinear
                    .TheSample.FillTypeLinear = lab.FillTypeLinear

                    'fonts 
                    .TheSample.Font = New Font(lab.Font.FontFamily, lab.Font.Size * ratio, lab.Font.Style)
                    .TheSample.ForeColor = lab.ForeColor
                    .TheSample.BorderColor = lab.BorderColor
                    ' The same blend is put on the sample and handed to LoadBlend, so the editor
                    ' starts from the label's current values.
                    .TheSample.ForeColorBlend = lab.ForeColorBlend
                    .LoadBlend(lab.ForeColorBlend)

                    .TheSample.Glow = lab.Glow
                    .TheSample.GlowColor = lab.GlowColor
                    .TheSample.GlowState = lab.GlowState
                    .TheSample.MouseOver = lab.MouseOver
                    .TheSample.MouseOverColor = lab.MouseOverColor
                    .TheSample.Pulse = lab.Pulse
                    .TheSample.PulseSpeed = lab.PulseSpeed
                    .TheSample.ShadowColor = lab.ShadowColor
                    .TheSample.ShadowOffset = lab.ShadowOffset
                    .TheSample.ShadowState = lab.ShadowState
                    .TheSample.Text = lab.Text
                    .TheSample.TextAlign = lab.TextAlign
                    .TheSample.AutoFit = lab.AutoFit
                End With

                ' DropDownControl blocks until the drop-down closes, so the next read sees the
                ' user's edited blend.
                editorService.DropDownControl(myUserControl)

                ' The blend is read before Finally disposes the control.
                Try
                    Return myUserControl.TheSample.ForeColorBlend
                Finally
                    myUserControl.Dispose()
                End Try
            End If
        End If

        Return MyBase.EditValue(context, provider, value)

    End Function

    Public Overrides Function GetPaintValueSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function

    Public Overrides Sub PaintValue(e As System.Drawing.Design.PaintValueEventArgs)
        Dim b As Drawing2D.LinearGradientBrush

        ' A white base shows through any transparent colors in the blend.
        e.Graphics.FillRectangle(Brushes.White, e.Bounds)

        Dim bl As cBlendItems = CType(e.Value, cBlendItems)

        ' The black end colors are replaced once InterpolationColors is set.
        b = New Drawing2D.LinearGradientBrush(e.Bounds, Color.Black, Color.Black, LinearGradientMode.Horizontal)
        Try
            Dim cb As New ColorBlend()
            ' GDI+ requires Colors and Positions of equal length, with positions running from 0 to
            ' 1, or InterpolationColors throws.
            cb.Colors = bl.iColor
            cb.Positions = bl.iPoint
            b.InterpolationColors = cb
            e.Graphics.FillRectangle(b, e.Bounds)
        Finally
            ' Disposing in Finally frees the brush even if the blend assignment throws.
            If b IsNot Nothing Then b.Dispose()
        End Try
    End Sub
End Class
