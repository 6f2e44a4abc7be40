Partial Class Form2d
    Inherits System.Windows.Forms.Form

End Class
