Partial Class Form288
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Private WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents GLabel18 As gLabel
    Friend WithEvents GLabel16 As gLabel
    Friend WithEvents GLabel17 As gLabel
    Friend WithEvents GLabel15 As gLabel
    Friend WithEvents GLabel13 As gLabel
    Friend WithEvents GLabel14 As gLabel
    Friend WithEvents GLabel11 As gLabel
    Friend WithEvents GLabel12 As gLabel
    Friend WithEvents GLabel9 As gLabel
    Friend WithEvents GLabel7 As gLabel
    Friend WithEvents GLabel8 As gLabel
    Friend WithEvents GLabel5 As gLabel
    Friend WithEvents GLabel6 As gLabel
    Friend WithEvents GLabel3 As gLabel
    Friend WithEvents GLabel4 As gLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GLabel1 As gLabel
    Friend WithEvents GLabel2 As gLabel
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents lblmsg As System.Windows.Forms.Label
    Friend WithEvents txtnote As System.Windows.Forms.TextBox
    Friend WithEvents picright As System.Windows.Forms.PictureBox
    Friend WithEvents picwrong As System.Windows.Forms.PictureBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents txtcode As System.Windows.Forms.TextBox
    Friend WithEvents txtclub As System.Windows.Forms.TextBox
    Friend WithEvents txtcol As System.Windows.Forms.TextBox
    Friend WithEvents txtnameen As System.Windows.Forms.TextBox
    Friend WithEvents txtcoden As System.Windows.Forms.TextBox
    Friend WithEvents lblnameen As System.Windows.Forms.Label
    Friend WithEvents lblsl As System.Windows.Forms.Label
    Friend WithEvents lblinfo As System.Windows.Forms.Label
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
End Class
