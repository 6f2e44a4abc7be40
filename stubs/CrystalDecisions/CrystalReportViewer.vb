' Stands in for CrystalDecisions.Windows.Forms.CrystalReportViewer (Crystal Reports' viewer control): a plain
' read-only grid that shows the rows its report selects, one column for each field, headed by the field's caption.
Namespace Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly grid As New DataGridView
        Private mSource As Object
        Private zoomPercent As Integer = 100

        Public Sub New()
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            Controls.Add(grid)
        End Sub

        Public Property ReportSource As Object
            Get
                Return mSource
            End Get
            Set(ByVal value As Object)
                mSource = value
            End Set
        End Property

        ' Scales the text of the grid to the given percentage.
        Public Sub Zoom(ByVal zoomLevel As Integer)
            zoomPercent = zoomLevel
            grid.Font = New Font(Font.FontFamily, Font.Size * zoomPercent / 100.0F)
        End Sub

        ' Has the report read its data again and shows the rows it selects.
        Public Sub RefreshReport()
            Dim report = TryCast(mSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            If report Is Nothing Then Return
            report.Refresh()
            Dim table As DataTable = report.SelectedRows()
            grid.AutoGenerateColumns = False
            grid.Columns.Clear()
            For Each c As DataColumn In table.Columns
                grid.Columns.Add(New DataGridViewTextBoxColumn With {.Name = c.ColumnName, .DataPropertyName = c.ColumnName, .HeaderText = c.Caption})
            Next
            grid.DataSource = table
            grid.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        End Sub

    End Class

End Namespace
