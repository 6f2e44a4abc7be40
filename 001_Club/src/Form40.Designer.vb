Partial Class Form40
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form40))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim Label2 As System.Windows.Forms.Label
        Dim CBlendItems1 As club.cBlendItems = New club.cBlendItems()
        Dim CBlendItems2 As club.cBlendItems = New club.cBlendItems()
        Dim CBlendItems3 As club.cBlendItems = New club.cBlendItems()
        Dim CBlendItems4 As club.cBlendItems = New club.cBlendItems()
        Dim CBlendItems5 As club.cBlendItems = New club.cBlendItems()
        Dim CBlendItems6 As club.cBlendItems = New club.cBlendItems()
        Dim CBlendItems7 As club.cBlendItems = New club.cBlendItems()
        Me.sms_menuTableAdapter = New club.clubDataSet50TableAdapters.sms_menuTableAdapter()
        Me.Enter_OutTableAdapter = New club.clubDataSet50TableAdapters.Enter_OutTableAdapter()
        Me.TableAdapterManager2 = New club.clubDataSet50TableAdapters.TableAdapterManager()
        Me.TableAdapterManager1 = New club.clubDataSet31TableAdapters.TableAdapterManager()
        Me.TableAdapterManager = New club.clubDataSet56TableAdapters.TableAdapterManager()
        Me.Max_regTableAdapter = New club.clubDataSet56TableAdapters.Max_regTableAdapter()
        Me.sms_menuTableAdapter1 = New club.clubDataSet31TableAdapters.sms_menuTableAdapter()
        Me.smsTableAdapter = New club.clubDataSet31TableAdapters.smsTableAdapter()
        Me.Enter_OutTableAdapter1 = New club.clubDataSet31TableAdapters.Enter_OutTableAdapter()
        Me.Enter_OutTableAdapter2 = New club.clubDataSet50TableAdapters.Enter_OutTableAdapter()
        Me.TArmsTableAdapter = New club.clubDataSet50TableAdapters.t_armsTableAdapter()
        Me.CalcTableAdapter = New club.clubDataSet50TableAdapters.calcTableAdapter()
        Me.TMenuTableAdapter = New club.clubDataSet50TableAdapters.t_menuTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericalComboBox4 = New club.numericalComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.gSendBtn = New System.Windows.Forms.Button()
        Me.Label2 = New club.gLabel()
        Me.Label3 = New club.gLabel()
        Me.Label15 = New club.gLabel()
        Me.Label16 = New club.gLabel()
        Me.Label17 = New club.gLabel()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.gLabel13 = New club.gLabel()
        Me.RoundButton5 = New club.RoundButton()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.lblCardNav = New club.gLabel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.gLabel31 = New club.gLabel()
        Me.gLabel6 = New club.gLabel()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.ckIsDued = New club.SwitchButton()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label15X = New System.Windows.Forms.Label()
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar()
        Me.Label12X = New club.gLabel()
        Me.gcountry3 = New club.NumericalComboBox()
        Me.Label14 = New club.gLabel()
        Me.Label13 = New club.gLabel()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label1X = New club.gLabel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.gLabel10 = New club.gLabel()
        Me.txtPreSalary = New club.gTextBox()
        Me.Label12 = New club.gLabel()
        Me.Label13X = New club.gLabel()
        Me.Label14X = New club.gLabel()
        Me.Panel11X = New System.Windows.Forms.Panel()
        Me.Label9 = New club.gLabel()
        Me.gLabel2 = New club.gLabel()
        Me.btnEdit = New club.RoundButton()
        Me.btnSave = New club.RoundButton()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.gLabel7X = New club.gLabel()
        Me.Label10 = New club.gLabel()
        Me.Label23X = New club.gLabel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label18 = New club.gLabel()
        Me.Label19X = New club.gLabel()
        Me.RoundButton1 = New club.RoundButton()
        Me.gLabel3 = New club.gLabel()
        Me.gLabel5 = New club.gLabel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.gLabel33 = New club.gLabel()
        Me.RoundButton2X = New club.RoundButton()
        Me.RoundButton3 = New club.RoundButton()
        Me.Label6 = New club.gLabel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BTn = New club.RoundButton()
        Me.BTn_2 = New club.RoundButton()
        Me.lblMsg = New club.gLabel()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.Panel2X = New System.Windows.Forms.Panel()
        Me.gLabel3X = New club.gLabel()
        Me.txtCoName = New System.Windows.Forms.TextBox()
        Me.Label66 = New club.gLabel()
        Me.Label41 = New club.gLabel()
        Me.pnPass = New System.Windows.Forms.Panel()
        Me.Label40 = New club.gLabel()
        Me.txtPass = New System.Windows.Forms.TextBox()
        Me.btnBtnSetPass = New club.RoundButton()
        Me.Label38 = New club.gLabel()
        Me.RoundButton7 = New club.RoundButton()
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox()
        Me.SingleUserToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.Panel3X = New System.Windows.Forms.Panel()
        Me.Button1 = New club.RoundButton()
        Me.RoundButton8 = New club.RoundButton()
        Me.cmbUserName = New System.Windows.Forms.ComboBox()
        Me.cmbNoName = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label42 = New club.gLabel()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.txtEsm = New System.Windows.Forms.TextBox()
        Me.Label13X1 = New club.gLabel()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.Label10X = New club.gLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label14X1 = New club.gLabel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label32 = New club.gLabel()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label4X = New club.gLabel()
        Me.Label2X = New club.gLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label43 = New club.gLabel()
        Me.txtBdate = New club.BeautyTextBox()
        Me.gLabel1 = New club.gLabel()
        Me.gLabel5X = New club.gLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.RoundButton4 = New club.RoundButton()
        Me.COMPANY_BOXTableAdapter = New club.companyDataSetTableAdapters.company_boxTableAdapter()
        Me.Enter_OutTableAdapter3 = New club.clubDataSet31TableAdapters.enter_outTableAdapter()
        Me.OTSMS_DataSet = New OTSMS.OTSMS_DataSet()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.clubDataSet31 = New club.clubDataSet31()
        Me.smsTableAdapter1 = New club.clubDataSet31TableAdapters.smsTableAdapter()
        Me.CalcTableAdapter1 = New club.clubDataSet31TableAdapters.calcTableAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Label2 = New System.Windows.Forms.Label()
        Me.BindingNavigator1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(69, 416)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(10, 20)
        Label2.TabIndex = 855
        Label2.Text = ":"
        '
        'Me.sms_menuTableAdapter
        '
        Me.sms_menuTableAdapter.ClearBeforeFill = True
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
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.UpdateOrder = club.clubDataSet31TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = club.clubDataSet56TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Max_regTableAdapter
        '
        Me.Max_regTableAdapter.ClearBeforeFill = True
        '
        'sms_menuTableAdapter1
        '
        Me.sms_menuTableAdapter1.ClearBeforeFill = True
        '
        'smsTableAdapter
        '
        Me.smsTableAdapter.ClearBeforeFill = True
        '
        'Enter_OutTableAdapter1
        '
        Me.Enter_OutTableAdapter1.ClearBeforeFill = True
        '
        'Enter_OutTableAdapter2
        '
        Me.Enter_OutTableAdapter2.ClearBeforeFill = True
        '
        'TArmsTableAdapter
        '
        Me.TArmsTableAdapter.ClearBeforeFill = True
        '
        'CalcTableAdapter
        '
        Me.CalcTableAdapter.ClearBeforeFill = True
        '
        'TMenuTableAdapter
        '
        Me.TMenuTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(-10000, -10000)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 888
        Me.Label1.Text = "نسخه :"
        Me.Label1.Visible = False
        '
        'NumericalComboBox4
        '
        Me.NumericalComboBox4.BackColor = System.Drawing.SystemColors.Window
        Me.NumericalComboBox4.Name = "NumericalComboBox4"
        Me.NumericalComboBox4.Size = New System.Drawing.Size(6, 25)
        Me.NumericalComboBox4.TabIndex = 888
        Me.NumericalComboBox4.Visible = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(485, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 28)
        Me.Label5.TabIndex = 158
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(-5, 92)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(215, 37)
        Me.Label21.TabIndex = 682
        Me.Label21.Text = "مدیریت اطلاعات کارت بانکی و تغییر رمز عبور "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(-186, 164)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(223, 22)
        Me.Label11.TabIndex = 751
        Me.Label11.Text = "اطلاعات کارت بانکی یا تتر خود را  همین حالا ثبت نمایید"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Font = New System.Drawing.Font("B Titr", 13.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox1.Location = New System.Drawing.Point(3, 330)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox1.TabIndex = 980
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'gSendBtn
        '
        Me.gSendBtn.BackColor = System.Drawing.Color.Lime
        Me.gSendBtn.CausesValidation = False
        Me.gSendBtn.Location = New System.Drawing.Point(31, 100)
        Me.gSendBtn.Name = "gSendBtn"
        Me.gSendBtn.Size = New System.Drawing.Size(33, 78)
        Me.gSendBtn.TabIndex = 1
        Me.gSendBtn.Text = "م"
        Me.gSendBtn.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(426, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 47)
        Me.Label2.TabIndex = 921
        Me.Label2.Text = "توافقات"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(426, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 47)
        Me.Label3.TabIndex = 968
        Me.Label3.TabStop = False
        Me.Label3.Text = "بایگانی پیامک"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(15, 73)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(225, 26)
        Me.Label15.TabIndex = 793
        Me.Label15.Text = "اطلاعات  مربوط به کاربر سیستم"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(11, 36)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(241, 26)
        Me.Label16.TabIndex = 794
        Me.Label16.Text = "اطلاعات  مربوط به شرکت بازرگانی"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline)
        Me.Label17.Location = New System.Drawing.Point(558, 287)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(136, 26)
        Me.Label17.TabIndex = 867
        Me.Label17.Text = "مشخصات کارکنان جدید"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Font = New System.Drawing.Font("B Titr", 13.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox2.Location = New System.Drawing.Point(198, 73)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox2.TabIndex = 968
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'gLabel13
        '
        Me.gLabel13.BackColor = System.Drawing.Color.Silver
        Me.gLabel13.ForeColor = System.Drawing.Color.White
        Me.gLabel13.Location = New System.Drawing.Point(2, 116)
        Me.gLabel13.Name = "gLabel13"
        Me.gLabel13.Size = New System.Drawing.Size(175, 40)
        Me.gLabel13.TabIndex = 870
        Me.gLabel13.Text = "مدیریت پیامک جدید"
        Me.gLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RoundButton5
        '
        Me.RoundButton5.BackColor = System.Drawing.Color.Silver
        Me.RoundButton5.ForeColor = System.Drawing.Color.White
        Me.RoundButton5.Location = New System.Drawing.Point(-15, 214)
        Me.RoundButton5.Name = "RoundButton5"
        Me.RoundButton5.Size = New System.Drawing.Size(218, 40)
        Me.RoundButton5.TabIndex = 777
        Me.RoundButton5.Text = "ویرایش "
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Ivory
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.Label88.Location = New System.Drawing.Point(425, 1)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(155, 37)
        Me.Label88.TabIndex = 662
        Me.Label88.Text = "پنل مدیریتی"
        '
        'lblCardNav
        '
        Me.lblCardNav.ForeColor = System.Drawing.Color.White
        Me.lblCardNav.Location = New System.Drawing.Point(9, 395)
        Me.lblCardNav.Name = "lblCardNav"
        Me.lblCardNav.Size = New System.Drawing.Size(271, 30)
        Me.lblCardNav.TabIndex = 778
        Me.lblCardNav.Text = "جزییات کارت"
        Me.lblCardNav.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button10
        '
        Me.Button10.AutoSize = True
        Me.Button10.BackColor = System.Drawing.Color.Gainsboro
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button10.Location = New System.Drawing.Point(0, 0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(179, 42)
        Me.Button10.TabIndex = 0
        Me.Button10.Text = "قرارداد جدید"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'gLabel31
        '
        Me.gLabel31.AutoSize = True
        Me.gLabel31.Font = New System.Drawing.Font("B Titr", 14.0!, System.Drawing.FontStyle.Bold)
        Me.gLabel31.Location = New System.Drawing.Point(119, 8)
        Me.gLabel31.Name = "gLabel31"
        Me.gLabel31.Size = New System.Drawing.Size(128, 27)
        Me.gLabel31.TabIndex = 582
        Me.gLabel31.Text = "نماهنگ روز سامان"
        '
        'gLabel6
        '
        Me.gLabel6.BackColor = System.Drawing.Color.Transparent
        Me.gLabel6.ForeColor = System.Drawing.Color.White
        Me.gLabel6.Location = New System.Drawing.Point(3, -1)
        Me.gLabel6.Name = "gLabel6"
        Me.gLabel6.Size = New System.Drawing.Size(239, 47)
        Me.gLabel6.TabIndex = 900
        Me.gLabel6.Text = "اشخاص و همکاران تجاری"
        Me.gLabel6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(608, 31)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(126, 43)
        Me.Button9.TabIndex = 999
        Me.Button9.Text = "prd11"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'ckIsDued
        '
        Me.ckIsDued.BackColor = System.Drawing.Color.Transparent
        Me.ckIsDued.IsChecked = False
        Me.ckIsDued.Location = New System.Drawing.Point(47, 132)
        Me.ckIsDued.MinimumSize = New System.Drawing.Size(70, 24)
        Me.ckIsDued.Name = "ckIsDued"
        Me.ckIsDued.OffFont = New System.Drawing.Font("B Titr", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ckIsDued.OffText = "پس از تخفیف"
        Me.ckIsDued.OnFont = New System.Drawing.Font("B Titr", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ckIsDued.OnText = "قبل از تخفیف"
        Me.ckIsDued.SwitchButtonMouseState = club.MouseState.Down
        Me.ckIsDued.SwitchOffColor = System.Drawing.Color.Gainsboro
        Me.ckIsDued.SwitchOnColor = System.Drawing.Color.WhiteSmoke
        Me.ckIsDued.Size = New System.Drawing.Size(126, 24)
        Me.ckIsDued.TabIndex = 985
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Ivory
        Me.Panel12.CausesValidation = False
        Me.Panel12.Location = New System.Drawing.Point(9, 11)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(274, 29)
        Me.Panel12.TabIndex = 0
        '
        'Label15X
        '
        Me.Label15X.AutoSize = True
        Me.Label15X.BackColor = System.Drawing.Color.Ivory
        Me.Label15X.Font = New System.Drawing.Font("B Titr", 12.5!, System.Drawing.FontStyle.Bold)
        Me.Label15X.Location = New System.Drawing.Point(11, 436)
        Me.Label15X.Name = "Label15X"
        Me.Label15X.Size = New System.Drawing.Size(170, 20)
        Me.Label15X.TabIndex = 769
        Me.Label15X.Text = "جزییات آخرین قرارداد"
        Me.Label15X.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Location = New System.Drawing.Point(12, 483)
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(17, 140)
        Me.VScrollBar1.TabIndex = 749
        '
        'Label12X
        '
        Me.Label12X.AutoSize = True
        Me.Label12X.Location = New System.Drawing.Point(64, 456)
        Me.Label12X.Name = "Label12X"
        Me.Label12X.Size = New System.Drawing.Size(27, 20)
        Me.Label12X.TabIndex = 678
        Me.Label12X.Text = "ثبت"
        '
        'gcountry3
        '
        Me.gcountry3.Location = New System.Drawing.Point(120, 227)
        Me.gcountry3.Name = "gcountry3"
        Me.gcountry3.Size = New System.Drawing.Size(81, 20)
        Me.gcountry3.TabIndex = 771
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(187, 452)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 24)
        Me.Label14.TabIndex = 184
        Me.Label14.Text = "شماره :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(69, 225)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 20)
        Me.Label13.TabIndex = 785
        Me.Label13.Text = ":"
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Location = New System.Drawing.Point(-5, 257)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(110, 20)
        Me.MaskedTextBox1.TabIndex = 786
        Me.MaskedTextBox1.Visible = False
        '
        'Label1X
        '
        Me.Label1X.AutoSize = True
        Me.Label1X.ForeColor = System.Drawing.Color.White
        Me.Label1X.Location = New System.Drawing.Point(12, 395)
        Me.Label1X.Name = "Label1X"
        Me.Label1X.Size = New System.Drawing.Size(267, 30)
        Me.Label1X.TabIndex = 443
        Me.Label1X.Text = "لیست کارت به کارت ها"
        Me.Label1X.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Ivory
        Me.Panel10.CausesValidation = False
        Me.Panel10.Location = New System.Drawing.Point(9, 11)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(274, 29)
        Me.Panel10.TabIndex = 0
        '
        'gLabel10
        '
        Me.gLabel10.AutoSize = True
        Me.gLabel10.Location = New System.Drawing.Point(741, 12)
        Me.gLabel10.Name = "gLabel10"
        Me.gLabel10.Size = New System.Drawing.Size(10, 8)
        Me.gLabel10.TabIndex = 1
        '
        'txtPreSalary
        '
        Me.txtPreSalary.Location = New System.Drawing.Point(-1000, -1000)
        Me.txtPreSalary.MaxLength = 255
        Me.txtPreSalary.Name = "txtPreSalary"
        Me.txtPreSalary.SelectionAlignment = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPreSalary.Size = New System.Drawing.Size(58, 22)
        Me.txtPreSalary.TabIndex = 79
        Me.txtPreSalary.Text = "1000000"
        Me.txtPreSalary.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPreSalary.Visible = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(742, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 18)
        Me.Label12.TabIndex = 1
        '
        'Label13X
        '
        Me.Label13X.Location = New System.Drawing.Point(742, 12)
        Me.Label13X.Name = "Label13X"
        Me.Label13X.Size = New System.Drawing.Size(10, 18)
        Me.Label13X.TabIndex = 1
        '
        'Label14X
        '
        Me.Label14X.Location = New System.Drawing.Point(742, 12)
        Me.Label14X.Name = "Label14X"
        Me.Label14X.Size = New System.Drawing.Size(10, 18)
        Me.Label14X.TabIndex = 1
        '
        'Panel11X
        '
        Me.Panel11X.BackColor = System.Drawing.Color.Ivory
        Me.Panel11X.CausesValidation = False
        Me.Panel11X.Location = New System.Drawing.Point(9, 11)
        Me.Panel11X.Name = "Panel11X"
        Me.Panel11X.Size = New System.Drawing.Size(274, 29)
        Me.Panel11X.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(246, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(155, 20)
        Me.Label9.TabIndex = 799
        Me.Label9.Text = "توضیحات"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gLabel2
        '
        Me.gLabel2.BackColor = System.Drawing.Color.Silver
        Me.gLabel2.ForeColor = System.Drawing.Color.White
        Me.gLabel2.Location = New System.Drawing.Point(2, 53)
        Me.gLabel2.Name = "gLabel2"
        Me.gLabel2.Size = New System.Drawing.Size(393, 47)
        Me.gLabel2.TabIndex = 1
        Me.gLabel2.Text = "پیامک"
        Me.gLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnEdit
        '
        Me.btnEdit.BackColor = System.Drawing.Color.Silver
        Me.btnEdit.ForeColor = System.Drawing.Color.White
        Me.btnEdit.Location = New System.Drawing.Point(210, 214)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(97, 41)
        Me.btnEdit.TabIndex = 774
        Me.btnEdit.Text = "ویرایش "
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Silver
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(897, 22)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(180, 38)
        Me.btnSave.TabIndex = 793
        Me.btnSave.Text = "ذخیره مشخصات جدید"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SingleUserToolStripButton, Me.ToolStripButton1, Me.ToolStripSeparator5, Me.ToolStripTextBox1, Me.ToolStripButton5})
        Me.BindingNavigator1.Location = New System.Drawing.Point(1, 2)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(322, 29)
        Me.BindingNavigator1.TabIndex = 899
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Ivory
        Me.Panel6.CausesValidation = False
        Me.Panel6.Location = New System.Drawing.Point(9, 11)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(274, 29)
        Me.Panel6.TabIndex = 0
        '
        'gLabel7X
        '
        Me.gLabel7X.BackColor = System.Drawing.Color.Transparent
        Me.gLabel7X.ForeColor = System.Drawing.Color.Blue
        Me.gLabel7X.Location = New System.Drawing.Point(9, 9)
        Me.gLabel7X.Name = "gLabel7X"
        Me.gLabel7X.Size = New System.Drawing.Size(278, 31)
        Me.gLabel7X.TabIndex = 897
        Me.gLabel7X.Text = "مدیریت اطلاعات مالی "
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(7, 464)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 26)
        Me.Label10.TabIndex = 135
        Me.Label10.Text = "وضعیت ارسالی"
        '
        'Label23X
        '
        Me.Label23X.AutoSize = True
        Me.Label23X.Font = New System.Drawing.Font("B Titr", 12.5!, System.Drawing.FontStyle.Bold)
        Me.Label23X.Location = New System.Drawing.Point(135, 54)
        Me.Label23X.Name = "Label23X"
        Me.Label23X.Size = New System.Drawing.Size(289, 20)
        Me.Label23X.TabIndex = 691
        Me.Label23X.Text = "آیا می خواهید اطلاعات  این کاربر حذف شود؟"
        Me.Label23X.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Ivory
        Me.Panel7.CausesValidation = False
        Me.Panel7.Controls.Add(Me.MaskedTextBox2)
        Me.Panel7.Location = New System.Drawing.Point(9, 11)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(980, 29)
        Me.Panel7.TabIndex = 0
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Location = New System.Drawing.Point(125, 5)
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(68, 20)
        Me.MaskedTextBox2.TabIndex = 624
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline)
        Me.Label18.Location = New System.Drawing.Point(225, 13)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(121, 18)
        Me.Label18.TabIndex = 906
        Me.Label18.Text = "مخاطبین ذخیره شده"
        '
        'Label19X
        '
        Me.Label19X.Location = New System.Drawing.Point(413, 232)
        Me.Label19X.Name = "Label19X"
        Me.Label19X.Size = New System.Drawing.Size(60, 35)
        Me.Label19X.TabIndex = 992
        '
        'RoundButton1
        '
        Me.RoundButton1.BackColor = System.Drawing.Color.Silver
        Me.RoundButton1.ForeColor = System.Drawing.Color.White
        Me.RoundButton1.Location = New System.Drawing.Point(2, 434)
        Me.RoundButton1.Name = "RoundButton1"
        Me.RoundButton1.Size = New System.Drawing.Size(175, 42)
        Me.RoundButton1.TabIndex = 770
        Me.RoundButton1.Text = "حذف"
        '
        'gLabel3
        '
        Me.gLabel3.BackColor = System.Drawing.Color.Silver
        Me.gLabel3.ForeColor = System.Drawing.Color.White
        Me.gLabel3.Location = New System.Drawing.Point(2, 116)
        Me.gLabel3.Name = "gLabel3"
        Me.gLabel3.Size = New System.Drawing.Size(175, 40)
        Me.gLabel3.TabIndex = 583
        Me.gLabel3.Text = "اطلاعات مربوط به کارتهای"
        Me.gLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gLabel5
        '
        Me.gLabel5.Font = New System.Drawing.Font("B Titr", 14.0!, System.Drawing.FontStyle.Bold)
        Me.gLabel5.Location = New System.Drawing.Point(2, 397)
        Me.gLabel5.Name = "gLabel5"
        Me.gLabel5.Size = New System.Drawing.Size(258, 36)
        Me.gLabel5.TabIndex = 937
        Me.gLabel5.Text = "اطلاعات مربوط "
        Me.gLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Font = New System.Drawing.Font("B Titr", 9.75!, System.Drawing.FontStyle.Bold)
        Me.RadioButton2.Location = New System.Drawing.Point(121, 465)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(90, 24)
        Me.RadioButton2.TabIndex = 30
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "غیر فعال"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'gLabel33
        '
        Me.gLabel33.BackColor = System.Drawing.Color.Silver
        Me.gLabel33.ForeColor = System.Drawing.Color.White
        Me.gLabel33.Location = New System.Drawing.Point(2, 12)
        Me.gLabel33.Name = "gLabel33"
        Me.gLabel33.Size = New System.Drawing.Size(393, 40)
        Me.gLabel33.TabIndex = 941
        Me.gLabel33.Text = "مشخصات پیام"
        Me.gLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RoundButton2X
        '
        Me.RoundButton2X.BackColor = System.Drawing.Color.Silver
        Me.RoundButton2X.ForeColor = System.Drawing.Color.White
        Me.RoundButton2X.Location = New System.Drawing.Point(2, 53)
        Me.RoundButton2X.Name = "RoundButton2X"
        Me.RoundButton2X.Size = New System.Drawing.Size(393, 47)
        Me.RoundButton2X.TabIndex = 766
        Me.RoundButton2X.Text = "جستجو"
        '
        'RoundButton3
        '
        Me.RoundButton3.BackColor = System.Drawing.Color.Silver
        Me.RoundButton3.ForeColor = System.Drawing.Color.White
        Me.RoundButton3.Location = New System.Drawing.Point(2, 53)
        Me.RoundButton3.Name = "RoundButton3"
        Me.RoundButton3.Size = New System.Drawing.Size(393, 47)
        Me.RoundButton3.TabIndex = 856
        Me.RoundButton3.Text = "اطلاع رسانی"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(0, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 24)
        Me.Label6.TabIndex = 581
        Me.Label6.Text = "کد:"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel4.CausesValidation = False
        Me.Panel4.Location = New System.Drawing.Point(9, 11)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(388, 29)
        Me.Panel4.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(-1000, -1000)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(180, 180)
        Me.PictureBox1.TabIndex = 871
        Me.PictureBox1.TabStop = False
        '
        'BTn
        '
        Me.BTn.BackColor = System.Drawing.Color.Silver
        Me.BTn.ForeColor = System.Drawing.Color.White
        Me.BTn.Location = New System.Drawing.Point(2, 53)
        Me.BTn.Name = "BTn"
        Me.BTn.Size = New System.Drawing.Size(180, 47)
        Me.BTn.TabIndex = 878
        Me.BTn.Text = "مشخصات نرم افزار"
        '
        'BTn_2
        '
        Me.BTn_2.BackColor = System.Drawing.Color.Silver
        Me.BTn_2.ForeColor = System.Drawing.Color.White
        Me.BTn_2.Location = New System.Drawing.Point(216, 53)
        Me.BTn_2.Name = "BTn_2"
        Me.BTn_2.Size = New System.Drawing.Size(180, 47)
        Me.BTn_2.TabIndex = 877
        Me.BTn_2.Text = "مشخصات فردی"
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Font = New System.Drawing.Font("B Titr", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblMsg.Location = New System.Drawing.Point(503, 191)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(73, 20)
        Me.lblMsg.TabIndex = 784
        Me.lblMsg.Text = "پیام ها 0"
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(-1000, -1000)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(152, 22)
        Me.txtUserName.TabIndex = 673
        '
        'Panel2X
        '
        Me.Panel2X.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2X.CausesValidation = False
        Me.Panel2X.Location = New System.Drawing.Point(9, 11)
        Me.Panel2X.Name = "Panel2X"
        Me.Panel2X.Size = New System.Drawing.Size(388, 29)
        Me.Panel2X.TabIndex = 0
        '
        'gLabel3X
        '
        Me.gLabel3X.AutoSize = True
        Me.gLabel3X.Location = New System.Drawing.Point(2, 526)
        Me.gLabel3X.Name = "gLabel3X"
        Me.gLabel3X.Size = New System.Drawing.Size(203, 16)
        Me.gLabel3X.TabIndex = 900
        Me.gLabel3X.Text = "شما اصلاح این معاملات را را ندارید"
        '
        'txtCoName
        '
        Me.txtCoName.Location = New System.Drawing.Point(-1000, -1000)
        Me.txtCoName.Name = "txtCoName"
        Me.txtCoName.Size = New System.Drawing.Size(152, 22)
        Me.txtCoName.TabIndex = 2
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(153, 293)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(42, 26)
        Me.Label66.TabIndex = 685
        Me.Label66.Text = "آدرس :"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("B Titr", 8.75!, System.Drawing.FontStyle.Bold)
        Me.Label41.Location = New System.Drawing.Point(737, 9)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(0, 16)
        Me.Label41.TabIndex = 897
        Me.Label41.Text = "ت :"
        '
        'pnPass
        '
        Me.pnPass.BackColor = System.Drawing.Color.Ivory
        Me.pnPass.CausesValidation = False
        Me.pnPass.Location = New System.Drawing.Point(9, 11)
        Me.pnPass.Name = "pnPass"
        Me.pnPass.Size = New System.Drawing.Size(388, 29)
        Me.pnPass.TabIndex = 0
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(190, 304)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(97, 24)
        Me.Label40.TabIndex = 783
        Me.Label40.Text = "کلمه عبور :"
        '
        'txtPass
        '
        Me.txtPass.Location = New System.Drawing.Point(92, 305)
        Me.txtPass.Name = "txtPass"
        Me.txtPass.Size = New System.Drawing.Size(91, 22)
        Me.txtPass.TabIndex = 782
        '
        'btnBtnSetPass
        '
        Me.btnBtnSetPass.BackColor = System.Drawing.Color.Red
        Me.btnBtnSetPass.Font = New System.Drawing.Font("B Titr", 8.75!, System.Drawing.FontStyle.Bold)
        Me.btnBtnSetPass.ForeColor = System.Drawing.Color.White
        Me.btnBtnSetPass.Location = New System.Drawing.Point(195, 269)
        Me.btnBtnSetPass.Name = "btnBtnSetPass"
        Me.btnBtnSetPass.Size = New System.Drawing.Size(79, 30)
        Me.btnBtnSetPass.TabIndex = 780
        Me.btnBtnSetPass.Text = "فایل XML جدید"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(106, 273)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(83, 24)
        Me.Label38.TabIndex = 781
        Me.Label38.Text = "کد فعالسازی :"
        '
        'RoundButton7
        '
        Me.RoundButton7.BackColor = System.Drawing.Color.Red
        Me.RoundButton7.Font = New System.Drawing.Font("B Titr", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RoundButton7.ForeColor = System.Drawing.Color.White
        Me.RoundButton7.Location = New System.Drawing.Point(59, 275)
        Me.RoundButton7.Name = "RoundButton7"
        Me.RoundButton7.Size = New System.Drawing.Size(35, 29)
        Me.RoundButton7.TabIndex = 792
        Me.RoundButton7.Text = "ذ"
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.Location = New System.Drawing.Point(-1000, -1000)
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.Size = New System.Drawing.Size(152, 22)
        Me.MaskedTextBox3.TabIndex = 744
        '
        'SingleUserToolStripButton
        '
        Me.SingleUserToolStripButton.BackColor = System.Drawing.Color.Transparent
        Me.SingleUserToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SingleUserToolStripButton.Image = CType(resources.GetObject("SingleUserToolStripButton.Image"), System.Drawing.Image)
        Me.SingleUserToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SingleUserToolStripButton.Name = "SingleUserToolStripButton"
        Me.SingleUserToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SingleUserToolStripButton.Text = "SingleUser"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(91, 22)
        Me.ToolStripButton1.Text = "ارسال مجدد پیامک"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(105, 25)
        Me.ToolStripTextBox1.Text = " -13491187 "
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(108, 22)
        Me.ToolStripButton5.Text = "مشاهده و پاسخ پیامک"
        '
        'Panel3X
        '
        Me.Panel3X.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel3X.CausesValidation = False
        Me.Panel3X.Location = New System.Drawing.Point(9, 11)
        Me.Panel3X.Name = "Panel3X"
        Me.Panel3X.Size = New System.Drawing.Size(388, 29)
        Me.Panel3X.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(1, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(180, 47)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "معاملات کارت ها"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'RoundButton8
        '
        Me.RoundButton8.BackColor = System.Drawing.Color.Silver
        Me.RoundButton8.ForeColor = System.Drawing.Color.White
        Me.RoundButton8.Location = New System.Drawing.Point(2, 53)
        Me.RoundButton8.Name = "RoundButton8"
        Me.RoundButton8.Size = New System.Drawing.Size(393, 47)
        Me.RoundButton8.TabIndex = 771
        Me.RoundButton8.Text = "سفارش جدید"
        '
        'cmbUserName
        '
        Me.cmbUserName.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmbUserName.FormattingEnabled = True
        Me.cmbUserName.Location = New System.Drawing.Point(9, 100)
        Me.cmbUserName.Name = "cmbUserName"
        Me.cmbUserName.Size = New System.Drawing.Size(107, 31)
        Me.cmbUserName.TabIndex = 3
        Me.cmbUserName.Visible = False
        '
        'cmbNoName
        '
        Me.cmbNoName.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmbNoName.FormattingEnabled = True
        Me.cmbNoName.Location = New System.Drawing.Point(23, 100)
        Me.cmbNoName.Name = "cmbNoName"
        Me.cmbNoName.Size = New System.Drawing.Size(152, 31)
        Me.cmbNoName.TabIndex = 4
        Me.cmbNoName.Visible = False
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.Location = New System.Drawing.Point(228, 198)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(153, 20)
        Me.Label24.TabIndex = 119
        Me.Label24.Text = "نام"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label117.Location = New System.Drawing.Point(244, 9)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(160, 18)
        Me.Label117.TabIndex = 834
        Me.Label117.Text = "اطلاعات شخصی"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(99, 15)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(147, 20)
        Me.Label25.TabIndex = 119
        Me.Label25.Text = "سمت"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label42.Location = New System.Drawing.Point(89, 6)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(258, 28)
        Me.Label42.TabIndex = 112
        Me.Label42.Text = "کاربر گرامی با توجه به لغو شماره از سوی اپراتور می بایست شماره جدید را وارد نمای" &
    "ید"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(-1000, -1000)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(140, 22)
        Me.TextBox10.TabIndex = 740
        '
        'txtEsm
        '
        Me.txtEsm.Font = New System.Drawing.Font("Tahoma", 14.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtEsm.ForeColor = System.Drawing.Color.White
        Me.txtEsm.Location = New System.Drawing.Point(52, 261)
        Me.txtEsm.Name = "txtEsm"
        Me.txtEsm.Size = New System.Drawing.Size(168, 31)
        Me.txtEsm.TabIndex = 19
        Me.txtEsm.Text = "2017"
        '
        'Label13X1
        '
        Me.Label13X1.Location = New System.Drawing.Point(9, 472)
        Me.Label13X1.Name = "Label13X1"
        Me.Label13X1.Size = New System.Drawing.Size(109, 26)
        Me.Label13X1.TabIndex = 97
        Me.Label13X1.Text = "نام شرکت دارای مجوز"
        '
        'txtAddress
        '
        Me.txtAddress.Font = New System.Drawing.Font("Tahoma", 14.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtAddress.ForeColor = System.Drawing.Color.White
        Me.txtAddress.Location = New System.Drawing.Point(5, 321)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(299, 31)
        Me.txtAddress.TabIndex = 9
        '
        'Label10X
        '
        Me.Label10X.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Underline)
        Me.Label10X.Location = New System.Drawing.Point(13, 464)
        Me.Label10X.Name = "Label10X"
        Me.Label10X.Size = New System.Drawing.Size(91, 26)
        Me.Label10X.TabIndex = 135
        Me.Label10X.Text = "وضعیت ارسالی"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(379, 74)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(393, 47)
        Me.Panel1.TabIndex = 1
        '
        'Label14X1
        '
        Me.Label14X1.Location = New System.Drawing.Point(90, 17)
        Me.Label14X1.Name = "Label14X1"
        Me.Label14X1.Size = New System.Drawing.Size(91, 26)
        Me.Label14X1.TabIndex = 102
        Me.Label14X1.Text = "شماره تلفن همراه"
        Me.Label14X1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(-1000, -1000)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(145, 22)
        Me.TextBox2.TabIndex = 745
        Me.TextBox2.Text = "9000000000"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(368, 327)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(13, 20)
        Me.RadioButton4.TabIndex = 69
        Me.RadioButton4.Text = "آنی"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(10, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(226, 26)
        Me.Label32.TabIndex = 854
        Me.Label32.Text = "مالکین شرکت جهت ارائه اطلاعات"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(286, 327)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(67, 20)
        Me.RadioButton3.TabIndex = 70
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "چندزمانه"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Red
        Me.Button5.Font = New System.Drawing.Font("B Titr", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(132, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(133, 37)
        Me.Button5.TabIndex = 929
        Me.Button5.Text = "حذف"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Red
        Me.Button4.Font = New System.Drawing.Font("B Titr", 8.75!, System.Drawing.FontStyle.Bold)
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(-20000, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(33, 30)
        Me.Button4.TabIndex = 693
        Me.Button4.Text = "ذ"
        '
        'Label4X
        '
        Me.Label4X.Location = New System.Drawing.Point(4, 39)
        Me.Label4X.Name = "Label4X"
        Me.Label4X.Size = New System.Drawing.Size(152, 20)
        Me.Label4X.TabIndex = 1
        Me.Label4X.Text = "لیست کارت به کارت های من(0)"
        Me.Label4X.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2X
        '
        Me.Label2X.AutoSize = True
        Me.Label2X.Location = New System.Drawing.Point(746, 8)
        Me.Label2X.Name = "Label2X"
        Me.Label2X.Size = New System.Drawing.Size(35, 24)
        Me.Label2X.TabIndex = 575
        Me.Label2X.Text = "لوگو:"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(0, 25)
        Me.ToolStrip1.TabIndex = 0
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel9.CausesValidation = False
        Me.Panel9.Controls.Add(Me.Label43)
        Me.Panel9.Controls.Add(Me.txtBdate)
        Me.Panel9.Location = New System.Drawing.Point(9, 11)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(333, 29)
        Me.Panel9.TabIndex = 0
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("B Titr", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label43.ForeColor = System.Drawing.Color.Red
        Me.Label43.Location = New System.Drawing.Point(7, 6)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(14, 16)
        Me.Label43.TabIndex = 896
        Me.Label43.Text = "*"
        '
        'txtBdate
        '
        Me.txtBdate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtBdate.Font = New System.Drawing.Font("B Titr", 8.75!, System.Drawing.FontStyle.Bold)
        Me.txtBdate.Location = New System.Drawing.Point(-1000, -1000)
        Me.txtBdate.MaxLength = 7
        Me.txtBdate.Name = "txtBdate"
        Me.txtBdate.Size = New System.Drawing.Size(158, 23)
        Me.txtBdate.TabIndex = 895
        '
        'gLabel1
        '
        Me.gLabel1.BackColor = System.Drawing.Color.Silver
        Me.gLabel1.ForeColor = System.Drawing.Color.White
        Me.gLabel1.Location = New System.Drawing.Point(379, 115)
        Me.gLabel1.Name = "gLabel1"
        Me.gLabel1.Size = New System.Drawing.Size(393, 40)
        Me.gLabel1.TabIndex = 683
        Me.gLabel1.Text = "تعریف شدت پیام ارسالی"
        Me.gLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gLabel5X
        '
        Me.gLabel5X.AutoSize = True
        Me.gLabel5X.Font = New System.Drawing.Font("B Titr", 9.75!, System.Drawing.FontStyle.Bold)
        Me.gLabel5X.Location = New System.Drawing.Point(259, 422)
        Me.gLabel5X.Name = "gLabel5X"
        Me.gLabel5X.Size = New System.Drawing.Size(210, 20)
        Me.gLabel5X.TabIndex = 583
        Me.gLabel5X.Text = "شما൤ اصلاح این معامله را ندارید"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.PictureBox2.CausesValidation = False
        Me.PictureBox2.Location = New System.Drawing.Point(4, 11)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(393, 29)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'RoundButton4
        '
        Me.RoundButton4.BackColor = System.Drawing.Color.Gainsboro
        Me.RoundButton4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RoundButton4.Location = New System.Drawing.Point(0, 0)
        Me.RoundButton4.Name = "RoundButton4"
        Me.RoundButton4.Size = New System.Drawing.Size(175, 48)
        Me.RoundButton4.TabIndex = 764
        Me.RoundButton4.Text = "ورود به اسلاید شوی"
        '
        'COMPANY_BOXTableAdapter
        '
        Me.COMPANY_BOXTableAdapter.ClearBeforeFill = True
        '
        'Enter_OutTableAdapter3
        '
        Me.Enter_OutTableAdapter3.ClearBeforeFill = True
        '
        'OTSMS_DataSet
        '
        Me.OTSMS_DataSet.DataSetName = "OTSMS_DataSet"
        Me.OTSMS_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 4000
        '
        'clubDataSet31
        '
        Me.clubDataSet31.DataSetName = "clubDataSet31"
        Me.clubDataSet31.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'smsTableAdapter1
        '
        Me.smsTableAdapter1.ClearBeforeFill = True
        '
        'CalcTableAdapter1
        '
        Me.CalcTableAdapter1.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "LansaNo.posReport1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(793, 602)
        Me.ReportViewer1.TabIndex = 0
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel8.CausesValidation = False
        Me.Panel8.Controls.Add(Me.PictureBox3)
        Me.Panel8.Controls.Add(Me.Button2)
        Me.Panel8.Controls.Add(Me.PictureBox2)
        Me.Panel8.Location = New System.Drawing.Point(379, 269)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(393, 47)
        Me.Panel8.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Maroon
        Me.Button2.Font = New System.Drawing.Font("B Titr", 8.75!, System.Drawing.FontStyle.Bold)
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(8, 7)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(379, 38)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "کد و نام شرکت"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Gainsboro
        Me.PictureBox3.CausesValidation = False
        Me.PictureBox3.Location = New System.Drawing.Point(0, 11)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(393, 29)
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'Form40
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(793, 632)
        Me.Controls.Add(Me.ckIsDued)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "Form40"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "پنل مدیریت"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
