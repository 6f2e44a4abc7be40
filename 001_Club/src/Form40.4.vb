Partial Class Form40
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers in any part of this partial class attach through a Handles clause,
    ''' and assigning a new BindingSource here moves those handlers to it.
    ''' </summary>
    Friend WithEvents ST_DATABindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A second BindingSource keeps its own Position and Current item, so moving through one list
    ''' does not move the other.
    ''' </summary>
    Friend WithEvents ClubBindingSource As System.Windows.Forms.BindingSource

    Private Sub OnEvent1(sender As Object, e As EventArgs)
    End Sub

    Private Sub OnEvent2(sender As Object, e As EventArgs)
    End Sub

    Private Sub OnEvent3(sender As Object, e As EventArgs)
    End Sub

    Private Sub OnEvent4(sender As Object, e As EventArgs)
    End Sub

    Private Sub OnEvent5(sender As Object, e As EventArgs)
    End Sub

    Private Sub OnEvent6(sender As Object, e As EventArgs)
    End Sub

    Private Sub OnEvent7(sender As Object, e As EventArgs)
    End Sub

    Private Sub OnEvent8(sender As Object, e As EventArgs)
    End Sub

    Private Sub OnEvent9(sender As Object, e As EventArgs)
    End Sub

    Private Sub OnEvent10(sender As Object, e As EventArgs)
    End Sub

    Private Sub OnEvent11(sender As Object, e As EventArgs)
    End Sub
End Class
