' A form whose three command buttons each show the same critical message box, and whose list box
' previews the image file named by the selected item. New attaches every event with AddHandler, so
' none of these handlers uses a Handles clause, and the message handlers are reached through the
' cmd1 to cmd3 handlers.
Partial Public Class Form10

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Deactivate, AddressOf Form10_Deactivate
        AddHandler Me.Load, AddressOf Form10_Load
        AddHandler lst1.SelectedIndexChanged, AddressOf lst1_SelectedIndexChanged
        AddHandler cmd3.Click, AddressOf cmd3_Click
        AddHandler cmd2.Click, AddressOf cmd2_Click
        AddHandler cmd1.Click, AddressOf cmd1_Click
    End Sub

    ''' <summary>
    ''' The three message handlers have identical bodies, so changing the text means editing each
    ''' one.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs)
        MsgBox("لا يمكنك استخدام هذه الشاشة مباشرتا", MsgBoxStyle.Critical, "رساله خطأ")
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs)
        MsgBox("لا يمكنك استخدام هذه الشاشة مباشرتا", MsgBoxStyle.Critical, "رساله خطأ")
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs)
        MsgBox("لا يمكنك استخدام هذه الشاشة مباشرتا", MsgBoxStyle.Critical, "رساله خطأ")
    End Sub

    ' The targets of the handlers attached in New: the buttons go to the message handlers
    ' above, and the list shows the picture file it names.
    Private Sub cmd1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Button1_Click(sender, e)
    End Sub

    Private Sub cmd2_Click(ByVal sender As Object, ByVal e As EventArgs)
        Button2_Click(sender, e)
    End Sub

    Private Sub cmd3_Click(ByVal sender As Object, ByVal e As EventArgs)
        Button3_Click(sender, e)
    End Sub

    Private Sub lst1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' AndAlso skips the CStr and file check when nothing is selected, for example after the
        ' list is cleared; a missing path leaves the previous image showing.
        If lst1.SelectedItem IsNot Nothing AndAlso IO.File.Exists(CStr(lst1.SelectedItem)) Then
            ' PictureBox loads the file from this path itself.
            pView.ImageLocation = CStr(lst1.SelectedItem)
        End If
    End Sub

    Private Sub Form10_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Form10_Deactivate(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
