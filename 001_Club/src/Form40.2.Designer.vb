Partial Class Form40
    Inherits System.Windows.Forms.Form

    Friend WithEvents GLabel2 As gLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GLabel8 As gLabel
    Friend WithEvents GLabel6 As gLabel
    Friend WithEvents GLabel4 As gLabel
    Friend WithEvents GLabel10 As gLabel
    Friend WithEvents GLabel9 As gLabel
    Friend WithEvents GLabel3 As gLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ST_NUMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ST_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MobailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BarcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ST_NUMTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
