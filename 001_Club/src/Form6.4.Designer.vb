Partial Class Form6
    Inherits System.Windows.Forms.Form

    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
