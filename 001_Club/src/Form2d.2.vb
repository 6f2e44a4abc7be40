Partial Public Class Form2d
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2d))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim CBlendItems1 As cBlendItems = New cBlendItems()
        Dim CBlendItems2 As cBlendItems = New cBlendItems()
        Dim CBlendItems3 As cBlendItems = New cBlendItems()
        Dim CBlendItems4 As cBlendItems = New cBlendItems()
        Dim CBlendItems5 As cBlendItems = New cBlendItems()
        Dim CBlendItems6 As cBlendItems = New cBlendItems()
        Dim CBlendItems7 As cBlendItems = New cBlendItems()
        Dim CBlendItems8 As cBlendItems = New cBlendItems()
        Dim CBlendItems9 As cBlendItems = New cBlendItems()
        Dim CBlendItems10 As cBlendItems = New cBlendItems()
        Dim CBlendItems11 As cBlendItems = New cBlendItems()
        Dim CBlendItems12 As cBlendItems = New cBlendItems()
        Dim CBlendItems13 As cBlendItems = New cBlendItems()
        Dim CBlendItems14 As cBlendItems = New cBlendItems()
        Dim CBlendItems15 As cBlendItems = New cBlendItems()
        Dim CBlendItems16 As cBlendItems = New cBlendItems()
        Dim CBlendItems17 As cBlendItems = New cBlendItems()
        Dim CBlendItems18 As cBlendItems = New cBlendItems()
        Dim CBlendItems19 As cBlendItems = New cBlendItems()
        Dim CBlendItems20 As cBlendItems = New cBlendItems()
        Me.MokalfatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.clubDataSet42 = New clubDataSet42()
        Me.cmbSearchField = New System.Windows.Forms.ComboBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New gLabel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.MokalfatTableAdapter = New club.clubDataSet42TableAdapters.MokalfatTableAdapter()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.EventLog1 = New System.Diagnostics.EventLog()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.gLabel1 = New gLabel()
        Me.gLabel2 = New gLabel()
        Me.gLabel3 = New gLabel()
        Me.gLabel4 = New gLabel()
        Me.gLabel5 = New gLabel()
        Me.gLabel6 = New gLabel()
        Me.gLabel7 = New gLabel()
        Me.gLabel8 = New gLabel()
        Me.gLabel9 = New gLabel()
        Me.gLabel10 = New gLabel()
        Me.gLabel11 = New gLabel()
        Me.gLabel12 = New gLabel()
        Me.gLabel13 = New gLabel()
        Me.gLabel14 = New gLabel()
        Me.gLabel15 = New gLabel()
        Me.gLabel16 = New gLabel()
        Me.gLabel17 = New gLabel()
        Me.gLabel18 = New gLabel()
        Me.gLabel19 = New gLabel()
        Me.gLabel20 = New gLabel()
        CType(Me.MokalfatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventLog1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MokalfatBindingSource
        '
        Me.MokalfatBindingSource.DataMember = "Mokalfat"
        Me.MokalfatBindingSource.DataSource = Me.clubDataSet42
        '
        'clubDataSet42
        '
        Me.clubDataSet42.DataSetName = "clubDataSet42"
        Me.clubDataSet42.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbSearchField
        '
        Me.cmbSearchField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbSearchField, "cmbSearchField")
        Me.cmbSearchField.FormattingEnabled = True
        Me.cmbSearchField.Items.AddRange(New Object() {resources.GetString("cmbSearchField.Items"), resources.GetString("cmbSearchField.Items1")})
        Me.cmbSearchField.Name = "cmbSearchField"
        Me.cmbSearchField.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBox1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox1.Name = "TextBox1"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox2.Name = "TextBox2"
        '
        'RadioButton2
        '
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'MokalfatTableAdapter
        '
        Me.MokalfatTableAdapter.ClearBeforeFill = True
        '
        'ProgressBar1
        '
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'ReportViewer1
        '
        resources.ApplyResources(Me.ReportViewer1, "ReportViewer1")
        Me.ReportViewer1.DocumentMapCollapsed = True
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.MokalfatBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.sms.rdlc"
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.TabStop = False
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'EventLog1
        '
        Me.EventLog1.SynchronizingObject = Me
        '
        'RadioButton1
        '
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.cmbSearchField)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'gLabel1
        '
        resources.ApplyResources(Me.gLabel1, "gLabel1")
        Me.gLabel1.BorderColor = System.Drawing.Color.DarkBlue
        Me.gLabel1.BorderWidth = 1.0!
        Me.gLabel1.ForeColor = System.Drawing.Color.Black
        CBlendItems1.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems1.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel1.ForeColorBlend = CBlendItems1
        Me.gLabel1.Glow = 2
        Me.gLabel1.GlowColor = System.Drawing.Color.Gold
        Me.gLabel1.GlowState = False
        Me.gLabel1.Name = "gLabel1"
        Me.gLabel1.Shadow = True
        Me.gLabel1.ShadowBlur = 25
        Me.gLabel1.ShadowColor = System.Drawing.Color.White
        Me.gLabel1.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel1.ShadowState = True
        '
        'gLabel2
        '
        resources.ApplyResources(Me.gLabel2, "gLabel2")
        Me.gLabel2.BorderColor = System.Drawing.Color.Gray
        Me.gLabel2.BorderWidth = 1.0!
        Me.gLabel2.ForeColor = System.Drawing.Color.Black
        CBlendItems2.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems2.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel2.ForeColorBlend = CBlendItems2
        Me.gLabel2.Glow = 2
        Me.gLabel2.GlowColor = System.Drawing.Color.Gold
        Me.gLabel2.GlowState = False
        Me.gLabel2.Name = "gLabel2"
        Me.gLabel2.Shadow = True
        Me.gLabel2.ShadowBlur = 25
        Me.gLabel2.ShadowColor = System.Drawing.Color.White
        Me.gLabel2.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel2.ShadowState = True
        '
        'gLabel3
        '
        resources.ApplyResources(Me.gLabel3, "gLabel3")
        Me.gLabel3.BorderColor = System.Drawing.Color.Gray
        Me.gLabel3.BorderWidth = 1.0!
        Me.gLabel3.ForeColor = System.Drawing.Color.RoyalBlue
        CBlendItems3.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems3.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel3.ForeColorBlend = CBlendItems3
        Me.gLabel3.Glow = 2
        Me.gLabel3.GlowColor = System.Drawing.Color.Yellow
        Me.gLabel3.GlowState = False
        Me.gLabel3.Name = "gLabel3"
        Me.gLabel3.Shadow = True
        Me.gLabel3.ShadowBlur = 25
        Me.gLabel3.ShadowColor = System.Drawing.Color.White
        Me.gLabel3.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel3.ShadowState = True
        '
        'gLabel4
        '
        resources.ApplyResources(Me.gLabel4, "gLabel4")
        Me.gLabel4.BorderWidth = 1.0!
        Me.gLabel4.ForeColor = System.Drawing.Color.RoyalBlue
        CBlendItems4.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems4.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel4.ForeColorBlend = CBlendItems4
        Me.gLabel4.Glow = 2
        Me.gLabel4.GlowColor = System.Drawing.Color.Yellow
        Me.gLabel4.GlowState = False
        Me.gLabel4.Name = "gLabel4"
        Me.gLabel4.Shadow = True
        Me.gLabel4.ShadowBlur = 25
        Me.gLabel4.ShadowColor = System.Drawing.Color.White
        Me.gLabel4.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel4.ShadowState = True
        '
        'gLabel5
        '
        resources.ApplyResources(Me.gLabel5, "gLabel5")
        Me.gLabel5.BorderColor = System.Drawing.Color.Silver
        Me.gLabel5.BorderWidth = 1.0!
        Me.gLabel5.ForeColor = System.Drawing.Color.Black
        CBlendItems5.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems5.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel5.ForeColorBlend = CBlendItems5
        Me.gLabel5.Glow = 2
        Me.gLabel5.GlowColor = System.Drawing.Color.Gold
        Me.gLabel5.GlowState = False
        Me.gLabel5.Name = "gLabel5"
        Me.gLabel5.Shadow = True
        Me.gLabel5.ShadowBlur = 25
        Me.gLabel5.ShadowColor = System.Drawing.Color.White
        Me.gLabel5.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel5.ShadowState = True
        '
        'gLabel6
        '
        resources.ApplyResources(Me.gLabel6, "gLabel6")
        Me.gLabel6.BorderColor = System.Drawing.Color.Silver
        Me.gLabel6.BorderWidth = 1.0!
        Me.gLabel6.ForeColor = System.Drawing.Color.RoyalBlue
        CBlendItems6.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems6.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel6.ForeColorBlend = CBlendItems6
        Me.gLabel6.Glow = 2
        Me.gLabel6.GlowColor = System.Drawing.Color.Yellow
        Me.gLabel6.GlowState = False
        Me.gLabel6.Name = "gLabel6"
        Me.gLabel6.Shadow = True
        Me.gLabel6.ShadowBlur = 25
        Me.gLabel6.ShadowColor = System.Drawing.Color.White
        Me.gLabel6.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel6.ShadowState = True
        '
        'gLabel7
        '
        resources.ApplyResources(Me.gLabel7, "gLabel7")
        Me.gLabel7.BorderColor = System.Drawing.Color.DimGray
        Me.gLabel7.BorderWidth = 1.0!
        Me.gLabel7.ForeColor = System.Drawing.Color.Black
        CBlendItems7.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems7.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel7.ForeColorBlend = CBlendItems7
        Me.gLabel7.Glow = 2
        Me.gLabel7.GlowColor = System.Drawing.Color.Gold
        Me.gLabel7.GlowState = False
        Me.gLabel7.Name = "gLabel7"
        Me.gLabel7.Shadow = True
        Me.gLabel7.ShadowBlur = 25
        Me.gLabel7.ShadowColor = System.Drawing.Color.White
        Me.gLabel7.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel7.ShadowState = True
        '
        'gLabel8
        '
        resources.ApplyResources(Me.gLabel8, "gLabel8")
        Me.gLabel8.BorderColor = System.Drawing.Color.DimGray
        Me.gLabel8.BorderWidth = 1.0!
        Me.gLabel8.ForeColor = System.Drawing.Color.RoyalBlue
        CBlendItems8.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems8.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel8.ForeColorBlend = CBlendItems8
        Me.gLabel8.Glow = 2
        Me.gLabel8.GlowColor = System.Drawing.Color.Yellow
        Me.gLabel8.GlowState = False
        Me.gLabel8.Name = "gLabel8"
        Me.gLabel8.Shadow = True
        Me.gLabel8.ShadowBlur = 25
        Me.gLabel8.ShadowColor = System.Drawing.Color.White
        Me.gLabel8.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel8.ShadowState = True
        '
        'gLabel9
        '
        resources.ApplyResources(Me.gLabel9, "gLabel9")
        Me.gLabel9.BorderColor = System.Drawing.Color.DarkBlue
        Me.gLabel9.BorderWidth = 1.0!
        Me.gLabel9.ForeColor = System.Drawing.Color.Black
        CBlendItems9.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems9.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel9.ForeColorBlend = CBlendItems9
        Me.gLabel9.Glow = 2
        Me.gLabel9.GlowColor = System.Drawing.Color.Gold
        Me.gLabel9.GlowState = False
        Me.gLabel9.Name = "gLabel9"
        Me.gLabel9.Shadow = True
        Me.gLabel9.ShadowBlur = 25
        Me.gLabel9.ShadowColor = System.Drawing.Color.White
        Me.gLabel9.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel9.ShadowState = True
        '
        'gLabel10
        '
        resources.ApplyResources(Me.gLabel10, "gLabel10")
        Me.gLabel10.BorderColor = System.Drawing.Color.DarkBlue
        Me.gLabel10.BorderWidth = 1.0!
        Me.gLabel10.ForeColor = System.Drawing.Color.RoyalBlue
        CBlendItems10.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems10.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel10.ForeColorBlend = CBlendItems10
        Me.gLabel10.Glow = 2
        Me.gLabel10.GlowColor = System.Drawing.Color.Yellow
        Me.gLabel10.GlowState = False
        Me.gLabel10.Name = "gLabel10"
        Me.gLabel10.Shadow = True
        Me.gLabel10.ShadowBlur = 25
        Me.gLabel10.ShadowColor = System.Drawing.Color.White
        Me.gLabel10.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel10.ShadowState = True
        '
        'gLabel11
        '
        Me.gLabel11.BorderWidth = 1.0!
        resources.ApplyResources(Me.gLabel11, "gLabel11")
        Me.gLabel11.ForeColor = System.Drawing.Color.Black
        CBlendItems11.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems11.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel11.ForeColorBlend = CBlendItems11
        Me.gLabel11.Glow = 2
        Me.gLabel11.GlowColor = System.Drawing.Color.Gold
        Me.gLabel11.GlowState = False
        Me.gLabel11.Name = "gLabel11"
        Me.gLabel11.Shadow = True
        Me.gLabel11.ShadowBlur = 25
        Me.gLabel11.ShadowColor = System.Drawing.Color.White
        Me.gLabel11.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel11.ShadowState = True
        '
        'gLabel12
        '
        Me.gLabel12.BorderWidth = 1.0!
        resources.ApplyResources(Me.gLabel12, "gLabel12")
        Me.gLabel12.ForeColor = System.Drawing.Color.Black
        CBlendItems12.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems12.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel12.ForeColorBlend = CBlendItems12
        Me.gLabel12.Glow = 2
        Me.gLabel12.GlowColor = System.Drawing.Color.Gold
        Me.gLabel12.GlowState = False
        Me.gLabel12.Name = "gLabel12"
        Me.gLabel12.Shadow = True
        Me.gLabel12.ShadowBlur = 25
        Me.gLabel12.ShadowColor = System.Drawing.Color.White
        Me.gLabel12.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel12.ShadowState = True
        '
        'gLabel13
        '
        Me.gLabel13.BorderWidth = 1.0!
        resources.ApplyResources(Me.gLabel13, "gLabel13")
        Me.gLabel13.ForeColor = System.Drawing.Color.RoyalBlue
        CBlendItems13.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems13.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel13.ForeColorBlend = CBlendItems13
        Me.gLabel13.Glow = 2
        Me.gLabel13.GlowColor = System.Drawing.Color.Yellow
        Me.gLabel13.GlowState = False
        Me.gLabel13.Name = "gLabel13"
        Me.gLabel13.Shadow = True
        Me.gLabel13.ShadowBlur = 25
        Me.gLabel13.ShadowColor = System.Drawing.Color.White
        Me.gLabel13.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel13.ShadowState = True
        '
        'gLabel14
        '
        Me.gLabel14.BorderWidth = 1.0!
        resources.ApplyResources(Me.gLabel14, "gLabel14")
        Me.gLabel14.ForeColor = System.Drawing.Color.Black
        CBlendItems14.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems14.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel14.ForeColorBlend = CBlendItems14
        Me.gLabel14.Glow = 2
        Me.gLabel14.GlowColor = System.Drawing.Color.Gold
        Me.gLabel14.GlowState = False
        Me.gLabel14.Name = "gLabel14"
        Me.gLabel14.Shadow = True
        Me.gLabel14.ShadowBlur = 25
        Me.gLabel14.ShadowColor = System.Drawing.Color.White
        Me.gLabel14.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel14.ShadowState = True
        '
        'gLabel15
        '
        Me.gLabel15.BorderWidth = 1.0!
        resources.ApplyResources(Me.gLabel15, "gLabel15")
        Me.gLabel15.ForeColor = System.Drawing.Color.RoyalBlue
        CBlendItems15.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems15.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel15.ForeColorBlend = CBlendItems15
        Me.gLabel15.Glow = 2
        Me.gLabel15.GlowColor = System.Drawing.Color.Yellow
        Me.gLabel15.GlowState = False
        Me.gLabel15.Name = "gLabel15"
        Me.gLabel15.Shadow = True
        Me.gLabel15.ShadowBlur = 25
        Me.gLabel15.ShadowColor = System.Drawing.Color.White
        Me.gLabel15.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel15.ShadowState = True
        '
        'gLabel16
        '
        Me.gLabel16.BorderWidth = 1.0!
        resources.ApplyResources(Me.gLabel16, "gLabel16")
        Me.gLabel16.ForeColor = System.Drawing.Color.Black
        CBlendItems16.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems16.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel16.ForeColorBlend = CBlendItems16
        Me.gLabel16.Glow = 2
        Me.gLabel16.GlowColor = System.Drawing.Color.Gold
        Me.gLabel16.GlowState = False
        Me.gLabel16.Name = "gLabel16"
        Me.gLabel16.Shadow = True
        Me.gLabel16.ShadowBlur = 25
        Me.gLabel16.ShadowColor = System.Drawing.Color.White
        Me.gLabel16.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel16.ShadowState = True
        '
        'gLabel17
        '
        Me.gLabel17.BorderWidth = 1.0!
        resources.ApplyResources(Me.gLabel17, "gLabel17")
        Me.gLabel17.ForeColor = System.Drawing.Color.RoyalBlue
        CBlendItems17.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems17.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel17.ForeColorBlend = CBlendItems17
        Me.gLabel17.Glow = 2
        Me.gLabel17.GlowColor = System.Drawing.Color.Yellow
        Me.gLabel17.GlowState = False
        Me.gLabel17.Name = "gLabel17"
        Me.gLabel17.Shadow = True
        Me.gLabel17.ShadowBlur = 25
        Me.gLabel17.ShadowColor = System.Drawing.Color.White
        Me.gLabel17.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel17.ShadowState = True
        '
        'gLabel18
        '
        Me.gLabel18.BorderWidth = 1.0!
        resources.ApplyResources(Me.gLabel18, "gLabel18")
        Me.gLabel18.ForeColor = System.Drawing.Color.Black
        CBlendItems18.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems18.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel18.ForeColorBlend = CBlendItems18
        Me.gLabel18.Glow = 2
        Me.gLabel18.GlowColor = System.Drawing.Color.Gold
        Me.gLabel18.GlowState = False
        Me.gLabel18.Name = "gLabel18"
        Me.gLabel18.Shadow = True
        Me.gLabel18.ShadowBlur = 25
        Me.gLabel18.ShadowColor = System.Drawing.Color.White
        Me.gLabel18.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel18.ShadowState = True
        '
        'gLabel19
        '
        resources.ApplyResources(Me.gLabel19, "gLabel19")
        Me.gLabel19.BorderWidth = 1.0!
        Me.gLabel19.ForeColor = System.Drawing.Color.Red
        CBlendItems19.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.FromArgb(95, 158, 160), System.Drawing.Color.FromArgb(240, 248, 255)}
        CBlendItems19.Positions = New Single() {0.0!, 0.2716049!, 1.0!}
        Me.gLabel19.ForeColorBlend = CBlendItems19
        Me.gLabel19.Glow = 8
        Me.gLabel19.GlowColor = System.Drawing.Color.Orange
        Me.gLabel19.GlowState = False
        Me.gLabel19.Name = "gLabel19"
        Me.gLabel19.ShadowBlur = 7
        Me.gLabel19.ShadowColor = System.Drawing.Color.LightGray
        Me.gLabel19.ShadowOffset = New System.Drawing.Point(6, 5)
        Me.gLabel19.ShadowState = True
        '
        'gLabel20
        '
        Me.gLabel20.BorderWidth = 1.0!
        resources.ApplyResources(Me.gLabel20, "gLabel20")
        Me.gLabel20.ForeColor = System.Drawing.Color.RoyalBlue
        CBlendItems20.Colors = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.SteelBlue, System.Drawing.Color.Navy}
        CBlendItems20.Positions = New Single() {0.0!, 0.5!, 1.0!}
        Me.gLabel20.ForeColorBlend = CBlendItems20
        Me.gLabel20.Glow = 2
        Me.gLabel20.GlowColor = System.Drawing.Color.Yellow
        Me.gLabel20.GlowState = False
        Me.gLabel20.Name = "gLabel20"
        Me.gLabel20.Shadow = True
        Me.gLabel20.ShadowBlur = 25
        Me.gLabel20.ShadowColor = System.Drawing.Color.White
        Me.gLabel20.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.gLabel20.ShadowState = True
        '
        'Form2d
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Controls.Add(Me.gLabel1)
        Me.Controls.Add(Me.gLabel2)
        Me.Controls.Add(Me.gLabel3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.gLabel4)
        Me.Controls.Add(Me.gLabel5)
        Me.Controls.Add(Me.gLabel6)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.gLabel7)
        Me.Controls.Add(Me.gLabel8)
        Me.Controls.Add(Me.gLabel9)
        Me.Controls.Add(Me.gLabel10)
        Me.Controls.Add(Me.gLabel11)
        Me.Controls.Add(Me.gLabel12)
        Me.Controls.Add(Me.gLabel13)
        Me.Controls.Add(Me.gLabel14)
        Me.Controls.Add(Me.gLabel15)
        Me.Controls.Add(Me.gLabel16)
        Me.Controls.Add(Me.gLabel17)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.gLabel18)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.gLabel19)
        Me.Controls.Add(Me.gLabel20)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form2d"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.MokalfatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventLog1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
