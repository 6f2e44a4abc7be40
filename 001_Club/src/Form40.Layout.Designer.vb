Partial Class Form40
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ClubDataSet2 = New club.clubDataSet2()
        Me.STDATABindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ST_DATABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ST_DATATableAdapter = New club.clubDataSet2TableAdapters.ST_DATATableAdapter()
        Me.ClubDataSet56 = New club.clubDataSet56()
        Me.Max_regBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Max_regTableAdapter = New club.clubDataSet56TableAdapters.Max_regTableAdapter()
        Me.TableAdapterManager = New club.clubDataSet56TableAdapters.TableAdapterManager()
        Me.ClubDataSet31 = New club.clubDataSet31()
        Me.SmsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SmsTableAdapter = New club.clubDataSet31TableAdapters.smsTableAdapter()
        Me.TableAdapterManager1 = New club.clubDataSet31TableAdapters.TableAdapterManager()
        Me.ClubDataSet50 = New club.clubDataSet50()
        Me.Enter_OutBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Enter_OutTableAdapter = New club.clubDataSet50TableAdapters.Enter_OutTableAdapter()
        Me.TableAdapterManager2 = New club.clubDataSet50TableAdapters.TableAdapterManager()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ST_DATABindingNavigator = New System.Windows.Forms.BindingNavigator()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.GLabel2 = New gLabel()
        Me.ST_NUMTextBox = New System.Windows.Forms.TextBox()
        Me.GLabel3 = New gLabel()
        Me.ST_NAMETextBox = New System.Windows.Forms.TextBox()
        Me.GLabel4 = New gLabel()
        Me.TelTextBox = New System.Windows.Forms.TextBox()
        Me.GLabel6 = New gLabel()
        Me.MobailTextBox = New System.Windows.Forms.TextBox()
        Me.GLabel8 = New gLabel()
        Me.BarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.GLabel9 = New gLabel()
        Me.AlsafTextBox = New System.Windows.Forms.TextBox()
        Me.GLabel10 = New gLabel()
        Me.SchoolTextBox = New System.Windows.Forms.TextBox()
        CType(Me.ClubDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.STDATABindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ST_DATABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max_regBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Enter_OutBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ST_DATABindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClubDataSet2
        '
        Me.ClubDataSet2.DataSetName = "clubDataSet2"
        Me.ClubDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'STDATABindingSource1
        '
        Me.STDATABindingSource1.DataMember = "ST_DATA"
        Me.STDATABindingSource1.DataSource = Me.ClubDataSet2
        '
        'ST_DATABindingSource
        '
        Me.ST_DATABindingSource.DataMember = "ST_DATA"
        Me.ST_DATABindingSource.DataSource = Me.ClubDataSet2
        '
        'ClubBindingSource
        '
        Me.ClubBindingSource.DataSource = Me.ClubDataSet2
        '
        'ST_DATATableAdapter
        '
        Me.ST_DATATableAdapter.ClearBeforeFill = True
        '
        'ClubDataSet56
        '
        Me.ClubDataSet56.DataSetName = "clubDataSet56"
        Me.ClubDataSet56.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Max_regBindingSource
        '
        Me.Max_regBindingSource.DataMember = "Max_reg"
        Me.Max_regBindingSource.DataSource = Me.ClubDataSet56
        '
        'Max_regTableAdapter
        '
        Me.Max_regTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = club.clubDataSet56TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ClubDataSet31
        '
        Me.ClubDataSet31.DataSetName = "clubDataSet31"
        Me.ClubDataSet31.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SmsBindingSource
        '
        Me.SmsBindingSource.DataMember = "sms"
        Me.SmsBindingSource.DataSource = Me.ClubDataSet31
        '
        'SmsTableAdapter
        '
        Me.SmsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.UpdateOrder = club.clubDataSet31TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ClubDataSet50
        '
        Me.ClubDataSet50.DataSetName = "clubDataSet50"
        Me.ClubDataSet50.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Enter_OutBindingSource
        '
        Me.Enter_OutBindingSource.DataMember = "Enter_Out"
        Me.Enter_OutBindingSource.DataSource = Me.ClubDataSet50
        '
        'Enter_OutTableAdapter
        '
        Me.Enter_OutTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.UpdateOrder = club.clubDataSet50TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Timer1
        '
        '
        'ST_DATABindingNavigator
        '
        Me.ST_DATABindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.ST_DATABindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ST_DATABindingNavigator.Name = "ST_DATABindingNavigator"
        Me.ST_DATABindingNavigator.Size = New System.Drawing.Size(560, 25)
        Me.ST_DATABindingNavigator.TabIndex = 0
        Me.ST_DATABindingNavigator.AddNewItem = Nothing
        Me.ST_DATABindingNavigator.BindingSource = Me.STDATABindingSource1
        Me.ST_DATABindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ST_DATABindingNavigator.DeleteItem = Nothing
        Me.ST_DATABindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ST_DATABindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ST_DATABindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ST_DATABindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ST_DATABindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "الأول"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "السابق"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 25)
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "من {0}"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "التالي"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "الأخير"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'GLabel2
        '
        Me.GLabel2.Location = New System.Drawing.Point(430, 45)
        Me.GLabel2.Name = "GLabel2"
        Me.GLabel2.Size = New System.Drawing.Size(110, 22)
        Me.GLabel2.TabIndex = 1
        Me.GLabel2.Text = "رقم العضو"
        '
        'ST_NUMTextBox
        '
        Me.ST_NUMTextBox.Location = New System.Drawing.Point(150, 45)
        Me.ST_NUMTextBox.Name = "ST_NUMTextBox"
        Me.ST_NUMTextBox.Size = New System.Drawing.Size(270, 22)
        Me.ST_NUMTextBox.TabIndex = 2
        Me.ST_NUMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.STDATABindingSource1, "ST_NUM", True))
        '
        'GLabel3
        '
        Me.GLabel3.Location = New System.Drawing.Point(430, 79)
        Me.GLabel3.Name = "GLabel3"
        Me.GLabel3.Size = New System.Drawing.Size(110, 22)
        Me.GLabel3.TabIndex = 3
        Me.GLabel3.Text = "الاسم"
        '
        'ST_NAMETextBox
        '
        Me.ST_NAMETextBox.Location = New System.Drawing.Point(150, 79)
        Me.ST_NAMETextBox.Name = "ST_NAMETextBox"
        Me.ST_NAMETextBox.Size = New System.Drawing.Size(270, 22)
        Me.ST_NAMETextBox.TabIndex = 4
        Me.ST_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.STDATABindingSource1, "ST_NAME", True))
        '
        'GLabel4
        '
        Me.GLabel4.Location = New System.Drawing.Point(430, 113)
        Me.GLabel4.Name = "GLabel4"
        Me.GLabel4.Size = New System.Drawing.Size(110, 22)
        Me.GLabel4.TabIndex = 5
        Me.GLabel4.Text = "الهاتف"
        '
        'TelTextBox
        '
        Me.TelTextBox.Location = New System.Drawing.Point(150, 113)
        Me.TelTextBox.Name = "TelTextBox"
        Me.TelTextBox.Size = New System.Drawing.Size(270, 22)
        Me.TelTextBox.TabIndex = 6
        Me.TelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.STDATABindingSource1, "tel", True))
        '
        'GLabel6
        '
        Me.GLabel6.Location = New System.Drawing.Point(430, 147)
        Me.GLabel6.Name = "GLabel6"
        Me.GLabel6.Size = New System.Drawing.Size(110, 22)
        Me.GLabel6.TabIndex = 7
        Me.GLabel6.Text = "الجوال"
        '
        'MobailTextBox
        '
        Me.MobailTextBox.Location = New System.Drawing.Point(150, 147)
        Me.MobailTextBox.Name = "MobailTextBox"
        Me.MobailTextBox.Size = New System.Drawing.Size(270, 22)
        Me.MobailTextBox.TabIndex = 8
        Me.MobailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.STDATABindingSource1, "mobail", True))
        '
        'GLabel8
        '
        Me.GLabel8.Location = New System.Drawing.Point(430, 181)
        Me.GLabel8.Name = "GLabel8"
        Me.GLabel8.Size = New System.Drawing.Size(110, 22)
        Me.GLabel8.TabIndex = 9
        Me.GLabel8.Text = "الباركود"
        '
        'BarcodeTextBox
        '
        Me.BarcodeTextBox.Location = New System.Drawing.Point(150, 181)
        Me.BarcodeTextBox.Name = "BarcodeTextBox"
        Me.BarcodeTextBox.Size = New System.Drawing.Size(270, 22)
        Me.BarcodeTextBox.TabIndex = 10
        Me.BarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.STDATABindingSource1, "barcode", True))
        '
        'GLabel9
        '
        Me.GLabel9.Location = New System.Drawing.Point(430, 215)
        Me.GLabel9.Name = "GLabel9"
        Me.GLabel9.Size = New System.Drawing.Size(110, 22)
        Me.GLabel9.TabIndex = 11
        Me.GLabel9.Text = "الصف"
        '
        'AlsafTextBox
        '
        Me.AlsafTextBox.Location = New System.Drawing.Point(150, 215)
        Me.AlsafTextBox.Name = "AlsafTextBox"
        Me.AlsafTextBox.Size = New System.Drawing.Size(270, 22)
        Me.AlsafTextBox.TabIndex = 12
        Me.AlsafTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.STDATABindingSource1, "alsaf", True))
        '
        'GLabel10
        '
        Me.GLabel10.Location = New System.Drawing.Point(430, 249)
        Me.GLabel10.Name = "GLabel10"
        Me.GLabel10.Size = New System.Drawing.Size(110, 22)
        Me.GLabel10.TabIndex = 13
        Me.GLabel10.Text = "المدرسة"
        '
        'SchoolTextBox
        '
        Me.SchoolTextBox.Location = New System.Drawing.Point(150, 249)
        Me.SchoolTextBox.Name = "SchoolTextBox"
        Me.SchoolTextBox.Size = New System.Drawing.Size(270, 22)
        Me.SchoolTextBox.TabIndex = 14
        Me.SchoolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.STDATABindingSource1, "school", True))
        '
        'Form40
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 300)
        Me.Controls.Add(Me.ST_DATABindingNavigator)
        Me.Controls.Add(Me.GLabel2)
        Me.Controls.Add(Me.ST_NUMTextBox)
        Me.Controls.Add(Me.GLabel3)
        Me.Controls.Add(Me.ST_NAMETextBox)
        Me.Controls.Add(Me.GLabel4)
        Me.Controls.Add(Me.TelTextBox)
        Me.Controls.Add(Me.GLabel6)
        Me.Controls.Add(Me.MobailTextBox)
        Me.Controls.Add(Me.GLabel8)
        Me.Controls.Add(Me.BarcodeTextBox)
        Me.Controls.Add(Me.GLabel9)
        Me.Controls.Add(Me.AlsafTextBox)
        Me.Controls.Add(Me.GLabel10)
        Me.Controls.Add(Me.SchoolTextBox)
        Me.Name = "Form40"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بيانات العضو"
        CType(Me.ST_DATABindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Enter_OutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Max_regBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ST_DATABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.STDATABindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ClubDataSet2 As club.clubDataSet2
    Friend WithEvents STDATABindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ST_DATATableAdapter As club.clubDataSet2TableAdapters.ST_DATATableAdapter
End Class
