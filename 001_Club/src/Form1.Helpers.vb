Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The windows open inside target, which F6 (Form1.2.vb) closes as Form1's closing and menus close MdiChildren.
    ''' </summary>
    Friend Shared Function GetMainForm(target As Object) As Form()
        Return DirectCast(target, Form1).MdiChildren
    End Function
End Class
