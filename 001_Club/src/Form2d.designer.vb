Partial Class Form2d
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GLabel18 As club.gLabel
    Friend WithEvents GLabel16 As club.gLabel
    Friend WithEvents GLabel17 As club.gLabel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GLabel13 As club.gLabel
    Friend WithEvents GLabel14 As club.gLabel
    Friend WithEvents GLabel11 As club.gLabel
    Friend WithEvents GLabel12 As club.gLabel
    Friend WithEvents GLabel9 As club.gLabel
    Friend WithEvents GLabel7 As club.gLabel
    Friend WithEvents GLabel8 As club.gLabel
    Friend WithEvents GLabel5 As club.gLabel
    Friend WithEvents GLabel6 As club.gLabel
    Friend WithEvents GLabel3 As club.gLabel
    Friend WithEvents GLabel4 As club.gLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As club.gLabel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GLabel1 As club.gLabel
    Friend WithEvents GLabel2 As club.gLabel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents MokalfatTableAdapter As club.clubDataSet42TableAdapters.MokalfatTableAdapter
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents MokalfatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet42 As club.clubDataSet42
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents EventLog1 As System.Diagnostics.EventLog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbSearchField As System.Windows.Forms.ComboBox
    Friend WithEvents gLabel20 As club.gLabel
End Class
