<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim ColorBlend1 As club.cBlendItems = New club.cBlendItems()
        Me.ST_NUMTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.STDATABindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet2 = New club.clubDataSet2()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.STDATABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet1 = New club.clubDataSet1()
        Me.ST_DATATableAdapter = New club.clubDataSet1TableAdapters.ST_DATATableAdapter()
        Me.ST_DATATableAdapter1 = New club.clubDataSet2TableAdapters.ST_DATATableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.STNUMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.name1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchoolDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MobailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GLabel2 = New club.gLabel()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.STDATABindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.STDATABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ST_NUMTextBox
        '
        Me.ST_NUMTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ST_NUMTextBox.BackColor = System.Drawing.Color.White
        Me.ST_NUMTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ST_NUMTextBox.ForeColor = System.Drawing.Color.Black
        Me.ST_NUMTextBox.Location = New System.Drawing.Point(250, 20)
        Me.ST_NUMTextBox.Name = "ST_NUMTextBox"
        Me.ST_NUMTextBox.Size = New System.Drawing.Size(236, 26)
        Me.ST_NUMTextBox.TabIndex = 7
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"رقم التلميذ", "اسم التلميذ"})
        Me.ComboBox1.Location = New System.Drawing.Point(85, 20)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(159, 28)
        Me.ComboBox1.TabIndex = 9
        Me.ComboBox1.Text = "رقم التلميذ"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.STNUMDataGridViewTextBoxColumn, Me.STNAMEDataGridViewTextBoxColumn, Me.name1, Me.SchoolDataGridViewTextBoxColumn, Me.MobailDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.STDATABindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(6, 65)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(700, 270)
        Me.DataGridView1.TabIndex = 10
        '
        'STDATABindingSource1
        '
        Me.STDATABindingSource1.DataMember = "ST_DATA"
        Me.STDATABindingSource1.DataSource = Me.ClubDataSet2
        '
        'ClubDataSet2
        '
        Me.ClubDataSet2.DataSetName = "clubDataSet2"
        Me.ClubDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(492, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 32)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "بحث"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'STDATABindingSource
        '
        Me.STDATABindingSource.DataMember = "ST_DATA"
        Me.STDATABindingSource.DataSource = Me.ClubDataSet1
        '
        'ClubDataSet1
        '
        Me.ClubDataSet1.DataSetName = "clubDataSet1"
        Me.ClubDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ST_DATATableAdapter
        '
        Me.ST_DATATableAdapter.ClearBeforeFill = True
        '
        'ST_DATATableAdapter1
        '
        Me.ST_DATATableAdapter1.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(247, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(292, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "إضافة ... "
        '
        'STNUMDataGridViewTextBoxColumn
        '
        Me.STNUMDataGridViewTextBoxColumn.DataPropertyName = "ST_NUM"
        Me.STNUMDataGridViewTextBoxColumn.Frozen = True
        Me.STNUMDataGridViewTextBoxColumn.HeaderText = "رقم التلميذ"
        Me.STNUMDataGridViewTextBoxColumn.Name = "STNUMDataGridViewTextBoxColumn"
        Me.STNUMDataGridViewTextBoxColumn.ReadOnly = True
        Me.STNUMDataGridViewTextBoxColumn.Width = 120
        '
        'STNAMEDataGridViewTextBoxColumn
        '
        Me.STNAMEDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.STNAMEDataGridViewTextBoxColumn.DataPropertyName = "ST_NAME"
        Me.STNAMEDataGridViewTextBoxColumn.HeaderText = "اسم التلميذ"
        Me.STNAMEDataGridViewTextBoxColumn.Name = "STNAMEDataGridViewTextBoxColumn"
        Me.STNAMEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'name1
        '
        Me.name1.DataPropertyName = "name1"
        Me.name1.HeaderText = "اسم ولي الأمر"
        Me.name1.Name = "name1"
        Me.name1.ReadOnly = True
        '
        'SchoolDataGridViewTextBoxColumn
        '
        Me.SchoolDataGridViewTextBoxColumn.DataPropertyName = "school"
        Me.SchoolDataGridViewTextBoxColumn.HeaderText = "المدرسة"
        Me.SchoolDataGridViewTextBoxColumn.Name = "SchoolDataGridViewTextBoxColumn"
        Me.SchoolDataGridViewTextBoxColumn.ReadOnly = True
        Me.SchoolDataGridViewTextBoxColumn.Width = 60
        '
        'MobailDataGridViewTextBoxColumn
        '
        Me.MobailDataGridViewTextBoxColumn.DataPropertyName = "mobail"
        Me.MobailDataGridViewTextBoxColumn.HeaderText = "رقم الهاتف"
        Me.MobailDataGridViewTextBoxColumn.Name = "MobailDataGridViewTextBoxColumn"
        Me.MobailDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GLabel2
        '
        Me.GLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GLabel2.BorderWidth = 1.0!
        Me.GLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.GLabel2.ForeColor = System.Drawing.Color.White
        ColorBlend1.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        ColorBlend1.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.GLabel2.ForeColorBlend = ColorBlend1
        Me.GLabel2.Glow = 2
        Me.GLabel2.GlowColor = System.Drawing.Color.CornflowerBlue
        Me.GLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GLabel2.Location = New System.Drawing.Point(12, 16)
        Me.GLabel2.MouseOver = False
        Me.GLabel2.Name = "GLabel2"
        Me.GLabel2.Pulse = True
        Me.GLabel2.PulseSpeed = 25
        Me.GLabel2.ShadowColor = System.Drawing.Color.Black
        Me.GLabel2.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.GLabel2.ShadowState = True
        Me.GLabel2.Size = New System.Drawing.Size(67, 40)
        Me.GLabel2.TabIndex = 8
        Me.GLabel2.Text = "رقم المجموعه"
        Me.GLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(707, 340)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ST_NUMTextBox)
        Me.Controls.Add(Me.GLabel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form5"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إضافة ..."
        Me.TopMost = True
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.STDATABindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.STDATABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ST_NUMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GLabel2 As club.gLabel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ClubDataSet1 As club.clubDataSet1
    Friend WithEvents STDATABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ST_DATATableAdapter As club.clubDataSet1TableAdapters.ST_DATATableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ClubDataSet2 As club.clubDataSet2
    Friend WithEvents STDATABindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ST_DATATableAdapter1 As club.clubDataSet2TableAdapters.ST_DATATableAdapter
    Friend WithEvents AlsafDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents STNUMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents name1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchoolDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MobailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
