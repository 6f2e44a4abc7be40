''' <summary>
''' A combo box whose text takes digits only (and the keys that edit it).
''' </summary>
Public Class NumericalComboBox
    Inherits ComboBox

    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
        MyBase.OnKeyPress(e)
    End Sub

End Class
