' Stands in for PinkieControls.ButtonXP (the XP-style button library used by the club's data screens frmClub1-6):
' a Button whose face takes the colours of its Scheme and whose Hint shows as a tool tip.
Namespace PinkieControls

    Public Class ButtonXP
        Inherits Button

        Public Enum Schemes
            OliveGreen = 0
            Blue = 1
            Silver = 2
        End Enum

        Private mScheme As Schemes = Schemes.Blue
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

        Private Sub ApplyScheme()
            If Not mDefaultScheme Then Return
            Select Case mScheme
                Case Schemes.Silver
                    BackColor = Color.FromArgb(224, 223, 227)
                    ForeColor = Color.Black
                Case Schemes.OliveGreen
                    BackColor = Color.FromArgb(204, 217, 173)
                    ForeColor = Color.Black
                Case Else
                    BackColor = Color.FromArgb(195, 214, 245)
                    ForeColor = Color.Black
            End Select
        End Sub

    End Class

End Namespace
