Partial Class Form278
    Inherits System.Windows.Forms.Form

End Class
