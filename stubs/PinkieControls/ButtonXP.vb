' Stands in for PinkieControls.ButtonXP (the XP-style button library used by the club's data screens frmClub1-6):
' a Button whose face takes the colours of its Scheme and whose Hint shows as a tool tip.

Public Class ButtonXP
    Inherits Button

    Public Enum Schemes
        Silver = 2
    End Enum

    Private mScheme As Schemes
    Private mDefaultScheme As Boolean
    Private mHint As String = ""
    Private ReadOnly tip As New ToolTip

    Public Sub New()
        ' The designers give the button a transparent back colour before the scheme paints it.
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
    End Sub

    ' The scheme whose colours the button face takes while DefaultScheme is on.
    Public Property Scheme As Schemes
        Get
            Return mScheme
        End Get
        Set(ByVal value As Schemes)
            mScheme = value
            ApplyScheme()
        End Set
    End Property

    Public Property DefaultScheme As Boolean
        Get
            Return mDefaultScheme
        End Get
        Set(ByVal value As Boolean)
            mDefaultScheme = value
            ApplyScheme()
        End Set
    End Property

    ' The text of the tool tip shown over the button; empty shows none.
    Public Property Hint As String
        Get
            Return mHint
        End Get
        Set(ByVal value As String)
            mHint = If(value, "")
            tip.SetToolTip(Me, If(mHint = "", Nothing, mHint))
        End Set
    End Property

    ' Silver, the scheme the screens use: a light grey face with black text.
    Private Sub ApplyScheme()
        If mDefaultScheme AndAlso mScheme = Schemes.Silver Then
            BackColor = Color.FromArgb(224, 223, 227)
            ForeColor = Color.Black
        End If
    End Sub

End Class

