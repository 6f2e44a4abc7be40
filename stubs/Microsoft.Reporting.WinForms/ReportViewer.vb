' Stands in for Microsoft.Reporting.WinForms.ReportViewer: a plain viewer that shows the report's name and
' parameters and, one tab a data source, the data sources' rows.
Public Class ReportViewer
    Inherits UserControl

    Private ReadOnly lblTitle As New Label()
    Private ReadOnly tabs As New TabControl()
    Private _zoomMode As ZoomMode = ZoomMode.Percent

    Public Sub New()
        lblTitle.Dock = DockStyle.Top
        lblTitle.AutoSize = False
        lblTitle.Height = 40
        lblTitle.TextAlign = ContentAlignment.MiddleCenter
        tabs.Dock = DockStyle.Fill
        Controls.Add(tabs)
        Controls.Add(lblTitle)
        LocalReport = New LocalReport()
    End Sub

    Public Property LocalReport As LocalReport

    Public Property DocumentMapCollapsed As Boolean

    ''' <summary>FullPage and PageWidth stretch the columns over the viewer's width.</summary>
    Public Property ZoomMode As ZoomMode
        Get
            Return _zoomMode
        End Get
        Set(ByVal value As ZoomMode)
            _zoomMode = value
            For Each page As TabPage In tabs.TabPages
                FitColumns(CType(page.Controls(0), DataGridView))
            Next
        End Set
    End Property

    Private Sub FitColumns(ByVal grid As DataGridView)
        grid.AutoSizeColumnsMode = If(_zoomMode = ZoomMode.Percent, DataGridViewAutoSizeColumnsMode.AllCells,
                                      DataGridViewAutoSizeColumnsMode.Fill)
    End Sub

    ''' <summary>Drops the report: a new, empty LocalReport and nothing shown.</summary>
    Public Sub Reset()
        LocalReport = New LocalReport()
        lblTitle.Text = ""
        tabs.TabPages.Clear()
    End Sub

    ''' <summary>Shows the report as LocalReport holds it now.</summary>
    Public Sub RefreshReport()
        lblTitle.Text = (LocalReport.Title & Environment.NewLine & LocalReport.ParameterText()).Trim()
        tabs.TabPages.Clear()
        For Each ds As ReportDataSource In LocalReport.DataSources
            Dim grid As New DataGridView()
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            FitColumns(grid)
            grid.DataSource = ds.Value
            Dim page As New TabPage(If(ds.Name, ""))
            page.Controls.Add(grid)
            tabs.TabPages.Add(page)
        Next
    End Sub

End Class
