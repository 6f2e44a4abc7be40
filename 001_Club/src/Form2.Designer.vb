Partial Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents EventLog1 As System.Diagnostics.EventLog
    Friend WithEvents GLabel1 As gLabel
    Friend WithEvents GLabel2 As gLabel
    Friend WithEvents Label1 As gLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GLabel8 As gLabel
    Friend WithEvents GLabel5 As gLabel
    Friend WithEvents GLabel6 As gLabel
    Friend WithEvents GLabel3 As gLabel
    Friend WithEvents GLabel4 As gLabel
    Friend WithEvents GLabel9 As gLabel
    Friend WithEvents GLabel13 As gLabel
    Friend WithEvents GLabel14 As gLabel
    Friend WithEvents GLabel11 As gLabel
    Friend WithEvents GLabel12 As gLabel
    Friend WithEvents GLabel7 As gLabel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GLabel15 As gLabel
    Friend WithEvents GLabel16 As gLabel
    Friend WithEvents GLabel17 As gLabel
    Friend WithEvents GLabel18 As gLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents MokalfatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet42 As clubDataSet42
    Friend WithEvents MokalfatTableAdapter As club.clubDataSet42TableAdapters.MokalfatTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
