Partial Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents GLabel7 As club.gLabel
    Friend WithEvents GLabel5 As club.gLabel
    Friend WithEvents GLabel3 As club.gLabel
    Friend WithEvents Label1 As club.gLabel
End Class
