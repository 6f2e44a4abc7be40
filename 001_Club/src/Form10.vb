Partial Public Class Form10

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached here, after InitializeComponent, because lst1 and the buttons
        ' exist only once it has run; attaching them earlier would fail on Nothing controls.
        AddHandler Me.Deactivate, AddressOf Form10_Deactivate
        AddHandler Me.Load, AddressOf Form10_Load
        AddHandler lst1.SelectedIndexChanged, AddressOf lst1_SelectedIndexChanged
        AddHandler cmd3.Click, AddressOf cmd3_Click
        AddHandler cmd2.Click, AddressOf cmd2_Click
        AddHandler cmd1.Click, AddressOf cmd1_Click
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs)
        MsgBox("لا يمكنك استخدام هذه الشاشة مباشرتا", MsgBoxStyle.Critical, "رساله خطأ")
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs)
        MsgBox("لا يمكنك استخدام هذه الشاشة مباشرتا", MsgBoxStyle.Critical, "رساله خطأ")
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs)
        MsgBox("لا يمكنك استخدام هذه الشاشة مباشرتا", MsgBoxStyle.Critical, "رساله خطأ")
    End Sub

End Class
