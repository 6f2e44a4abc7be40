<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class C_Form6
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim CBlendItems1 As cBlendItems = New cBlendItems()
        Dim CBlendItems2 As cBlendItems = New cBlendItems()
        Me.classBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.clubDataSet47 = New club.clubDataSet47()
        Me.Reg_MBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.clubDataSet45_ = New club.clubDataSet45_()
        Me.date2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.clubDataSet44_ = New club.clubDataSet44_()
        Me.datenameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.clubDataSet43_ = New club.clubDataSet43_()
        Me.gggggggBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.clubDataSet42_ = New club.clubDataSet42_()
        Me.ST_DATABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.clubDataSet41_ = New club.clubDataSet41_()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ST_DATATableAdapter = New club.clubDataSet41_TableAdapters.ST_DATATableAdapter()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.GLabel1 = New gLabel()
        Me.GLabel2 = New gLabel()
        Me.gggggggTableAdapter = New club.clubDataSet42_TableAdapters.gggggggTableAdapter()
        Me.datenameTableAdapter = New club.clubDataSet43_TableAdapters.datenameTableAdapter()
        Me.date2TableAdapter = New club.clubDataSet44_TableAdapters.date2TableAdapter()
        Me.Reg_MTableAdapter = New club.clubDataSet45_TableAdapters.Reg_MTableAdapter()
        Me.classTableAdapter = New club.clubDataSet47TableAdapters.classTableAdapter()
        CType(Me.classBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reg_MBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet45_, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.date2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet44_, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datenameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet43_, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gggggggBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet42_, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ST_DATABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet41_, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'classBindingSource
        '
        Me.classBindingSource.DataMember = "class"
        Me.classBindingSource.DataSource = Me.clubDataSet47
        '
        'clubDataSet47
        '
        Me.clubDataSet47.DataSetName = "clubDataSet47"
        Me.clubDataSet47.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Reg_MBindingSource
        '
        Me.Reg_MBindingSource.DataMember = "Reg_M"
        Me.Reg_MBindingSource.DataSource = Me.clubDataSet45_
        '
        'clubDataSet45_
        '
        Me.clubDataSet45_.DataSetName = "clubDataSet45_"
        Me.clubDataSet45_.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'date2BindingSource
        '
        Me.date2BindingSource.DataMember = "date2"
        Me.date2BindingSource.DataSource = Me.clubDataSet44_
        '
        'clubDataSet44_
        '
        Me.clubDataSet44_.DataSetName = "clubDataSet44_"
        Me.clubDataSet44_.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'datenameBindingSource
        '
        Me.datenameBindingSource.DataMember = "datename"
        Me.datenameBindingSource.DataSource = Me.clubDataSet43_
        '
        'clubDataSet43_
        '
        Me.clubDataSet43_.DataSetName = "clubDataSet43_"
        Me.clubDataSet43_.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gggggggBindingSource
        '
        Me.gggggggBindingSource.DataMember = "ggggggg"
        Me.gggggggBindingSource.DataSource = Me.clubDataSet42_
        '
        'clubDataSet42_
        '
        Me.clubDataSet42_.DataSetName = "clubDataSet42_"
        Me.clubDataSet42_.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ST_DATABindingSource
        '
        Me.ST_DATABindingSource.DataMember = "ST_DATA"
        Me.ST_DATABindingSource.DataSource = Me.clubDataSet41_
        '
        'clubDataSet41_
        '
        Me.clubDataSet41_.DataSetName = "clubDataSet41_"
        Me.clubDataSet41_.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(11, 111)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 59)
        Me.Label2.TabIndex = 8
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.Color.Gainsboro
        Me.Button6.Image = My.Resources.Resources.print
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(1, 8)
        Me.Button6.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(79, 51)
        Me.Button6.TabIndex = 65
        Me.Button6.TabStop = False
        Me.Button6.Text = "عرض"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.CustomFormat = "yyyy/MM/dd"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(90, 21)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.RightToLeftLayout = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(168, 33)
        Me.DateTimePicker1.TabIndex = 66
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker2.CalendarFont = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.CustomFormat = "yyyy/MM/dd"
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(312, 21)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.RightToLeftLayout = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(174, 33)
        Me.DateTimePicker2.TabIndex = 69
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"كشف حصر هويه الطلاب الجدد", "الجدول الامتحاني", "Report 6", "جلسات المهارات والقدرات مع الدكتور"})
        Me.ComboBox1.Location = New System.Drawing.Point(527, 21)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(294, 36)
        Me.ComboBox1.TabIndex = 71
        '
        'ST_DATATableAdapter
        '
        Me.ST_DATATableAdapter.ClearBeforeFill = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(0, 4)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(839, 593)
        Me.TabControl1.TabIndex = 72
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ReportViewer1)
        Me.TabPage1.Controls.Add(Me.DateTimePicker2)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.GLabel1)
        Me.TabPage1.Controls.Add(Me.DateTimePicker1)
        Me.TabPage1.Controls.Add(Me.GLabel2)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.TabPage1.Size = New System.Drawing.Size(831, 567)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "التقارير"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer1.AutoSize = True
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.classBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.jadwel.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(1, 74)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(822, 490)
        Me.ReportViewer1.TabIndex = 70
        '
        'GLabel1
        '
        Me.GLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GLabel1.BorderWidth = 1.0!
        Me.GLabel1.Font = New System.Drawing.Font("Arial", 18.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GLabel1.ForeColor = System.Drawing.Color.White
        CBlendItems1.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        CBlendItems1.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.GLabel1.ForeColorBlend = CBlendItems1
        Me.GLabel1.Glow = 2
        Me.GLabel1.GlowColor = System.Drawing.Color.CornflowerBlue
        Me.GLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GLabel1.Location = New System.Drawing.Point(265, 19)
        Me.GLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.GLabel1.MouseOver = False
        Me.GLabel1.Name = "GLabel1"
        Me.GLabel1.Pulse = True
        Me.GLabel1.PulseSpeed = 25
        Me.GLabel1.ShadowColor = System.Drawing.Color.Black
        Me.GLabel1.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.GLabel1.ShadowState = True
        Me.GLabel1.Size = New System.Drawing.Size(41, 40)
        Me.GLabel1.TabIndex = 68
        Me.GLabel1.Text = "إلى"
        Me.GLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GLabel2
        '
        Me.GLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GLabel2.BorderWidth = 1.0!
        Me.GLabel2.Font = New System.Drawing.Font("Arial", 18.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GLabel2.ForeColor = System.Drawing.Color.White
        CBlendItems2.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        CBlendItems2.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.GLabel2.ForeColorBlend = CBlendItems2
        Me.GLabel2.Glow = 2
        Me.GLabel2.GlowColor = System.Drawing.Color.CornflowerBlue
        Me.GLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GLabel2.Location = New System.Drawing.Point(486, 19)
        Me.GLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.GLabel2.MouseOver = False
        Me.GLabel2.Name = "GLabel2"
        Me.GLabel2.Pulse = True
        Me.GLabel2.PulseSpeed = 25
        Me.GLabel2.ShadowColor = System.Drawing.Color.Black
        Me.GLabel2.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.GLabel2.ShadowState = True
        Me.GLabel2.Size = New System.Drawing.Size(41, 40)
        Me.GLabel2.TabIndex = 67
        Me.GLabel2.Text = "من"
        Me.GLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gggggggTableAdapter
        '
        Me.gggggggTableAdapter.ClearBeforeFill = True
        '
        'datenameTableAdapter
        '
        Me.datenameTableAdapter.ClearBeforeFill = True
        '
        'date2TableAdapter
        '
        Me.date2TableAdapter.ClearBeforeFill = True
        '
        'Reg_MTableAdapter
        '
        Me.Reg_MTableAdapter.ClearBeforeFill = True
        '
        'classTableAdapter
        '
        Me.classTableAdapter.ClearBeforeFill = True
        '
        'C_Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(845, 599)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Name = "C_Form6"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "التقارير"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.classBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Reg_MBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet45_, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.date2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet44_, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datenameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet43_, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gggggggBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet42_, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ST_DATABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet41_, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GLabel2 As gLabel
    Friend WithEvents GLabel1 As gLabel
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ST_DATABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet41_ As club.clubDataSet41_
    Friend WithEvents ST_DATATableAdapter As club.clubDataSet41_TableAdapters.ST_DATATableAdapter
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents gggggggBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet42_ As club.clubDataSet42_
    Friend WithEvents gggggggTableAdapter As club.clubDataSet42_TableAdapters.gggggggTableAdapter
    Friend WithEvents datenameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet43_ As club.clubDataSet43_
    Friend WithEvents datenameTableAdapter As club.clubDataSet43_TableAdapters.datenameTableAdapter
    Friend WithEvents date2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet44_ As club.clubDataSet44_
    Friend WithEvents date2TableAdapter As club.clubDataSet44_TableAdapters.date2TableAdapter
    Friend WithEvents Reg_MBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet45_ As club.clubDataSet45_
    Friend WithEvents Reg_MTableAdapter As club.clubDataSet45_TableAdapters.Reg_MTableAdapter
    Friend WithEvents classBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet47 As club.clubDataSet47
    Friend WithEvents classTableAdapter As club.clubDataSet47TableAdapters.classTableAdapter
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
