Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.File = New System.Windows.Forms.ToolStripMenuItem()
        Me.EMployeeDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelieversNamesFile2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttendanceMonthlyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttendanceDailyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClockingLogsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LeaveCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormulaeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RetirementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RetrenchmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerminationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForeignEmployeesControlsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Transactions = New System.Windows.Forms.ToolStripMenuItem()
        Me.Preposting = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForeignEmployeesTransactions = New System.Windows.Forms.ToolStripMenuItem()
        Me.YearEndTransactions = New System.Windows.Forms.ToolStripMenuItem()
        Me.Reports = New System.Windows.Forms.ToolStripMenuItem()
        Me.CodeMasterReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MonthlyPayrollReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YearEndReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransactionHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmallIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttLog1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettinngsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSTRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutThisProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupDatabaseNowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDatabaseNowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ACTINGOFFICERSDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mstrCodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.att2000DataSet = New club.att2000DataSet()
        Me.CHECKINOUTTableAdapter = New club.att2000DataSetTableAdapters.CHECKINOUTTableAdapter()
        Me.CHECKINOUTDataGridView = New System.Windows.Forms.DataGridView()
        Me.code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ACTINGOFFICERSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mstrCodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.att2000DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CHECKINOUTDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.File, Me.Transactions, Me.Reports, Me.TransactionHistoryToolStripMenuItem, Me.SettinngsToolStripMenuItem, Me.MSTRToolStripMenuItem, Me.UsersToolStripMenuItem, Me.HelpToolStripMenuItem, Me.BackupDatabaseNowToolStripMenuItem, Me.RestoreDatabaseNowToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'File
        '
        Me.File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EMployeeDetails, Me.RelieversNamesFile2, Me.AttendanceMonthlyToolStripMenuItem, Me.AttendanceDailyToolStripMenuItem1, Me.ClockingLogsToolStripMenuItem, Me.ProductsToolStripMenuItem, Me.LeaveCardToolStripMenuItem, Me.FormulaeToolStripMenuItem, Me.RetirementToolStripMenuItem, Me.RetrenchmentToolStripMenuItem, Me.TerminationToolStripMenuItem, Me.ForeignEmployeesControlsToolStripMenuItem})
        Me.File.Name = "File"
        resources.ApplyResources(Me.File, "File")
        '
        'EMployeeDetails
        '
        Me.EMployeeDetails.Name = "EMployeeDetails"
        resources.ApplyResources(Me.EMployeeDetails, "EMployeeDetails")
        '
        'RelieversNamesFile2
        '
        Me.RelieversNamesFile2.Name = "RelieversNamesFile2"
        resources.ApplyResources(Me.RelieversNamesFile2, "RelieversNamesFile2")
        '
        'AttendanceMonthlyToolStripMenuItem
        '
        Me.AttendanceMonthlyToolStripMenuItem.Name = "AttendanceMonthlyToolStripMenuItem"
        resources.ApplyResources(Me.AttendanceMonthlyToolStripMenuItem, "AttendanceMonthlyToolStripMenuItem")
        '
        'AttendanceDailyToolStripMenuItem1
        '
        Me.AttendanceDailyToolStripMenuItem1.Name = "AttendanceDailyToolStripMenuItem1"
        resources.ApplyResources(Me.AttendanceDailyToolStripMenuItem1, "AttendanceDailyToolStripMenuItem1")
        '
        'ClockingLogsToolStripMenuItem
        '
        Me.ClockingLogsToolStripMenuItem.Name = "ClockingLogsToolStripMenuItem"
        resources.ApplyResources(Me.ClockingLogsToolStripMenuItem, "ClockingLogsToolStripMenuItem")
        '
        'ProductsToolStripMenuItem
        '
        Me.ProductsToolStripMenuItem.Name = "ProductsToolStripMenuItem"
        resources.ApplyResources(Me.ProductsToolStripMenuItem, "ProductsToolStripMenuItem")
        '
        'LeaveCardToolStripMenuItem
        '
        Me.LeaveCardToolStripMenuItem.Name = "LeaveCardToolStripMenuItem"
        resources.ApplyResources(Me.LeaveCardToolStripMenuItem, "LeaveCardToolStripMenuItem")
        '
        'FormulaeToolStripMenuItem
        '
        Me.FormulaeToolStripMenuItem.Name = "FormulaeToolStripMenuItem"
        resources.ApplyResources(Me.FormulaeToolStripMenuItem, "FormulaeToolStripMenuItem")
        '
        'RetirementToolStripMenuItem
        '
        Me.RetirementToolStripMenuItem.Name = "RetirementToolStripMenuItem"
        resources.ApplyResources(Me.RetirementToolStripMenuItem, "RetirementToolStripMenuItem")
        '
        'RetrenchmentToolStripMenuItem
        '
        Me.RetrenchmentToolStripMenuItem.Name = "RetrenchmentToolStripMenuItem"
        resources.ApplyResources(Me.RetrenchmentToolStripMenuItem, "RetrenchmentToolStripMenuItem")
        '
        'TerminationToolStripMenuItem
        '
        Me.TerminationToolStripMenuItem.Name = "TerminationToolStripMenuItem"
        resources.ApplyResources(Me.TerminationToolStripMenuItem, "TerminationToolStripMenuItem")
        '
        'ForeignEmployeesControlsToolStripMenuItem
        '
        Me.ForeignEmployeesControlsToolStripMenuItem.Name = "ForeignEmployeesControlsToolStripMenuItem"
        resources.ApplyResources(Me.ForeignEmployeesControlsToolStripMenuItem, "ForeignEmployeesControlsToolStripMenuItem")
        '
        'Transactions
        '
        Me.Transactions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Preposting, Me.ForeignEmployeesTransactions, Me.YearEndTransactions})
        Me.Transactions.Name = "Transactions"
        resources.ApplyResources(Me.Transactions, "Transactions")
        '
        'Preposting
        '
        Me.Preposting.Name = "Preposting"
        resources.ApplyResources(Me.Preposting, "Preposting")
        '
        'ForeignEmployeesTransactions
        '
        Me.ForeignEmployeesTransactions.Name = "ForeignEmployeesTransactions"
        resources.ApplyResources(Me.ForeignEmployeesTransactions, "ForeignEmployeesTransactions")
        '
        'YearEndTransactions
        '
        Me.YearEndTransactions.Name = "YearEndTransactions"
        resources.ApplyResources(Me.YearEndTransactions, "YearEndTransactions")
        '
        'Reports
        '
        Me.Reports.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CodeMasterReportToolStripMenuItem, Me.ReportsToolStripMenuItem})
        Me.Reports.Name = "Reports"
        resources.ApplyResources(Me.Reports, "Reports")
        '
        'CodeMasterReportToolStripMenuItem
        '
        Me.CodeMasterReportToolStripMenuItem.Name = "CodeMasterReportToolStripMenuItem"
        resources.ApplyResources(Me.CodeMasterReportToolStripMenuItem, "CodeMasterReportToolStripMenuItem")
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MonthlyPayrollReportToolStripMenuItem, Me.YearEndReportsToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        resources.ApplyResources(Me.ReportsToolStripMenuItem, "ReportsToolStripMenuItem")
        '
        'MonthlyPayrollReportToolStripMenuItem
        '
        Me.MonthlyPayrollReportToolStripMenuItem.Name = "MonthlyPayrollReportToolStripMenuItem"
        resources.ApplyResources(Me.MonthlyPayrollReportToolStripMenuItem, "MonthlyPayrollReportToolStripMenuItem")
        '
        'YearEndReportsToolStripMenuItem
        '
        Me.YearEndReportsToolStripMenuItem.Name = "YearEndReportsToolStripMenuItem"
        resources.ApplyResources(Me.YearEndReportsToolStripMenuItem, "YearEndReportsToolStripMenuItem")
        '
        'TransactionHistoryToolStripMenuItem
        '
        Me.TransactionHistoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SmallIDToolStripMenuItem, Me.AttLog1ToolStripMenuItem})
        Me.TransactionHistoryToolStripMenuItem.Name = "TransactionHistoryToolStripMenuItem"
        resources.ApplyResources(Me.TransactionHistoryToolStripMenuItem, "TransactionHistoryToolStripMenuItem")
        '
        'SmallIDToolStripMenuItem
        '
        Me.SmallIDToolStripMenuItem.Name = "SmallIDToolStripMenuItem"
        resources.ApplyResources(Me.SmallIDToolStripMenuItem, "SmallIDToolStripMenuItem")
        '
        'AttLog1ToolStripMenuItem
        '
        Me.AttLog1ToolStripMenuItem.Name = "AttLog1ToolStripMenuItem"
        resources.ApplyResources(Me.AttLog1ToolStripMenuItem, "AttLog1ToolStripMenuItem")
        '
        'SettinngsToolStripMenuItem
        '
        Me.SettinngsToolStripMenuItem.Name = "SettinngsToolStripMenuItem"
        resources.ApplyResources(Me.SettinngsToolStripMenuItem, "SettinngsToolStripMenuItem")
        '
        'MSTRToolStripMenuItem
        '
        Me.MSTRToolStripMenuItem.Name = "MSTRToolStripMenuItem"
        resources.ApplyResources(Me.MSTRToolStripMenuItem, "MSTRToolStripMenuItem")
        '
        'UsersToolStripMenuItem
        '
        Me.UsersToolStripMenuItem.Name = "UsersToolStripMenuItem"
        resources.ApplyResources(Me.UsersToolStripMenuItem, "UsersToolStripMenuItem")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.AboutThisProgramToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        resources.ApplyResources(Me.HelpToolStripMenuItem1, "HelpToolStripMenuItem1")
        '
        'AboutThisProgramToolStripMenuItem
        '
        Me.AboutThisProgramToolStripMenuItem.Name = "AboutThisProgramToolStripMenuItem"
        resources.ApplyResources(Me.AboutThisProgramToolStripMenuItem, "AboutThisProgramToolStripMenuItem")
        '
        'BackupDatabaseNowToolStripMenuItem
        '
        Me.BackupDatabaseNowToolStripMenuItem.Name = "BackupDatabaseNowToolStripMenuItem"
        resources.ApplyResources(Me.BackupDatabaseNowToolStripMenuItem, "BackupDatabaseNowToolStripMenuItem")
        '
        'RestoreDatabaseNowToolStripMenuItem
        '
        Me.RestoreDatabaseNowToolStripMenuItem.Name = "RestoreDatabaseNowToolStripMenuItem"
        resources.ApplyResources(Me.RestoreDatabaseNowToolStripMenuItem, "RestoreDatabaseNowToolStripMenuItem")
        '
        'StatusStrip1
        '
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ACTINGOFFICERSDataGridView
        '
        Me.ACTINGOFFICERSDataGridView.AllowUserToAddRows = False
        Me.ACTINGOFFICERSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ACTINGOFFICERSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        resources.ApplyResources(Me.ACTINGOFFICERSDataGridView, "ACTINGOFFICERSDataGridView")
        Me.ACTINGOFFICERSDataGridView.Name = "ACTINGOFFICERSDataGridView"
        '
        'DataGridViewTextBoxColumn1
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'mstrCodeBindingSource
        '
        Me.mstrCodeBindingSource.DataMember = "mstrCode"
        Me.mstrCodeBindingSource.DataSource = Me.att2000DataSet
        '
        'att2000DataSet
        '
        Me.att2000DataSet.DataSetName = "att2000DataSet"
        Me.att2000DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CHECKINOUTTableAdapter
        '
        Me.CHECKINOUTTableAdapter.ClearBeforeFill = True
        '
        'CHECKINOUTDataGridView
        '
        Me.CHECKINOUTDataGridView.AllowUserToAddRows = False
        Me.CHECKINOUTDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CHECKINOUTDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.code, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.CHECKINOUTDataGridView.DataSource = Me.mstrCodeBindingSource
        resources.ApplyResources(Me.CHECKINOUTDataGridView, "CHECKINOUTDataGridView")
        Me.CHECKINOUTDataGridView.Name = "CHECKINOUTDataGridView"
        '
        'code
        '
        Me.code.DataPropertyName = "code"
        resources.ApplyResources(Me.code, "code")
        Me.code.Name = "code"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "code"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "amount"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "dept"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'Timer1
        '
        Me.Timer1.Interval = 6000
        '
        'Form1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CHECKINOUTDataGridView)
        Me.Controls.Add(Me.ACTINGOFFICERSDataGridView)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ACTINGOFFICERSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mstrCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.att2000DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CHECKINOUTDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
