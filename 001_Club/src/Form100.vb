''' <summary>
''' Each time the form loses activation it shows a critical warning naming the Images\Groups folder,
''' and each load assigns lst1 a new, empty ListBox.
''' </summary>
Public Class Form100

    Private Sub Form100_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate

        ' With a startup path of C:\App, the text names C:\App\Images\Groups.
        MsgBox("يرجى وضع الصور في مجلد " + Application.StartupPath + "\Images" + "\Groups" _
               , MsgBoxStyle.Critical, "تنبيه")

    End Sub

    Private Sub Form100_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lst1 = New ListBox()

    End Sub

    ''' <summary>
    ''' Each of these three shows the same fixed critical message box whenever it is called.
    ''' </summary>
    Private Sub ShowCriticalMessage1(ByVal sender As Object, ByVal e As System.EventArgs)
        MsgBox("Message text", MsgBoxStyle.Critical, "Title")
    End Sub

    Private Sub ShowCriticalMessage2(ByVal sender As Object, ByVal e As System.EventArgs)
        MsgBox("Message text", MsgBoxStyle.Critical, "Title")
    End Sub

    Private Sub ShowCriticalMessage3(ByVal sender As Object, ByVal e As System.EventArgs)
        MsgBox("Message text", MsgBoxStyle.Critical, "Title")
    End Sub

End Class
