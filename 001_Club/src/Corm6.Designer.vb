<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Corm6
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
        Me.datagrid = New System.Windows.Forms.DataGridView()
        Me.STNUMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchoolDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NatioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AlsafDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MobailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STDATABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet34 = New club.clubDataSet34()
        Me.ST_DATATableAdapter = New club.clubDataSet34TableAdapters.ST_DATATableAdapter()
        CType(Me.datagrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.STDATABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'datagrid
        '
        Me.datagrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.datagrid.AutoGenerateColumns = False
        Me.datagrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.STNUMDataGridViewTextBoxColumn, Me.STNAMEDataGridViewTextBoxColumn, Me.SchoolDataGridViewTextBoxColumn, Me.TelDataGridViewTextBoxColumn, Me.NatioDataGridViewTextBoxColumn, Me.AlsafDataGridViewTextBoxColumn, Me.MobailDataGridViewTextBoxColumn})
        Me.datagrid.DataSource = Me.STDATABindingSource
        Me.datagrid.Location = New System.Drawing.Point(11, 66)
        Me.datagrid.Name = "datagrid"
        Me.datagrid.Size = New System.Drawing.Size(679, 279)
        Me.datagrid.TabIndex = 0
        '
        'STNUMDataGridViewTextBoxColumn
        '
        Me.STNUMDataGridViewTextBoxColumn.DataPropertyName = "ST_NUM"
        Me.STNUMDataGridViewTextBoxColumn.HeaderText = "STNUM"
        Me.STNUMDataGridViewTextBoxColumn.Name = "STNUMDataGridViewTextBoxColumn"
        '
        'STNAMEDataGridViewTextBoxColumn
        '
        Me.STNAMEDataGridViewTextBoxColumn.DataPropertyName = "ST_NAME"
        Me.STNAMEDataGridViewTextBoxColumn.HeaderText = "STNAME"
        Me.STNAMEDataGridViewTextBoxColumn.Name = "STNAMEDataGridViewTextBoxColumn"
        '
        'SchoolDataGridViewTextBoxColumn
        '
        Me.SchoolDataGridViewTextBoxColumn.DataPropertyName = "School"
        Me.SchoolDataGridViewTextBoxColumn.HeaderText = "School"
        Me.SchoolDataGridViewTextBoxColumn.Name = "SchoolDataGridViewTextBoxColumn"
        '
        'TelDataGridViewTextBoxColumn
        '
        Me.TelDataGridViewTextBoxColumn.DataPropertyName = "Tel"
        Me.TelDataGridViewTextBoxColumn.HeaderText = "Tel"
        Me.TelDataGridViewTextBoxColumn.Name = "TelDataGridViewTextBoxColumn"
        '
        'NatioDataGridViewTextBoxColumn
        '
        Me.NatioDataGridViewTextBoxColumn.DataPropertyName = "Natio"
        Me.NatioDataGridViewTextBoxColumn.HeaderText = "Natio"
        Me.NatioDataGridViewTextBoxColumn.Name = "NatioDataGridViewTextBoxColumn"
        '
        'AlsafDataGridViewTextBoxColumn
        '
        Me.AlsafDataGridViewTextBoxColumn.DataPropertyName = "Alsaf"
        Me.AlsafDataGridViewTextBoxColumn.HeaderText = "Alsaf"
        Me.AlsafDataGridViewTextBoxColumn.Name = "AlsafDataGridViewTextBoxColumn"
        '
        'MobailDataGridViewTextBoxColumn
        '
        Me.MobailDataGridViewTextBoxColumn.DataPropertyName = "Mobail"
        Me.MobailDataGridViewTextBoxColumn.HeaderText = "Mobail"
        Me.MobailDataGridViewTextBoxColumn.Name = "MobailDataGridViewTextBoxColumn"
        '
        'STDATABindingSource
        '
        Me.STDATABindingSource.DataMember = "ST_DATA"
        Me.STDATABindingSource.DataSource = Me.ClubDataSet34
        '
        'ClubDataSet34
        '
        Me.ClubDataSet34.DataSetName = "clubDataSet34"
        Me.ClubDataSet34.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ST_DATATableAdapter
        '
        Me.ST_DATATableAdapter.ClearBeforeFill = True
        '
        'Corm6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(704, 737)
        Me.Controls.Add(Me.datagrid)
        Me.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Name = "Corm6"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الطلاب"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.datagrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.STDATABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents datagrid As System.Windows.Forms.DataGridView
    Friend WithEvents ClubDataSet34 As club.clubDataSet34
    Friend WithEvents STDATABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ST_DATATableAdapter As club.clubDataSet34TableAdapters.ST_DATATableAdapter
    Friend WithEvents STNUMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchoolDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NatioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AlsafDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MobailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
