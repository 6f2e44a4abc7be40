Partial Class daltelin
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ClubDataSet65 As club.clubDataSet65
    Friend WithEvents EnterBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents EnterTableAdapter1 As club.clubDataSet65TableAdapters.EnterTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClubDataSet67 As club.clubDataSet67
    Friend WithEvents DaltelinBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DaltelinTableAdapter As club.clubDataSet67TableAdapters.daltelinTableAdapter
    Friend WithEvents TableAdapterManager As club.clubDataSet67TableAdapters.TableAdapterManager
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents ClubDataSet79 As club.clubDataSet79
    Friend WithEvents UuuuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UuuuTableAdapter As club.clubDataSet79TableAdapters.uuuuTableAdapter
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ClubDataSet65 = New club.clubDataSet65()
        Me.EnterBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EnterTableAdapter1 = New club.clubDataSet65TableAdapters.EnterTableAdapter()
        Me.ClubDataSet67 = New club.clubDataSet67()
        Me.DaltelinBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DaltelinTableAdapter = New club.clubDataSet67TableAdapters.daltelinTableAdapter()
        Me.TableAdapterManager = New club.clubDataSet67TableAdapters.TableAdapterManager()
        Me.ClubDataSet79 = New club.clubDataSet79()
        Me.UuuuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UuuuTableAdapter = New club.clubDataSet79TableAdapters.uuuuTableAdapter()
        Me.UuuuuTableAdapter = New club.clubDataSet79TableAdapters.uuuuTableAdapter()
        Me.EnterTableAdapter = New club.clubDataSet64TableAdapters.EnterTableAdapter()
        Me.DaltelinTableAdapter1 = New club.clubDataSet63TableAdapters.daltelinTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NoruserTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NorpassTextBox = New System.Windows.Forms.TextBox()
        Me.SaveCheckBox = New System.Windows.Forms.CheckBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RegistrDataGridView = New System.Windows.Forms.DataGridView()
        Me.serial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qesm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.school = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ClubDataSet65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnterBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaltelinBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UuuuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegistrDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClubDataSet65
        '
        Me.ClubDataSet65.DataSetName = "clubDataSet65"
        Me.ClubDataSet65.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EnterBindingSource1
        '
        Me.EnterBindingSource1.DataMember = "Enter"
        Me.EnterBindingSource1.DataSource = Me.ClubDataSet65
        '
        'EnterTableAdapter1
        '
        Me.EnterTableAdapter1.ClearBeforeFill = True
        '
        'ClubDataSet67
        '
        Me.ClubDataSet67.DataSetName = "clubDataSet67"
        Me.ClubDataSet67.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DaltelinBindingSource
        '
        Me.DaltelinBindingSource.DataMember = "daltelin"
        Me.DaltelinBindingSource.DataSource = Me.ClubDataSet67
        '
        'DaltelinTableAdapter
        '
        Me.DaltelinTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = club.clubDataSet67TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ClubDataSet79
        '
        Me.ClubDataSet79.DataSetName = "clubDataSet79"
        Me.ClubDataSet79.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UuuuBindingSource
        '
        Me.UuuuBindingSource.DataMember = "uuuu"
        Me.UuuuBindingSource.DataSource = Me.ClubDataSet79
        '
        'UuuuTableAdapter
        '
        Me.UuuuTableAdapter.ClearBeforeFill = True
        '
        'UuuuuTableAdapter
        '
        Me.UuuuuTableAdapter.ClearBeforeFill = True
        '
        'EnterTableAdapter
        '
        Me.EnterTableAdapter.ClearBeforeFill = True
        '
        'DaltelinTableAdapter1
        '
        Me.DaltelinTableAdapter1.ClearBeforeFill = True
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        'Timer3
        '
        '
        'Timer4
        '
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(900, 600)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.WebBrowser1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(892, 574)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "الموقع"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Controls.Add(Me.DataGridView2)
        Me.TabPage2.Controls.Add(Me.RegistrDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(892, 574)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "الحضور"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.NoruserTextBox)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.NorpassTextBox)
        Me.GroupBox2.Controls.Add(Me.SaveCheckBox)
        Me.GroupBox2.Location = New System.Drawing.Point(600, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 130)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.Text = "بيانات الدخول"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(180, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "اسم المستخدم"
        '
        'NoruserTextBox
        '
        Me.NoruserTextBox.Location = New System.Drawing.Point(15, 25)
        Me.NoruserTextBox.Name = "NoruserTextBox"
        Me.NoruserTextBox.Size = New System.Drawing.Size(160, 20)
        Me.NoruserTextBox.TabIndex = 1
        Me.NoruserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DaltelinBindingSource, "noruser", True))
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(180, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "كلمة المرور"
        '
        'NorpassTextBox
        '
        Me.NorpassTextBox.Location = New System.Drawing.Point(15, 55)
        Me.NorpassTextBox.Name = "NorpassTextBox"
        Me.NorpassTextBox.Size = New System.Drawing.Size(160, 20)
        Me.NorpassTextBox.TabIndex = 3
        Me.NorpassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DaltelinBindingSource, "norpass", True))
        Me.NorpassTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'SaveCheckBox
        '
        Me.SaveCheckBox.Location = New System.Drawing.Point(15, 88)
        Me.SaveCheckBox.Name = "SaveCheckBox"
        Me.SaveCheckBox.Size = New System.Drawing.Size(160, 20)
        Me.SaveCheckBox.TabIndex = 4
        Me.SaveCheckBox.Text = "حفظ بيانات الدخول"
        Me.SaveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DaltelinBindingSource, "save", True))
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(10, 150)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(870, 415)
        Me.WebBrowser1.TabIndex = 1
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        '
        'DataGridView1
        '
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.Name1DataGridViewTextBoxColumn, Me.Name2DataGridViewTextBoxColumn})
        Me.DataGridView1.Location = New System.Drawing.Point(600, 10)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(280, 250)
        Me.DataGridView1.TabIndex = 0
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.DataSource = Me.EnterBindingSource1
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "الرقم"
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        '
        'Name1DataGridViewTextBoxColumn
        '
        Me.Name1DataGridViewTextBoxColumn.Name = "Name1DataGridViewTextBoxColumn"
        Me.Name1DataGridViewTextBoxColumn.HeaderText = "الاسم"
        Me.Name1DataGridViewTextBoxColumn.DataPropertyName = "Name1"
        '
        'Name2DataGridViewTextBoxColumn
        '
        Me.Name2DataGridViewTextBoxColumn.Name = "Name2DataGridViewTextBoxColumn"
        Me.Name2DataGridViewTextBoxColumn.HeaderText = "الاسم الثاني"
        Me.Name2DataGridViewTextBoxColumn.DataPropertyName = "name2"
        '
        'DataGridView2
        '
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.DataGridView2.Location = New System.Drawing.Point(10, 10)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(580, 250)
        Me.DataGridView2.TabIndex = 1
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.DataSource = Me.UuuuBindingSource
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "تحديد"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.HeaderText = "الرقم"
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "item_id"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.HeaderText = "البيان"
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "List"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.HeaderText = "التاريخ"
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "dateenter"
        '
        'RegistrDataGridView
        '
        Me.RegistrDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.serial, Me.STNAMEDataGridViewTextBoxColumn, Me.qesm, Me.school, Me.Column1, Me.Column2, Me.EnterDataGridViewTextBoxColumn})
        Me.RegistrDataGridView.Location = New System.Drawing.Point(10, 270)
        Me.RegistrDataGridView.Name = "RegistrDataGridView"
        Me.RegistrDataGridView.Size = New System.Drawing.Size(870, 295)
        Me.RegistrDataGridView.TabIndex = 2
        Me.RegistrDataGridView.AllowUserToAddRows = False
        '
        'serial
        '
        Me.serial.Name = "serial"
        Me.serial.HeaderText = "الرقم"
        '
        'STNAMEDataGridViewTextBoxColumn
        '
        Me.STNAMEDataGridViewTextBoxColumn.Name = "STNAMEDataGridViewTextBoxColumn"
        Me.STNAMEDataGridViewTextBoxColumn.HeaderText = "الاسم"
        '
        'qesm
        '
        Me.qesm.Name = "qesm"
        Me.qesm.HeaderText = "القسم"
        '
        'school
        '
        Me.school.Name = "school"
        Me.school.HeaderText = "المدرسة"
        '
        'Column1
        '
        Me.Column1.Name = "Column1"
        Me.Column1.HeaderText = "الدخول"
        '
        'Column2
        '
        Me.Column2.Name = "Column2"
        Me.Column2.HeaderText = "الخروج"
        '
        'EnterDataGridViewTextBoxColumn
        '
        Me.EnterDataGridViewTextBoxColumn.Name = "EnterDataGridViewTextBoxColumn"
        Me.EnterDataGridViewTextBoxColumn.HeaderText = "الحضور"
        '
        'daltelin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "daltelin"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "حضور الموقع"
        CType(Me.RegistrDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.UuuuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DaltelinBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnterBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet65, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
