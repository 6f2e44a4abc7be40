Partial Class daltelin
    Inherits System.Windows.Forms.Form

    Friend WithEvents NorpassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents EnterTableAdapter As club.clubDataSet64TableAdapters.EnterTableAdapter
    Friend WithEvents SaveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents DaltelinTableAdapter1 As club.clubDataSet63TableAdapters.daltelinTableAdapter
    Friend WithEvents UuuuuTableAdapter As club.clubDataSet79TableAdapters.uuuuTableAdapter
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RegistrDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents NoruserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents serial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qesm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents school As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EnterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents R1 As RadioButton
    Friend WithEvents R3 As RadioButton
    Friend WithEvents R2 As RadioButton
    Friend WithEvents CheckedListBox1 As CheckedListBox
End Class
