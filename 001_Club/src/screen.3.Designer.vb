Partial Class screen
    Inherits System.Windows.Forms.Form

End Class
