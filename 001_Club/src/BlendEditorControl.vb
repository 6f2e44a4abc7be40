Imports System.Windows.Forms.Design

''' <summary>
''' The drop-down of BlendTypeEditor: a sample gLabel and the colour stops of its blend. Double-clicking a stop
''' picks its colour, the check box takes it in or out; the sample shows the blend at once.
''' </summary>
Public Class BlendEditorControl
    Inherits UserControl

    Friend WithEvents TheSample As New gLabel()
    Friend panSampleHolder As New Panel()
    Private WithEvents lstStops As New CheckedListBox()
    Private ReadOnly editorService As IWindowsFormsEditorService
    Private ReadOnly stops As New List(Of ColorStop)

    Public Sub New(ByVal editorService As IWindowsFormsEditorService)
        Me.editorService = editorService
        Me.Size = New Size(260, 230)
        panSampleHolder.SetBounds(4, 4, 252, 110)
        panSampleHolder.BorderStyle = BorderStyle.FixedSingle
        TheSample.AutoSize = False
        TheSample.SetBounds(0, 0, 250, 108)
        TheSample.Text = "Sample"
        panSampleHolder.Controls.Add(TheSample)
        lstStops.SetBounds(4, 118, 252, 108)
        lstStops.CheckOnClick = True
        Controls.Add(panSampleHolder)
        Controls.Add(lstStops)
    End Sub

    ''' <summary>Shows the stops of the blend, one line a stop.</summary>
    Public Sub LoadBlend(ByVal blend As cBlendItems)
        stops.Clear()
        lstStops.Items.Clear()
        If blend Is Nothing OrElse blend.iColor Is Nothing OrElse blend.iPoint Is Nothing Then Return
        For i As Integer = 0 To Math.Min(blend.iColor.Length, blend.iPoint.Length) - 1
            stops.Add(New ColorStop(blend.iPoint(i), blend.iColor(i), True))
        Next
        ShowStops()
    End Sub

    Private Sub ShowStops()
        lstStops.Items.Clear()
        For Each s As ColorStop In stops
            lstStops.Items.Add(String.Format("{0:0.00}  {1}", s.pPos, s.pColor.Name), s.pEnabled)
        Next
    End Sub

    ''' <summary>The blend of the enabled stops, in the order of their positions.</summary>
    Private Sub ApplyStops()
        Dim used As New List(Of ColorStop)
        For Each s As ColorStop In stops
            If s.pEnabled Then used.Add(s)
        Next
        used.Sort(Function(a, b) a.pPos.CompareTo(b.pPos))
        Dim colors(used.Count - 1) As Color
        Dim points(used.Count - 1) As Single
        For i As Integer = 0 To used.Count - 1
            colors(i) = used(i).pColor
            points(i) = used(i).pPos
        Next
        TheSample.ForeColorBlend = New cBlendItems(colors, points)
    End Sub

    Private Sub lstStops_ItemCheck(ByVal sender As Object, ByVal e As ItemCheckEventArgs) Handles lstStops.ItemCheck
        stops(e.Index).pEnabled = (e.NewValue = CheckState.Checked)
        ApplyStops()
    End Sub

    Private Sub lstStops_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lstStops.DoubleClick
        Dim i As Integer = lstStops.SelectedIndex
        If i < 0 Then Return
        Using dlg As New ColorDialog()
            dlg.Color = stops(i).pColor
            If dlg.ShowDialog() <> DialogResult.OK Then Return
            stops(i).pColor = dlg.Color
        End Using
        ShowStops()
        ApplyStops()
    End Sub

End Class
