<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class screen
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ClubDataSet72 As club.clubDataSet72
    Friend WithEvents USERINFOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents USERINFOTableAdapter As club.clubDataSet72TableAdapters.USERINFOTableAdapter
    Friend WithEvents USERIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BadgenumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SSNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GenderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TITLEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAGERDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BIRTHDAYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HIREDDAYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StreetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CITYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZIPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OPHONEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FPHONEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VERIFICATIONMETHODDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DEFAULTDEPTIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SECURITYFLAGSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ATTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INLATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OUTEARLYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OVERTIMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SEPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HOLIDAYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MINZUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PASSWORDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LUNCHDURATIONDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PHOTODataGridViewImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MverifypassDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotesDataGridViewImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents PrivilegeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InheritDeptSchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InheritDeptSchClassDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AutoSchPlanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MinAutoSchIntervalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegisterOTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InheritDeptRuleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMPRIVILEGEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CardNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents نسخToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents لصقToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents حفظToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableAdapterManager As club.clubDataSet72TableAdapters.TableAdapterManager
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents STNUMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchoolDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QesmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MobailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents نقلطالبToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ClubDataSet72 = New club.clubDataSet72()
        Me.USERINFOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.USERINFOTableAdapter = New club.clubDataSet72TableAdapters.USERINFOTableAdapter()
        Me.TableAdapterManager = New club.clubDataSet72TableAdapters.TableAdapterManager()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.نسخToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لصقToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.حفظToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.نقلطالبToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.STNUMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchoolDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QesmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MobailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USERIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BadgenumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CardNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ClubDataSet72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.USERINFOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClubDataSet72
        '
        Me.ClubDataSet72.DataSetName = "clubDataSet72"
        Me.ClubDataSet72.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'USERINFOBindingSource
        '
        Me.USERINFOBindingSource.DataMember = "USERINFO"
        Me.USERINFOBindingSource.DataSource = Me.ClubDataSet72
        '
        'USERINFOTableAdapter
        '
        Me.USERINFOTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = club.clubDataSet72TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.نسخToolStripMenuItem, Me.لصقToolStripMenuItem, Me.حفظToolStripMenuItem, Me.نقلطالبToolStripMenuItem})
        '
        'نسخToolStripMenuItem
        '
        Me.نسخToolStripMenuItem.Name = "نسخToolStripMenuItem"
        Me.نسخToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.نسخToolStripMenuItem.Text = "نسخ"
        '
        'لصقToolStripMenuItem
        '
        Me.لصقToolStripMenuItem.Name = "لصقToolStripMenuItem"
        Me.لصقToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.لصقToolStripMenuItem.Text = "لصق"
        '
        'حفظToolStripMenuItem
        '
        Me.حفظToolStripMenuItem.Name = "حفظToolStripMenuItem"
        Me.حفظToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.حفظToolStripMenuItem.Text = "حفظ"
        '
        'نقلطالبToolStripMenuItem
        '
        Me.نقلطالبToolStripMenuItem.Name = "نقلطالبToolStripMenuItem"
        Me.نقلطالبToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.نقلطالبToolStripMenuItem.Text = "نقل طالب"
        '
        'DataGridView1
        '
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.STNUMDataGridViewTextBoxColumn, Me.STNAMEDataGridViewTextBoxColumn, Me.Name1DataGridViewTextBoxColumn, Me.SchoolDataGridViewTextBoxColumn, Me.QesmDataGridViewTextBoxColumn, Me.MobailDataGridViewTextBoxColumn, Me.USERIDDataGridViewTextBoxColumn, Me.BadgenumberDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.CardNoDataGridViewTextBoxColumn})
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(900, 560)
        Me.DataGridView1.TabIndex = 0
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.DataSource = Me.USERINFOBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Column1
        '
        Me.Column1.Name = "Column1"
        Me.Column1.HeaderText = "تحديد"
        '
        'STNUMDataGridViewTextBoxColumn
        '
        Me.STNUMDataGridViewTextBoxColumn.Name = "STNUMDataGridViewTextBoxColumn"
        Me.STNUMDataGridViewTextBoxColumn.HeaderText = "رقم العضو"
        Me.STNUMDataGridViewTextBoxColumn.DataPropertyName = "ST_NUM"
        '
        'STNAMEDataGridViewTextBoxColumn
        '
        Me.STNAMEDataGridViewTextBoxColumn.Name = "STNAMEDataGridViewTextBoxColumn"
        Me.STNAMEDataGridViewTextBoxColumn.HeaderText = "الاسم"
        Me.STNAMEDataGridViewTextBoxColumn.DataPropertyName = "ST_NAME"
        '
        'Name1DataGridViewTextBoxColumn
        '
        Me.Name1DataGridViewTextBoxColumn.Name = "Name1DataGridViewTextBoxColumn"
        Me.Name1DataGridViewTextBoxColumn.HeaderText = "الفصل"
        Me.Name1DataGridViewTextBoxColumn.DataPropertyName = "name1"
        '
        'SchoolDataGridViewTextBoxColumn
        '
        Me.SchoolDataGridViewTextBoxColumn.Name = "SchoolDataGridViewTextBoxColumn"
        Me.SchoolDataGridViewTextBoxColumn.HeaderText = "المدرسة"
        Me.SchoolDataGridViewTextBoxColumn.DataPropertyName = "school"
        '
        'QesmDataGridViewTextBoxColumn
        '
        Me.QesmDataGridViewTextBoxColumn.Name = "QesmDataGridViewTextBoxColumn"
        Me.QesmDataGridViewTextBoxColumn.HeaderText = "القسم"
        Me.QesmDataGridViewTextBoxColumn.DataPropertyName = "qesm"
        '
        'MobailDataGridViewTextBoxColumn
        '
        Me.MobailDataGridViewTextBoxColumn.Name = "MobailDataGridViewTextBoxColumn"
        Me.MobailDataGridViewTextBoxColumn.HeaderText = "الجوال"
        Me.MobailDataGridViewTextBoxColumn.DataPropertyName = "mobail"
        '
        'USERIDDataGridViewTextBoxColumn
        '
        Me.USERIDDataGridViewTextBoxColumn.Name = "USERIDDataGridViewTextBoxColumn"
        Me.USERIDDataGridViewTextBoxColumn.HeaderText = "رقم المستخدم"
        Me.USERIDDataGridViewTextBoxColumn.DataPropertyName = "USERID"
        '
        'BadgenumberDataGridViewTextBoxColumn
        '
        Me.BadgenumberDataGridViewTextBoxColumn.Name = "BadgenumberDataGridViewTextBoxColumn"
        Me.BadgenumberDataGridViewTextBoxColumn.HeaderText = "رقم البصمة"
        Me.BadgenumberDataGridViewTextBoxColumn.DataPropertyName = "Badgenumber"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "الاسم في الجهاز"
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        '
        'CardNoDataGridViewTextBoxColumn
        '
        Me.CardNoDataGridViewTextBoxColumn.Name = "CardNoDataGridViewTextBoxColumn"
        Me.CardNoDataGridViewTextBoxColumn.HeaderText = "رقم البطاقة"
        Me.CardNoDataGridViewTextBoxColumn.DataPropertyName = "CardNo"
        '
        'screen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "screen"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مستخدمو جهاز البصمة"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip1.PerformLayout()
        CType(Me.USERINFOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet72, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
