<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form55
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form55))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.EnterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet26 = New club.clubDataSet26()
        Me.EnterBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet231 = New club.clubDataSet23()
        Me.EnterTableAdapter = New club.clubDataSet26TableAdapters.EnterTableAdapter()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.EnterTableAdapter1 = New club.clubDataSet23TableAdapters.EnterTableAdapter()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Expr1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dateenter = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.enteri = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.time = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateenterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STNUMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatanamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Expr1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnterBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet231, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Expr1, Me.dateenter, Me.enteri, Me.time, Me.SerialDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn, Me.DateenterDataGridViewTextBoxColumn, Me.TimeDataGridViewTextBoxColumn, Me.STNUMDataGridViewTextBoxColumn, Me.EnterDataGridViewTextBoxColumn, Me.Name1DataGridViewTextBoxColumn, Me.DatanamDataGridViewTextBoxColumn, Me.Expr1DataGridViewTextBoxColumn1})
        Me.DataGridView1.DataSource = Me.EnterBindingSource1
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowTemplate.Height = 30
        '
        'EnterBindingSource
        '
        Me.EnterBindingSource.DataMember = "Enter"
        Me.EnterBindingSource.DataSource = Me.ClubDataSet26
        '
        'ClubDataSet26
        '
        Me.ClubDataSet26.DataSetName = "clubDataSet26"
        Me.ClubDataSet26.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EnterBindingSource1
        '
        Me.EnterBindingSource1.DataMember = "Enter"
        Me.EnterBindingSource1.DataSource = Me.BindingSource1
        '
        'BindingSource1
        '
        Me.BindingSource1.DataSource = Me.ClubDataSet231
        Me.BindingSource1.Position = 0
        '
        'ClubDataSet231
        '
        Me.ClubDataSet231.DataSetName = "clubDataSet23"
        Me.ClubDataSet231.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EnterTableAdapter
        '
        Me.EnterTableAdapter.ClearBeforeFill = True
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button1.Image = My.Resources.Resources._1414937485_search
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'EnterTableAdapter1
        '
        Me.EnterTableAdapter1.ClearBeforeFill = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePicker2, "DateTimePicker2")
        Me.DateTimePicker2.Name = "DateTimePicker2"
        '
        'Expr1
        '
        Me.Expr1.DataPropertyName = "datanam"
        resources.ApplyResources(Me.Expr1, "Expr1")
        Me.Expr1.Name = "Expr1"
        Me.Expr1.ReadOnly = True
        '
        'dateenter
        '
        Me.dateenter.DataPropertyName = "dateenter"
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.dateenter.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.dateenter, "dateenter")
        Me.dateenter.Name = "dateenter"
        Me.dateenter.ReadOnly = True
        '
        'enteri
        '
        Me.enteri.DataPropertyName = "enter"
        Me.enteri.DataSource = Me.EnterBindingSource
        Me.enteri.DisplayMember = "staff"
        resources.ApplyResources(Me.enteri, "enteri")
        Me.enteri.Name = "enteri"
        Me.enteri.ValueMember = "stf1"
        '
        'time
        '
        Me.time.DataPropertyName = "time"
        DataGridViewCellStyle5.Format = "t"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.time.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.time, "time")
        Me.time.Name = "time"
        Me.time.ReadOnly = True
        '
        'SerialDataGridViewTextBoxColumn
        '
        Me.SerialDataGridViewTextBoxColumn.DataPropertyName = "serial"
        resources.ApplyResources(Me.SerialDataGridViewTextBoxColumn, "SerialDataGridViewTextBoxColumn")
        Me.SerialDataGridViewTextBoxColumn.Name = "SerialDataGridViewTextBoxColumn"
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "stf1"
        resources.ApplyResources(Me.IDDataGridViewTextBoxColumn, "IDDataGridViewTextBoxColumn")
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'DateenterDataGridViewTextBoxColumn
        '
        Me.DateenterDataGridViewTextBoxColumn.DataPropertyName = "dateenter"
        resources.ApplyResources(Me.DateenterDataGridViewTextBoxColumn, "DateenterDataGridViewTextBoxColumn")
        Me.DateenterDataGridViewTextBoxColumn.Name = "DateenterDataGridViewTextBoxColumn"
        '
        'TimeDataGridViewTextBoxColumn
        '
        Me.TimeDataGridViewTextBoxColumn.DataPropertyName = "time"
        resources.ApplyResources(Me.TimeDataGridViewTextBoxColumn, "TimeDataGridViewTextBoxColumn")
        Me.TimeDataGridViewTextBoxColumn.Name = "TimeDataGridViewTextBoxColumn"
        '
        'STNUMDataGridViewTextBoxColumn
        '
        Me.STNUMDataGridViewTextBoxColumn.DataPropertyName = "ST_NUM"
        resources.ApplyResources(Me.STNUMDataGridViewTextBoxColumn, "STNUMDataGridViewTextBoxColumn")
        Me.STNUMDataGridViewTextBoxColumn.Name = "STNUMDataGridViewTextBoxColumn"
        '
        'EnterDataGridViewTextBoxColumn
        '
        Me.EnterDataGridViewTextBoxColumn.DataPropertyName = "enter"
        resources.ApplyResources(Me.EnterDataGridViewTextBoxColumn, "EnterDataGridViewTextBoxColumn")
        Me.EnterDataGridViewTextBoxColumn.Name = "EnterDataGridViewTextBoxColumn"
        '
        'Name1DataGridViewTextBoxColumn
        '
        Me.Name1DataGridViewTextBoxColumn.DataPropertyName = "staff"
        resources.ApplyResources(Me.Name1DataGridViewTextBoxColumn, "Name1DataGridViewTextBoxColumn")
        Me.Name1DataGridViewTextBoxColumn.Name = "Name1DataGridViewTextBoxColumn"
        '
        'DatanamDataGridViewTextBoxColumn
        '
        Me.DatanamDataGridViewTextBoxColumn.DataPropertyName = "datanam"
        resources.ApplyResources(Me.DatanamDataGridViewTextBoxColumn, "DatanamDataGridViewTextBoxColumn")
        Me.DatanamDataGridViewTextBoxColumn.Name = "DatanamDataGridViewTextBoxColumn"
        Me.DatanamDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Expr1DataGridViewTextBoxColumn1
        '
        Me.Expr1DataGridViewTextBoxColumn1.DataPropertyName = "Expr1"
        resources.ApplyResources(Me.Expr1DataGridViewTextBoxColumn1, "Expr1DataGridViewTextBoxColumn1")
        Me.Expr1DataGridViewTextBoxColumn1.Name = "Expr1DataGridViewTextBoxColumn1"
        Me.Expr1DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Form55
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.SteelBlue
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form55"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.TopMost = True
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnterBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet231, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ClubDataSet26 As club.clubDataSet26
    Friend WithEvents EnterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EnterTableAdapter As club.clubDataSet26TableAdapters.EnterTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ClubDataSet231 As club.clubDataSet23
    Friend WithEvents EnterTableAdapter1 As club.clubDataSet23TableAdapters.EnterTableAdapter
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents EnterBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Expr1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Expr1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dateenter As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents enteri As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateenterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STNUMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EnterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatanamDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Expr1DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
