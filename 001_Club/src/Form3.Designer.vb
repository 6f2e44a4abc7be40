<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.Label1 = New club.gLabel()
        Me.Label3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GLabel7 = New club.gLabel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GLabel3 = New club.gLabel()
        Me.GLabel5 = New club.gLabel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Messeg3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsernameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimetaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupComboBox = New System.Windows.Forms.ComboBox()
        Me.MemberNameComboBox = New System.Windows.Forms.ComboBox()
        Me.MembersCheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.NumbersTextBox = New System.Windows.Forms.TextBox()
        Me.ParamTextBox = New System.Windows.Forms.TextBox()
        Me.MessageTextBox = New System.Windows.Forms.TextBox()
        Me.SendButton = New System.Windows.Forms.Button()
        Me.SentCountLabel = New System.Windows.Forms.Label()
        Me.SmsCountLabel = New System.Windows.Forms.Label()
        Me.CharCountLabel = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.SettingsDataGridView = New System.Windows.Forms.DataGridView()
        Me.SmsControl1 = New SmsControl.SmsControl()
        Me.nameComboBox = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.ClubDataSet61 = New club.clubDataSet61()
        Me.Finger1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Finger1TableAdapter = New club.clubDataSet61TableAdapters.finger1TableAdapter()
        Me.TableAdapterManager = New club.clubDataSet61TableAdapters.TableAdapterManager()
        Me.VarzeshReportViewer = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Finger1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(20, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(420, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "اسم النادى"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(460, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.ReadOnly = True
        Me.Label3.Size = New System.Drawing.Size(200, 20)
        Me.Label3.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(680, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 20)
        Me.Label2.TabIndex = 2
        '
        'GLabel7
        '
        Me.GLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.GLabel7.ForeColor = System.Drawing.Color.Yellow
        Me.GLabel7.Location = New System.Drawing.Point(20, 55)
        Me.GLabel7.Name = "GLabel7"
        Me.GLabel7.Size = New System.Drawing.Size(420, 35)
        Me.GLabel7.TabIndex = 3
        Me.GLabel7.Text = "Welcome - اهلا وسهلا"
        Me.GLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(460, 60)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(200, 20)
        Me.TextBox2.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(680, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(200, 20)
        Me.Label10.TabIndex = 5
        '
        'GLabel3
        '
        Me.GLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GLabel3.ForeColor = System.Drawing.Color.White
        Me.GLabel3.Location = New System.Drawing.Point(20, 100)
        Me.GLabel3.Name = "GLabel3"
        Me.GLabel3.Size = New System.Drawing.Size(200, 30)
        Me.GLabel3.TabIndex = 6
        '
        'GLabel5
        '
        Me.GLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GLabel5.ForeColor = System.Drawing.Color.White
        Me.GLabel5.Location = New System.Drawing.Point(240, 100)
        Me.GLabel5.Name = "GLabel5"
        Me.GLabel5.Size = New System.Drawing.Size(420, 30)
        Me.GLabel5.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(460, 440)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(200, 20)
        Me.Label9.TabIndex = 8
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Messeg3DataGridViewTextBoxColumn, Me.UsernameDataGridViewTextBoxColumn, Me.TimetaDataGridViewTextBoxColumn})
        Me.DataGridView1.Location = New System.Drawing.Point(20, 150)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(420, 200)
        Me.DataGridView1.TabIndex = 9
        '
        'Messeg3DataGridViewTextBoxColumn
        '
        Me.Messeg3DataGridViewTextBoxColumn.HeaderText = "الرسالة"
        Me.Messeg3DataGridViewTextBoxColumn.Name = "Messeg3DataGridViewTextBoxColumn"
        Me.Messeg3DataGridViewTextBoxColumn.Width = 180
        '
        'UsernameDataGridViewTextBoxColumn
        '
        Me.UsernameDataGridViewTextBoxColumn.HeaderText = "اسم المستخدم"
        Me.UsernameDataGridViewTextBoxColumn.Name = "UsernameDataGridViewTextBoxColumn"
        '
        'TimetaDataGridViewTextBoxColumn
        '
        Me.TimetaDataGridViewTextBoxColumn.HeaderText = "الوقت"
        Me.TimetaDataGridViewTextBoxColumn.Name = "TimetaDataGridViewTextBoxColumn"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(20, 355)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(420, 15)
        Me.ProgressBar1.TabIndex = 10
        '
        'GroupComboBox
        '
        Me.GroupComboBox.FormattingEnabled = True
        Me.GroupComboBox.Location = New System.Drawing.Point(460, 150)
        Me.GroupComboBox.Name = "GroupComboBox"
        Me.GroupComboBox.Size = New System.Drawing.Size(200, 21)
        Me.GroupComboBox.TabIndex = 11
        '
        'MemberNameComboBox
        '
        Me.MemberNameComboBox.FormattingEnabled = True
        Me.MemberNameComboBox.Location = New System.Drawing.Point(680, 150)
        Me.MemberNameComboBox.Name = "MemberNameComboBox"
        Me.MemberNameComboBox.Size = New System.Drawing.Size(200, 21)
        Me.MemberNameComboBox.TabIndex = 12
        '
        'MembersCheckedListBox
        '
        Me.MembersCheckedListBox.FormattingEnabled = True
        Me.MembersCheckedListBox.Location = New System.Drawing.Point(460, 180)
        Me.MembersCheckedListBox.Name = "MembersCheckedListBox"
        Me.MembersCheckedListBox.Size = New System.Drawing.Size(200, 124)
        Me.MembersCheckedListBox.TabIndex = 13
        '
        'NumbersTextBox
        '
        Me.NumbersTextBox.Location = New System.Drawing.Point(680, 180)
        Me.NumbersTextBox.Name = "NumbersTextBox"
        Me.NumbersTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NumbersTextBox.TabIndex = 14
        '
        'ParamTextBox
        '
        Me.ParamTextBox.Location = New System.Drawing.Point(680, 210)
        Me.ParamTextBox.Name = "ParamTextBox"
        Me.ParamTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ParamTextBox.TabIndex = 15
        '
        'MessageTextBox
        '
        Me.MessageTextBox.Location = New System.Drawing.Point(680, 240)
        Me.MessageTextBox.MaxLength = 484
        Me.MessageTextBox.Multiline = True
        Me.MessageTextBox.Name = "MessageTextBox"
        Me.MessageTextBox.Size = New System.Drawing.Size(200, 64)
        Me.MessageTextBox.TabIndex = 16
        '
        'SendButton
        '
        Me.SendButton.Location = New System.Drawing.Point(780, 315)
        Me.SendButton.Name = "SendButton"
        Me.SendButton.Size = New System.Drawing.Size(100, 28)
        Me.SendButton.TabIndex = 17
        Me.SendButton.Text = "إرسال"
        Me.SendButton.UseVisualStyleBackColor = True
        '
        'SentCountLabel
        '
        Me.SentCountLabel.ForeColor = System.Drawing.Color.White
        Me.SentCountLabel.Location = New System.Drawing.Point(680, 320)
        Me.SentCountLabel.Name = "SentCountLabel"
        Me.SentCountLabel.Size = New System.Drawing.Size(90, 20)
        Me.SentCountLabel.TabIndex = 18
        Me.SentCountLabel.Text = "0"
        '
        'SmsCountLabel
        '
        Me.SmsCountLabel.ForeColor = System.Drawing.Color.White
        Me.SmsCountLabel.Location = New System.Drawing.Point(460, 320)
        Me.SmsCountLabel.Name = "SmsCountLabel"
        Me.SmsCountLabel.Size = New System.Drawing.Size(60, 20)
        Me.SmsCountLabel.TabIndex = 19
        Me.SmsCountLabel.Text = "0"
        '
        'CharCountLabel
        '
        Me.CharCountLabel.ForeColor = System.Drawing.Color.White
        Me.CharCountLabel.Location = New System.Drawing.Point(530, 320)
        Me.CharCountLabel.Name = "CharCountLabel"
        Me.CharCountLabel.Size = New System.Drawing.Size(60, 20)
        Me.CharCountLabel.TabIndex = 20
        Me.CharCountLabel.Text = "0"
        '
        'StatusLabel
        '
        Me.StatusLabel.ForeColor = System.Drawing.Color.White
        Me.StatusLabel.Location = New System.Drawing.Point(600, 320)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(70, 20)
        Me.StatusLabel.TabIndex = 21
        '
        'SettingsDataGridView
        '
        Me.SettingsDataGridView.AllowUserToAddRows = False
        Me.SettingsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SettingsDataGridView.Location = New System.Drawing.Point(460, 350)
        Me.SettingsDataGridView.Name = "SettingsDataGridView"
        Me.SettingsDataGridView.ReadOnly = True
        Me.SettingsDataGridView.Size = New System.Drawing.Size(420, 80)
        Me.SettingsDataGridView.TabIndex = 22
        '
        'SmsControl1
        '
        '
        'nameComboBox
        '
        Me.nameComboBox.FormattingEnabled = True
        Me.nameComboBox.Location = New System.Drawing.Point(20, 440)
        Me.nameComboBox.Name = "nameComboBox"
        Me.nameComboBox.Size = New System.Drawing.Size(200, 21)
        Me.nameComboBox.TabIndex = 23
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(240, 440)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 24
        '
        'ClubDataSet61
        '
        Me.ClubDataSet61.DataSetName = "clubDataSet61"
        Me.ClubDataSet61.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Finger1BindingSource
        '
        Me.Finger1BindingSource.DataMember = "finger1"
        Me.Finger1BindingSource.DataSource = Me.ClubDataSet61
        '
        'Finger1TableAdapter
        '
        Me.Finger1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = club.clubDataSet61TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'VarzeshReportViewer
        '
        Me.VarzeshReportViewer.Location = New System.Drawing.Point(20, 470)
        Me.VarzeshReportViewer.Name = "VarzeshReportViewer"
        Me.VarzeshReportViewer.Size = New System.Drawing.Size(860, 160)
        Me.VarzeshReportViewer.TabIndex = 25
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Location = New System.Drawing.Point(20, 470)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(100, 30)
        Me.ReportViewer1.TabIndex = 26
        Me.ReportViewer1.Visible = False
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Location = New System.Drawing.Point(20, 470)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(100, 30)
        Me.ReportViewer2.TabIndex = 27
        Me.ReportViewer2.Visible = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(900, 640)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GLabel7)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GLabel3)
        Me.Controls.Add(Me.GLabel5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupComboBox)
        Me.Controls.Add(Me.MemberNameComboBox)
        Me.Controls.Add(Me.MembersCheckedListBox)
        Me.Controls.Add(Me.NumbersTextBox)
        Me.Controls.Add(Me.ParamTextBox)
        Me.Controls.Add(Me.MessageTextBox)
        Me.Controls.Add(Me.SendButton)
        Me.Controls.Add(Me.SentCountLabel)
        Me.Controls.Add(Me.SmsCountLabel)
        Me.Controls.Add(Me.CharCountLabel)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.SettingsDataGridView)
        Me.Controls.Add(Me.nameComboBox)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.VarzeshReportViewer)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Name = "Form3"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Finger1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GLabel7 As club.gLabel
    Friend WithEvents GLabel5 As club.gLabel
    Friend WithEvents GLabel3 As club.gLabel
    Friend WithEvents Label1 As club.gLabel
    Friend WithEvents GroupComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MemberNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MembersCheckedListBox As System.Windows.Forms.CheckedListBox
    Friend WithEvents NumbersTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParamTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MessageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SendButton As System.Windows.Forms.Button
    Friend WithEvents SentCountLabel As System.Windows.Forms.Label
    Friend WithEvents SmsCountLabel As System.Windows.Forms.Label
    Friend WithEvents CharCountLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents SettingsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SmsControl1 As SmsControl.SmsControl
    Friend WithEvents nameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents VarzeshReportViewer As Microsoft.Reporting.WinForms.ReportViewer
End Class
