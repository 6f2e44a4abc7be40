Partial Class Form6
    Inherits System.Windows.Forms.Form

    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents FullBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable1BindingSource1 As System.Windows.Forms.BindingSource
End Class
