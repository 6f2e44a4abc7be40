Partial Class Form_33
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_33))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim CBlendItems1 As cBlendItems = New cBlendItems()
        Dim CBlendItems2 As cBlendItems = New cBlendItems()
        Dim CBlendItems3 As cBlendItems = New cBlendItems()
        Dim CBlendItems4 As cBlendItems = New cBlendItems()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.BindingSource56 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.BindingSource57 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label36 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.BindingSource58 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.BindingSource59 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.BindingSource60 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.BindingSource61 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.BindingSource62 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.BindingSource63 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.BindingSource64 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource65 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BindingSource66 = New System.Windows.Forms.BindingSource(Me.components)
        Me.timetableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.BindingSource67 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.CopyTimeTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label29 = New System.Windows.Forms.Label()
        Me.BindingSource68 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.BindingSource69 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.BindingSource70 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MokalfatTableAdapter = New club.clubDataSet42TableAdapters.MokalfatTableAdapter()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.BindingSource71 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.BindingSource72 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.BindingSource73 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.BindingSource74 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.BindingSource75 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label28 = New System.Windows.Forms.Label()
        Me.BindingSource76 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.BindingSource77 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button9 = New System.Windows.Forms.Button()
        Me.BindingSource78 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button8 = New System.Windows.Forms.Button()
        Me.BindingSource79 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.BindingSource80 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.BindingSource81 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.BindingSource82 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.BindingSource83 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.BindingSource84 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.BindingSource85 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.BindingSource86 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.BindingSource87 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.clubDataSet48 = New club.clubDataSet48()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.BindingSource88 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.BindingSource89 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.BindingSource90 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.BindingSource91 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.BindingSource92 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox8sid = New System.Windows.Forms.TextBox()
        Me.BindingSource93 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.BindingSource94 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.BindingSource95 = New System.Windows.Forms.BindingSource(Me.components)
        Me.maindataTableAdapter = New club.clubDataSet48TableAdapters.maindataTableAdapter()
        Me.n1TableAdapter = New club.clubDataSet83TableAdapters.n1TableAdapter()
        Me.clubDataSet83 = New club.clubDataSet83()
        Me.clubDataSet69 = New club.clubDataSet69()
        Me.Enter_OutTableAdapter = New club.clubDataSet69TableAdapters.Enter_OutTableAdapter()
        Me.TableAdapterManager = New club.clubDataSet69TableAdapters.TableAdapterManager()
        Me.clubDataSet42 = New club.clubDataSet42()
        Me.smsTableAdapter = New club.clubDataSet30TableAdapters.smsTableAdapter()
        Me.clubDataSet30 = New club.clubDataSet30()
        Me.groubmsgBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label38.SuspendLayout()
        CType(Me.BindingSource56, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.BindingSource57, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label36.SuspendLayout()
        CType(Me.BindingSource58, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label35.SuspendLayout()
        CType(Me.BindingSource59, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label32.SuspendLayout()
        CType(Me.BindingSource60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource61, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label33.SuspendLayout()
        CType(Me.BindingSource62, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label34.SuspendLayout()
        CType(Me.BindingSource63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timetableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CopyTimeTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label29.SuspendLayout()
        CType(Me.BindingSource68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource71, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label30.SuspendLayout()
        CType(Me.BindingSource72, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label31.SuspendLayout()
        CType(Me.BindingSource73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource74, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label27.SuspendLayout()
        CType(Me.BindingSource75, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label28.SuspendLayout()
        CType(Me.BindingSource76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource79, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Label16.SuspendLayout()
        CType(Me.BindingSource80, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label17.SuspendLayout()
        CType(Me.BindingSource81, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label15.SuspendLayout()
        CType(Me.BindingSource82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource83, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label14.SuspendLayout()
        CType(Me.BindingSource84, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label13.SuspendLayout()
        CType(Me.BindingSource85, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Label19.SuspendLayout()
        Me.Label11.SuspendLayout()
        CType(Me.BindingSource86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource93, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label10.SuspendLayout()
        CType(Me.BindingSource94, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Label8.SuspendLayout()
        CType(Me.BindingSource95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet83, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label38
        '
        Me.Label38.Controls.Add(Me.GroupBox7)
        Me.Label38.Controls.Add(Me.Label36)
        Me.Label38.Controls.Add(Me.Label35)
        Me.Label38.Controls.Add(Me.Label32)
        Me.Label38.Controls.Add(Me.Label33)
        Me.Label38.Controls.Add(Me.Label34)
        Me.Label38.Location = New System.Drawing.Point(537, 332)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(489, 270)
        Me.Label38.TabIndex = 73
        Me.Label38.Text = "..................."
        '
        'BindingSource56
        '
        Me.BindingSource56.DataMember = "maindata"
        Me.BindingSource56.DataSource = Me.clubDataSet48
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox7.Location = New System.Drawing.Point(319, 90)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(161, 162)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "مدة الانذار"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(52, 106)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(50, 13)
        Me.Label37.TabIndex = 73
        Me.Label37.Text = "الاستقرار"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.BindingContext = Me.BindingContext
        Me.DateTimePicker2.CalendarTitleBackColor = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource57, "setTime2", True))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(6, 23)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(149, 20)
        Me.DateTimePicker2.TabIndex = 0
        Me.DateTimePicker2.Value = New Date(2016, 7, 7, 0, 0, 0, 0)
        '
        'BindingSource57
        '
        Me.BindingSource57.DataMember = "Enter_Out"
        Me.BindingSource57.DataSource = Me.clubDataSet69
        '
        'Label36
        '
        Me.Label36.Controls.Add(Me.DateTimePicker1)
        Me.Label36.Location = New System.Drawing.Point(6, 90)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(158, 162)
        Me.Label36.TabIndex = 71
        Me.Label36.Text = "Label36"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource58, "setTime1", True))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(3, 23)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(149, 20)
        Me.DateTimePicker1.TabIndex = 0
        Me.DateTimePicker1.Value = New Date(2016, 7, 7, 0, 0, 0, 0)
        '
        'BindingSource58
        '
        Me.BindingSource58.DataMember = "Enter_Out"
        Me.BindingSource58.DataSource = Me.clubDataSet69
        '
        'Label35
        '
        Me.Label35.Controls.Add(Me.ComboBox3)
        Me.Label35.Location = New System.Drawing.Point(453, 248)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(205, 14)
        Me.Label35.TabIndex = 5
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.BindingSource59, "loopTypeV", True))
        Me.ComboBox3.Items.AddRange(New Object() {"ﻯﻭﻮﺳﻷﺍ", "ﻱﺮﻬﺸﻟﺍ"})
        Me.ComboBox3.Location = New System.Drawing.Point(78, 0)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox3.TabIndex = 0
        '
        'BindingSource59
        '
        Me.BindingSource59.DataMember = "Enter_Out"
        Me.BindingSource59.DataSource = Me.clubDataSet69
        '
        'Label32
        '
        Me.Label32.Controls.Add(Me.TextBox11)
        Me.Label32.Controls.Add(Me.TextBox10)
        Me.Label32.Location = New System.Drawing.Point(6, 174)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(317, 46)
        Me.Label32.TabIndex = 2
        '
        'TextBox11
        '
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource60, "messege2", True))
        Me.TextBox11.Location = New System.Drawing.Point(120, 2)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(191, 20)
        Me.TextBox11.TabIndex = 1
        '
        'BindingSource60
        '
        Me.BindingSource60.DataMember = "n1"
        Me.BindingSource60.DataSource = Me.clubDataSet83
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource61, "message2", True))
        Me.TextBox10.Location = New System.Drawing.Point(120, 25)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(192, 20)
        Me.TextBox10.TabIndex = 0
        '
        'BindingSource61
        '
        Me.BindingSource61.DataMember = "n1"
        Me.BindingSource61.DataSource = Me.clubDataSet83
        '
        'Label33
        '
        Me.Label33.Controls.Add(Me.TextBox9)
        Me.Label33.Location = New System.Drawing.Point(363, 4)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(143, 33)
        Me.Label33.TabIndex = 1
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource62, "startmeseeg2", True))
        Me.TextBox9.Location = New System.Drawing.Point(1, 2)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(162, 20)
        Me.TextBox9.TabIndex = 0
        '
        'BindingSource62
        '
        Me.BindingSource62.DataMember = "n1"
        Me.BindingSource62.DataSource = Me.clubDataSet83
        '
        'Label34
        '
        Me.Label34.Controls.Add(Me.ComboBox2)
        Me.Label34.Location = New System.Drawing.Point(329, 248)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(159, 14)
        Me.Label34.TabIndex = 0
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource63, "loopType2", True))
        Me.ComboBox2.Items.AddRange(New Object() {"ﻯﻭﻮﺳﻷﺍ", "ﻱﺮﻬﺸﻟﺍ"})
        Me.ComboBox2.Location = New System.Drawing.Point(77, 3)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(82, 21)
        Me.ComboBox2.TabIndex = 0
        '
        'BindingSource63
        '
        Me.BindingSource63.DataMember = "Enter_Out"
        Me.BindingSource63.DataSource = Me.clubDataSet69
        '
        'BackgroundWorker2
        '
        '
        'BindingSource64
        '
        Me.BindingSource64.DataMember = "maindata"
        Me.BindingSource64.DataSource = Me.clubDataSet48
        '
        'BindingSource65
        '
        Me.BindingSource65.DataMember = "maindata"
        Me.BindingSource65.DataSource = Me.clubDataSet48
        '
        'BackgroundWorker1
        '
        '
        'BindingSource66
        '
        Me.BindingSource66.DataMember = "maindata"
        Me.BindingSource66.DataSource = Me.clubDataSet48
        '
        'timetableBindingSource
        '
        Me.timetableBindingSource.DataMember = "Enter_Out"
        Me.timetableBindingSource.DataSource = Me.clubDataSet69
        '
        'ComboBox4
        '
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BindingSource67, "loopNumber", True))
        Me.ComboBox4.Items.AddRange(New Object() {"اﺪﺒﻟا", "ﺪﻌﻟاو", "ﺚﻟﺎﺜﻟاو", "ﻉﺍﺮﺑﻷﺍو", "ﺲﻣﺎﺨﻟاو", "ﺲﺩﺎﺴﻟاو", "ﻊﺑﺎﺴﻟاو", "ﻥﺎﻣﺎﺜﻟاو", "ﻊﺴﺎﺘﻟاو", "ﺮﺷﺎﻌﻟاو"})
        Me.ComboBox4.Location = New System.Drawing.Point(37, 12)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(66, 21)
        Me.ComboBox4.TabIndex = 87
        '
        'BindingSource67
        '
        Me.BindingSource67.DataMember = "Enter_Out"
        Me.BindingSource67.DataSource = Me.clubDataSet69
        '
        'ComboBox5
        '
        Me.ComboBox5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CopyTimeTable1BindingSource, "loopNumber", True))
        Me.ComboBox5.Items.AddRange(New Object() {"اﺪﺒﻟا", "ﺪﻌﻟاو", "ﺚﻟﺎﺜﻟاو", "ﻉﺍﺮﺑﻷﺍو", "ﺲﻣﺎﺨﻟاو", "ﺲﺩﺎﺴﻟاو", "ﻊﺑﺎﺴﻟاو", "ﻥﺎﻣﺎﺜﻟاو", "ﻊﺴﺎﺘﻟاو", "ﺮﺷﺎﻌﻟاو"})
        Me.ComboBox5.Location = New System.Drawing.Point(1, 12)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox5.TabIndex = 86
        '
        'CopyTimeTable1BindingSource
        '
        Me.CopyTimeTable1BindingSource.DataMember = "Enter_Out"
        Me.CopyTimeTable1BindingSource.DataSource = Me.clubDataSet69
        '
        'Label29
        '
        Me.Label29.Controls.Add(Me.TextBox6)
        Me.Label29.Controls.Add(Me.TextBox2)
        Me.Label29.Controls.Add(Me.TextBox8)
        Me.Label29.Controls.Add(Me.Label30)
        Me.Label29.Controls.Add(Me.TextBox7)
        Me.Label29.Controls.Add(Me.Label31)
        Me.Label29.Controls.Add(Me.TextBox5)
        Me.Label29.Controls.Add(Me.TextBox3)
        Me.Label29.Controls.Add(Me.TextBox1)
        Me.Label29.Controls.Add(Me.Label27)
        Me.Label29.Controls.Add(Me.Label28)
        Me.Label29.Controls.Add(Me.TextBox4)
        Me.Label29.Location = New System.Drawing.Point(446, 211)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(489, 311)
        Me.Label29.TabIndex = 68
        Me.Label29.Text = "...................."
        '
        'BindingSource68
        '
        Me.BindingSource68.DataMember = "maindata"
        Me.BindingSource68.DataSource = Me.clubDataSet48
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource69, "total2", True))
        Me.TextBox6.Location = New System.Drawing.Point(115, 1)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(120, 20)
        Me.TextBox6.TabIndex = 10
        '
        'BindingSource69
        '
        Me.BindingSource69.DataMember = "maindata"
        Me.BindingSource69.DataSource = Me.clubDataSet48
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource70, "total", True))
        Me.TextBox2.Location = New System.Drawing.Point(116, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(120, 20)
        Me.TextBox2.TabIndex = 10
        '
        'BindingSource70
        '
        Me.BindingSource70.DataMember = "maindata"
        Me.BindingSource70.DataSource = Me.clubDataSet48
        '
        'MokalfatTableAdapter
        '
        Me.MokalfatTableAdapter.ClearBeforeFill = True
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource71, "payment3", True))
        Me.TextBox8.Location = New System.Drawing.Point(332, 3)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(120, 20)
        Me.TextBox8.TabIndex = 9
        '
        'BindingSource71
        '
        Me.BindingSource71.DataMember = "maindata"
        Me.BindingSource71.DataSource = Me.clubDataSet48
        '
        'Label30
        '
        Me.Label30.Controls.Add(Me.TextBox7)
        Me.Label30.Location = New System.Drawing.Point(3, 113)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(246, 51)
        Me.Label30.TabIndex = 3
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource72, "Discount3", True))
        Me.TextBox7.Location = New System.Drawing.Point(17, 3)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(222, 20)
        Me.TextBox7.TabIndex = 1
        '
        'BindingSource72
        '
        Me.BindingSource72.DataMember = "maindata"
        Me.BindingSource72.DataSource = Me.clubDataSet48
        '
        'Label31
        '
        Me.Label31.Controls.Add(Me.TextBox5)
        Me.Label31.Location = New System.Drawing.Point(249, 113)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(237, 51)
        Me.Label31.TabIndex = 7
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource73, "Discount2", True))
        Me.TextBox5.Location = New System.Drawing.Point(9, 2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(222, 20)
        Me.TextBox5.TabIndex = 0
        '
        'BindingSource73
        '
        Me.BindingSource73.DataMember = "maindata"
        Me.BindingSource73.DataSource = Me.clubDataSet48
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource74, "Discount", True))
        Me.TextBox3.Location = New System.Drawing.Point(3, 2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(234, 20)
        Me.TextBox3.TabIndex = 2
        '
        'BindingSource74
        '
        Me.BindingSource74.DataMember = "maindata"
        Me.BindingSource74.DataSource = Me.clubDataSet48
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource70, "total", True))
        Me.TextBox1.Location = New System.Drawing.Point(116, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.Controls.Add(Me.Label28)
        Me.Label27.Location = New System.Drawing.Point(332, 29)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(154, 33)
        Me.Label27.TabIndex = 1
        '
        'BindingSource75
        '
        Me.BindingSource75.DataMember = "maindata"
        Me.BindingSource75.DataSource = Me.clubDataSet48
        '
        'Label28
        '
        Me.Label28.Controls.Add(Me.TextBox4)
        Me.Label28.Location = New System.Drawing.Point(1, 1)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(149, 28)
        Me.Label28.TabIndex = 0
        '
        'BindingSource76
        '
        Me.BindingSource76.DataMember = "maindata"
        Me.BindingSource76.DataSource = Me.clubDataSet48
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource77, "payment", True))
        Me.TextBox4.Location = New System.Drawing.Point(14, 4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(120, 20)
        Me.TextBox4.TabIndex = 0
        '
        'BindingSource77
        '
        Me.BindingSource77.DataMember = "maindata"
        Me.BindingSource77.DataSource = Me.clubDataSet48
        '
        'Button9
        '
        Me.Button9.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.BindingSource78, "Bechangenow", True))
        Me.Button9.Location = New System.Drawing.Point(507, 536)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(105, 37)
        Me.Button9.TabIndex = 88
        Me.Button9.Text = "خروج"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'BindingSource78
        '
        Me.BindingSource78.DataMember = "maindata"
        Me.BindingSource78.DataSource = Me.clubDataSet48
        '
        'Button8
        '
        Me.Button8.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.BindingSource79, "Bechangenow", True))
        Me.Button8.Location = New System.Drawing.Point(618, 536)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(120, 37)
        Me.Button8.TabIndex = 87
        Me.Button8.Text = "تسجيل الاشتراك"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'BindingSource79
        '
        Me.BindingSource79.DataMember = "maindata"
        Me.BindingSource79.DataSource = Me.clubDataSet48
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 65)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1202, 140)
        Me.GroupBox3.TabIndex = 98
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "الاشتراك"
        '
        'Label16
        '
        Me.Label16.Controls.Add(Me.DateTimePicker4)
        Me.Label16.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Label16.Location = New System.Drawing.Point(972, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label16.Size = New System.Drawing.Size(217, 122)
        Me.Label16.TabIndex = 83
        Me.Label16.Text = "Label16"
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.CalendarTitleBackColor = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource80, "enter1", True))
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker4.Location = New System.Drawing.Point(4, 23)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.ShowUpDown = True
        Me.DateTimePicker4.Size = New System.Drawing.Size(197, 20)
        Me.DateTimePicker4.TabIndex = 7
        Me.DateTimePicker4.Value = New Date(2015, 1, 1, 0, 0, 0, 0)
        '
        'BindingSource80
        '
        Me.BindingSource80.DataMember = "Enter_Out"
        Me.BindingSource80.DataSource = Me.clubDataSet69
        '
        'Label17
        '
        Me.Label17.Controls.Add(Me.DateTimePicker3)
        Me.Label17.Location = New System.Drawing.Point(718, 17)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(206, 122)
        Me.Label17.TabIndex = 82
        Me.Label17.Text = "Label17"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CalendarTitleBackColor = System.Drawing.Color.LightSteelBlue
        Me.DateTimePicker3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource81, "enter2", True))
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(4, 23)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.ShowUpDown = True
        Me.DateTimePicker3.Size = New System.Drawing.Size(196, 20)
        Me.DateTimePicker3.TabIndex = 7
        Me.DateTimePicker3.Value = New Date(2015, 1, 1, 0, 0, 0, 0)
        '
        'BindingSource81
        '
        Me.BindingSource81.DataMember = "Enter_Out"
        Me.BindingSource81.DataSource = Me.clubDataSet69
        '
        'Label15
        '
        Me.Label15.Controls.Add(Me.TextBox24)
        Me.Label15.Controls.Add(Me.TextBox23)
        Me.Label15.Location = New System.Drawing.Point(418, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(298, 122)
        Me.Label15.TabIndex = 81
        Me.Label15.Text = "Label15"
        '
        'TextBox24
        '
        Me.TextBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource82, "masseg2", True))
        Me.TextBox24.Location = New System.Drawing.Point(4, 65)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(291, 20)
        Me.TextBox24.TabIndex = 8
        '
        'BindingSource82
        '
        Me.BindingSource82.DataMember = "n1"
        Me.BindingSource82.DataSource = Me.clubDataSet83
        '
        'TextBox23
        '
        Me.TextBox23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource83, "masseg1", True))
        Me.TextBox23.Location = New System.Drawing.Point(4, 28)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(289, 20)
        Me.TextBox23.TabIndex = 7
        '
        'BindingSource83
        '
        Me.BindingSource83.DataMember = "n1"
        Me.BindingSource83.DataSource = Me.clubDataSet83
        '
        'Label14
        '
        Me.Label14.Controls.Add(Me.TextBox22)
        Me.Label14.Location = New System.Drawing.Point(254, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(159, 122)
        Me.Label14.TabIndex = 80
        Me.Label14.Text = "Label14"
        '
        'TextBox22
        '
        Me.TextBox22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource84, "daycount", True))
        Me.TextBox22.Location = New System.Drawing.Point(3, 54)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(153, 20)
        Me.TextBox22.TabIndex = 6
        '
        'BindingSource84
        '
        Me.BindingSource84.DataMember = "Enter_Out"
        Me.BindingSource84.DataSource = Me.clubDataSet69
        '
        'Label13
        '
        Me.Label13.Controls.Add(Me.ComboBox6)
        Me.Label13.Location = New System.Drawing.Point(31, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(212, 122)
        Me.Label13.TabIndex = 79
        Me.Label13.Text = "Label13"
        '
        'ComboBox6
        '
        Me.ComboBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource85, "namevariable", True))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"referston", "Session"})
        Me.ComboBox6.Location = New System.Drawing.Point(9, 56)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox6.Size = New System.Drawing.Size(158, 21)
        Me.ComboBox6.TabIndex = 4
        Me.ComboBox6.Text = "متبقى من المدة"
        '
        'BindingSource85
        '
        Me.BindingSource85.DataMember = "n1"
        Me.BindingSource85.DataSource = Me.clubDataSet83
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 211)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(442, 311)
        Me.GroupBox2.TabIndex = 103
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "بيانات العميل"
        '
        'Label19
        '
        Me.Label19.Controls.Add(Me.TextBox21)
        Me.Label19.Location = New System.Drawing.Point(20, 82)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(396, 23)
        Me.Label19.TabIndex = 84
        Me.Label19.Text = "Label19"
        '
        'TextBox21
        '
        Me.TextBox21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource86, "email", True))
        Me.TextBox21.Location = New System.Drawing.Point(1, -1)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(391, 20)
        Me.TextBox21.TabIndex = 5
        '
        'BindingSource86
        '
        Me.BindingSource86.DataMember = "maindata"
        Me.BindingSource86.DataSource = Me.clubDataSet48
        '
        'Label11
        '
        Me.Label11.Controls.Add(Me.TextBox17)
        Me.Label11.Controls.Add(Me.TextBox13)
        Me.Label11.Location = New System.Drawing.Point(6, 179)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(436, 26)
        Me.Label11.TabIndex = 3
        '
        'TextBox17
        '
        Me.TextBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource87, "referstion", True))
        Me.TextBox17.Location = New System.Drawing.Point(1, 2)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(288, 20)
        Me.TextBox17.TabIndex = 7
        '
        'BindingSource87
        '
        Me.BindingSource87.DataMember = "maindata"
        Me.BindingSource87.DataSource = Me.clubDataSet48
        '
        'TextBox13
        '
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource87, "referstionphone", True))
        Me.TextBox13.Location = New System.Drawing.Point(291, 2)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(143, 20)
        Me.TextBox13.TabIndex = 6
        '
        'clubDataSet48
        '
        Me.clubDataSet48.DataSetName = "clubDataSet48"
        Me.clubDataSet48.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox20
        '
        Me.TextBox20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource88, "namemoshtrek2", True))
        Me.TextBox20.Location = New System.Drawing.Point(0, -1)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(384, 20)
        Me.TextBox20.TabIndex = 4
        '
        'BindingSource88
        '
        Me.BindingSource88.DataMember = "maindata"
        Me.BindingSource88.DataSource = Me.clubDataSet48
        '
        'TextBox16
        '
        Me.TextBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource89, "secondphone", True))
        Me.TextBox16.Location = New System.Drawing.Point(291, 28)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(143, 20)
        Me.TextBox16.TabIndex = 5
        '
        'BindingSource89
        '
        Me.BindingSource89.DataMember = "maindata"
        Me.BindingSource89.DataSource = Me.clubDataSet48
        '
        'TextBox12
        '
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource90, "firstphone", True))
        Me.TextBox12.Location = New System.Drawing.Point(291, 4)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(144, 20)
        Me.TextBox12.TabIndex = 4
        '
        'BindingSource90
        '
        Me.BindingSource90.DataMember = "maindata"
        Me.BindingSource90.DataSource = Me.clubDataSet48
        '
        'TextBox19
        '
        Me.TextBox19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource91, "namemoshtrek", True))
        Me.TextBox19.Location = New System.Drawing.Point(1, 2)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(383, 20)
        Me.TextBox19.TabIndex = 3
        '
        'BindingSource91
        '
        Me.BindingSource91.DataMember = "maindata"
        Me.BindingSource91.DataSource = Me.clubDataSet48
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource92, "NAMEE", True))
        Me.TextBox15.Location = New System.Drawing.Point(1, 0)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(383, 20)
        Me.TextBox15.TabIndex = 2
        '
        'BindingSource92
        '
        Me.BindingSource92.DataMember = "maindata"
        Me.BindingSource92.DataSource = Me.clubDataSet48
        '
        'TextBox8sid
        '
        Me.TextBox8sid.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource93, "idclientsonBindingSource2", True))
        Me.TextBox8sid.Location = New System.Drawing.Point(82, 3)
        Me.TextBox8sid.Name = "TextBox8sid"
        Me.TextBox8sid.Size = New System.Drawing.Size(120, 20)
        Me.TextBox8sid.TabIndex = 2
        '
        'BindingSource93
        '
        Me.BindingSource93.DataMember = "maindata"
        Me.BindingSource93.DataSource = Me.clubDataSet48
        '
        'Label10
        '
        Me.Label10.Controls.Add(Me.TextBox18)
        Me.Label10.Controls.Add(Me.TextBox20)
        Me.Label10.Location = New System.Drawing.Point(7, 140)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(429, 37)
        Me.Label10.TabIndex = 2
        '
        'TextBox18
        '
        Me.TextBox18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource94, "namemoshtrek1", True))
        Me.TextBox18.Location = New System.Drawing.Point(4, 16)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(384, 20)
        Me.TextBox18.TabIndex = 3
        '
        'BindingSource94
        '
        Me.BindingSource94.DataMember = "maindata"
        Me.BindingSource94.DataSource = Me.clubDataSet48
        '
        'Label8
        '
        Me.Label8.Controls.Add(Me.TextBox14)
        Me.Label8.Controls.Add(Me.TextBox19)
        Me.Label8.Location = New System.Drawing.Point(7, 107)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(429, 37)
        Me.Label8.TabIndex = 1
        '
        'TextBox14
        '
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource95, "sfa", True))
        Me.TextBox14.Location = New System.Drawing.Point(1, 15)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(383, 20)
        Me.TextBox14.TabIndex = 2
        '
        'BindingSource95
        '
        Me.BindingSource95.DataMember = "maindata"
        Me.BindingSource95.DataSource = Me.clubDataSet48
        '
        'maindataTableAdapter
        '
        Me.maindataTableAdapter.ClearBeforeFill = True
        '
        'n1TableAdapter
        '
        Me.n1TableAdapter.ClearBeforeFill = True
        '
        'clubDataSet83
        '
        Me.clubDataSet83.DataSetName = "clubDataSet83"
        Me.clubDataSet83.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'clubDataSet69
        '
        Me.clubDataSet69.DataSetName = "clubDataSet69"
        Me.clubDataSet69.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Enter_OutTableAdapter
        '
        Me.Enter_OutTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = club.clubDataSet69TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'clubDataSet42
        '
        Me.clubDataSet42.DataSetName = "clubDataSet42"
        Me.clubDataSet42.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'smsTableAdapter
        '
        Me.smsTableAdapter.ClearBeforeFill = True
        '
        'clubDataSet30
        '
        Me.clubDataSet30.DataSetName = "clubDataSet30"
        Me.clubDataSet30.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'groubmsgBindingSource
        '
        Me.groubmsgBindingSource.DataMember = "n1"
        Me.groubmsgBindingSource.DataSource = Me.clubDataSet83
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(3, 0)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(1196, 535)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "قالب الرسائل"
        '
        'Form_33
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1203, 676)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.GroupBox8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Form_33"
        Me.Text = "معلومات العميل"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Label38.ResumeLayout(False)
        CType(Me.BindingSource56, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.BindingSource57, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label36.ResumeLayout(False)
        CType(Me.BindingSource58, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label35.ResumeLayout(False)
        CType(Me.BindingSource59, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label32.ResumeLayout(False)
        Me.Label32.PerformLayout()
        CType(Me.BindingSource60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource61, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label33.ResumeLayout(False)
        Me.Label33.PerformLayout()
        CType(Me.BindingSource62, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label34.ResumeLayout(False)
        CType(Me.BindingSource63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timetableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CopyTimeTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label29.ResumeLayout(False)
        Me.Label29.PerformLayout()
        CType(Me.BindingSource68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource71, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label30.ResumeLayout(False)
        Me.Label30.PerformLayout()
        CType(Me.BindingSource72, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label31.ResumeLayout(False)
        Me.Label31.PerformLayout()
        CType(Me.BindingSource73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource74, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label27.ResumeLayout(False)
        CType(Me.BindingSource75, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label28.ResumeLayout(False)
        Me.Label28.PerformLayout()
        CType(Me.BindingSource76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource79, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.Label16.ResumeLayout(False)
        CType(Me.BindingSource80, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label17.ResumeLayout(False)
        CType(Me.BindingSource81, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label15.ResumeLayout(False)
        CType(Me.BindingSource82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource83, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label14.ResumeLayout(False)
        Me.Label14.PerformLayout()
        CType(Me.BindingSource84, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label13.ResumeLayout(False)
        CType(Me.BindingSource85, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.Label19.ResumeLayout(False)
        Me.Label19.PerformLayout()
        CType(Me.BindingSource86, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label11.ResumeLayout(False)
        Me.Label11.PerformLayout()
        CType(Me.BindingSource87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource93, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label10.ResumeLayout(False)
        Me.Label10.PerformLayout()
        CType(Me.BindingSource94, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Label8.ResumeLayout(False)
        Me.Label8.PerformLayout()
        CType(Me.BindingSource95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet83, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
