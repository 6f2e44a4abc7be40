<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClub4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClub4))
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection()
        Me.TEXT6 = New System.Windows.Forms.DateTimePicker
        Me.Label15 = New System.Windows.Forms.Label
        Me.TEXT4 = New System.Windows.Forms.TextBox
        Me.TEXT3 = New System.Windows.Forms.TextBox
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TEXT5 = New System.Windows.Forms.ComboBox
        Me.TEXT7 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TEXT13 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TEXT14 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TEXT2 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TEXT9 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TEXT10 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TEXT8 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TEXT15 = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.RECORDSLABEL = New System.Windows.Forms.Label
        Me.SAVEBUTTON = New PinkieControls.ButtonXP
        Me.DELETEBUTTON = New PinkieControls.ButtonXP
        Me.ADDBUTTON = New PinkieControls.ButtonXP
        Me.EDITBUTTON = New PinkieControls.ButtonXP
        Me.BUTTONCANCEL = New PinkieControls.ButtonXP
        Me.LASTBUTTON = New PinkieControls.ButtonXP
        Me.NEXTBUTTON = New PinkieControls.ButtonXP
        Me.PREVIOUSBUTTON = New PinkieControls.ButtonXP
        Me.FIRSTBUTTON = New PinkieControls.ButtonXP
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.EDITPHOTOBUTTON = New PinkieControls.ButtonXP
        Me.SELECTPHOTOBUTTON = New PinkieControls.ButtonXP
        Me.TEXT11 = New System.Windows.Forms.ComboBox
        Me.TEXT12 = New System.Windows.Forms.ComboBox
        Me.PRINTBUTTON = New PinkieControls.ButtonXP
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TEXT6
        '
        Me.TEXT6.CalendarFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT6.CalendarForeColor = System.Drawing.Color.Black
        Me.TEXT6.CalendarMonthBackground = System.Drawing.Color.Pink
        Me.TEXT6.CalendarTitleBackColor = System.Drawing.Color.Pink
        Me.TEXT6.CalendarTitleForeColor = System.Drawing.Color.Black
        Me.TEXT6.CalendarTrailingForeColor = System.Drawing.Color.Blue
        Me.TEXT6.Checked = False
        Me.TEXT6.CustomFormat = "dd/MM/yyyy"
        Me.TEXT6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT6.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TEXT6.Location = New System.Drawing.Point(315, 136)
        Me.TEXT6.Name = "TEXT6"
        Me.TEXT6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT6.RightToLeftLayout = True
        Me.TEXT6.Size = New System.Drawing.Size(365, 26)
        Me.TEXT6.TabIndex = 7
        Me.TEXT6.Value = New Date(2005, 3, 1, 3, 26, 13, 93)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(731, 87)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 19)
        Me.Label15.TabIndex = 67
        Me.Label15.Text = "العنوان"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT4
        '
        Me.TEXT4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT4.Location = New System.Drawing.Point(315, 84)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TEXT4.Size = New System.Drawing.Size(365, 26)
        Me.TEXT4.TabIndex = 5
        Me.TEXT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT3
        '
        Me.TEXT3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT3.Location = New System.Drawing.Point(315, 59)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.Size = New System.Drawing.Size(365, 26)
        Me.TEXT3.TabIndex = 3
        Me.TEXT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT1
        '
        Me.TEXT1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT1.Location = New System.Drawing.Point(315, 9)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(365, 26)
        Me.TEXT1.TabIndex = 1
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(720, 265)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 19)
        Me.Label14.TabIndex = 68
        Me.Label14.Text = "عمل الاب"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(704, 140)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 19)
        Me.Label8.TabIndex = 72
        Me.Label8.Text = "تاريخ الميلاد"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(721, 164)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 19)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "المدرسة "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(716, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 19)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "المجموعة"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(751, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 19)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "كود"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(737, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 19)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "الاسم "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT5
        '
        Me.TEXT5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT5.Location = New System.Drawing.Point(315, 109)
        Me.TEXT5.Name = "TEXT5"
        Me.TEXT5.Size = New System.Drawing.Size(365, 27)
        Me.TEXT5.TabIndex = 6
        '
        'TEXT7
        '
        Me.TEXT7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT7.Location = New System.Drawing.Point(315, 161)
        Me.TEXT7.Name = "TEXT7"
        Me.TEXT7.Size = New System.Drawing.Size(365, 26)
        Me.TEXT7.TabIndex = 9
        Me.TEXT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(724, 292)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 19)
        Me.Label10.TabIndex = 83
        Me.Label10.Text = "عمل الام"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT13
        '
        Me.TEXT13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT13.Location = New System.Drawing.Point(315, 316)
        Me.TEXT13.Name = "TEXT13"
        Me.TEXT13.Size = New System.Drawing.Size(365, 26)
        Me.TEXT13.TabIndex = 17
        Me.TEXT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(699, 319)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 19)
        Me.Label11.TabIndex = 85
        Me.Label11.Text = "تليفون المنزل"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT14
        '
        Me.TEXT14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT14.Location = New System.Drawing.Point(315, 342)
        Me.TEXT14.Name = "TEXT14"
        Me.TEXT14.Size = New System.Drawing.Size(365, 26)
        Me.TEXT14.TabIndex = 18
        Me.TEXT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(717, 345)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(61, 19)
        Me.Label16.TabIndex = 88
        Me.Label16.Text = "جوال الاب"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT2
        '
        Me.TEXT2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT2.Location = New System.Drawing.Point(315, 34)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.Size = New System.Drawing.Size(365, 26)
        Me.TEXT2.TabIndex = 2
        Me.TEXT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(719, 37)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 19)
        Me.Label7.TabIndex = 94
        Me.Label7.Text = "المستوى "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT9
        '
        Me.TEXT9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT9.Location = New System.Drawing.Point(315, 211)
        Me.TEXT9.Name = "TEXT9"
        Me.TEXT9.Size = New System.Drawing.Size(365, 26)
        Me.TEXT9.TabIndex = 11
        Me.TEXT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(724, 214)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(54, 19)
        Me.Label18.TabIndex = 92
        Me.Label18.Text = "التليفون "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT10
        '
        Me.TEXT10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT10.Location = New System.Drawing.Point(315, 236)
        Me.TEXT10.Name = "TEXT10"
        Me.TEXT10.Size = New System.Drawing.Size(365, 26)
        Me.TEXT10.TabIndex = 12
        Me.TEXT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(735, 239)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 19)
        Me.Label6.TabIndex = 103
        Me.Label6.Text = "الجوال"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT8
        '
        Me.TEXT8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT8.Location = New System.Drawing.Point(315, 186)
        Me.TEXT8.Name = "TEXT8"
        Me.TEXT8.Size = New System.Drawing.Size(365, 26)
        Me.TEXT8.TabIndex = 10
        Me.TEXT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(680, 189)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 19)
        Me.Label3.TabIndex = 100
        Me.Label3.Text = "البريد الالكتروني "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(740, 371)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 19)
        Me.Label12.TabIndex = 91
        Me.Label12.Text = "البيان"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT15
        '
        Me.TEXT15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT15.Location = New System.Drawing.Point(315, 368)
        Me.TEXT15.Name = "TEXT15"
        Me.TEXT15.Size = New System.Drawing.Size(365, 26)
        Me.TEXT15.TabIndex = 19
        Me.TEXT15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OpenFileDialog1
        '
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(656, 568)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(144, 26)
        Me.TextBox1.TabIndex = 108
        Me.TextBox1.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(440, 568)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(208, 26)
        Me.TextBox3.TabIndex = 110
        Me.TextBox3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(304, 568)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(128, 26)
        Me.TextBox4.TabIndex = 111
        Me.TextBox4.Visible = False
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(312, 544)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 24)
        Me.Label20.TabIndex = 112
        Me.Label20.Text = "المجموعة"
        Me.Label20.Visible = False
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(440, 544)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(200, 24)
        Me.Label21.TabIndex = 113
        Me.Label21.Text = "المنطقة"
        Me.Label21.Visible = False
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(656, 544)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(144, 24)
        Me.Label23.TabIndex = 115
        Me.Label23.Text = "الترقيم"
        Me.Label23.Visible = False
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(184, 544)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(120, 24)
        Me.Label24.TabIndex = 117
        Me.Label24.Text = "وظيفة الاب"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(176, 568)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(128, 26)
        Me.TextBox2.TabIndex = 116
        Me.TextBox2.Visible = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(56, 544)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 24)
        Me.Label25.TabIndex = 119
        Me.Label25.Text = "المرحلة"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(48, 568)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(128, 26)
        Me.TextBox5.TabIndex = 118
        Me.TextBox5.Visible = False
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.Pink
        Me.TreeView1.Location = New System.Drawing.Point(12, 142)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(297, 244)
        Me.TreeView1.TabIndex = 364
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RECORDSLABEL.ForeColor = System.Drawing.Color.Black
        Me.RECORDSLABEL.Location = New System.Drawing.Point(108, 400)
        Me.RECORDSLABEL.Name = "RECORDSLABEL"
        Me.RECORDSLABEL.Size = New System.Drawing.Size(188, 32)
        Me.RECORDSLABEL.TabIndex = 363
        Me.RECORDSLABEL.Text = "عدد السجلات"
        Me.RECORDSLABEL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SAVEBUTTON
        '
        Me.SAVEBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.SAVEBUTTON.DefaultScheme = True
        Me.SAVEBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SAVEBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SAVEBUTTON.Hint = ""
        Me.SAVEBUTTON.Location = New System.Drawing.Point(332, 439)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.SAVEBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.SAVEBUTTON.TabIndex = 357
        Me.SAVEBUTTON.Text = "حفظ"
        '
        'DELETEBUTTON
        '
        Me.DELETEBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DELETEBUTTON.DefaultScheme = True
        Me.DELETEBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DELETEBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DELETEBUTTON.Hint = ""
        Me.DELETEBUTTON.Location = New System.Drawing.Point(92, 439)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.DELETEBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.DELETEBUTTON.TabIndex = 359
        Me.DELETEBUTTON.Text = "حذف"
        '
        'ADDBUTTON
        '
        Me.ADDBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ADDBUTTON.DefaultScheme = True
        Me.ADDBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ADDBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ADDBUTTON.Hint = ""
        Me.ADDBUTTON.Location = New System.Drawing.Point(412, 439)
        Me.ADDBUTTON.Name = "ADDBUTTON"
        Me.ADDBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ADDBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.ADDBUTTON.TabIndex = 354
        Me.ADDBUTTON.Text = "اضافة"
        '
        'EDITBUTTON
        '
        Me.EDITBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.EDITBUTTON.DefaultScheme = True
        Me.EDITBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EDITBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.EDITBUTTON.Hint = ""
        Me.EDITBUTTON.Location = New System.Drawing.Point(252, 439)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.EDITBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.EDITBUTTON.TabIndex = 360
        Me.EDITBUTTON.Text = "تعديل"
        '
        'BUTTONCANCEL
        '
        Me.BUTTONCANCEL.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BUTTONCANCEL.DefaultScheme = True
        Me.BUTTONCANCEL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BUTTONCANCEL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BUTTONCANCEL.Hint = ""
        Me.BUTTONCANCEL.Location = New System.Drawing.Point(172, 439)
        Me.BUTTONCANCEL.Name = "BUTTONCANCEL"
        Me.BUTTONCANCEL.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.BUTTONCANCEL.Size = New System.Drawing.Size(80, 32)
        Me.BUTTONCANCEL.TabIndex = 362
        Me.BUTTONCANCEL.Text = "الغاء"
        '
        'LASTBUTTON
        '
        Me.LASTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LASTBUTTON.DefaultScheme = True
        Me.LASTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LASTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LASTBUTTON.Hint = ""
        Me.LASTBUTTON.Location = New System.Drawing.Point(12, 400)
        Me.LASTBUTTON.Name = "LASTBUTTON"
        Me.LASTBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.LASTBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.LASTBUTTON.TabIndex = 361
        Me.LASTBUTTON.Text = "| <"
        '
        'NEXTBUTTON
        '
        Me.NEXTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.NEXTBUTTON.DefaultScheme = True
        Me.NEXTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NEXTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NEXTBUTTON.Hint = ""
        Me.NEXTBUTTON.Location = New System.Drawing.Point(60, 400)
        Me.NEXTBUTTON.Name = "NEXTBUTTON"
        Me.NEXTBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.NEXTBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.NEXTBUTTON.TabIndex = 358
        Me.NEXTBUTTON.Text = "<"
        '
        'PREVIOUSBUTTON
        '
        Me.PREVIOUSBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PREVIOUSBUTTON.DefaultScheme = True
        Me.PREVIOUSBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PREVIOUSBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PREVIOUSBUTTON.Hint = ""
        Me.PREVIOUSBUTTON.Location = New System.Drawing.Point(296, 400)
        Me.PREVIOUSBUTTON.Name = "PREVIOUSBUTTON"
        Me.PREVIOUSBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.PREVIOUSBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.PREVIOUSBUTTON.TabIndex = 356
        Me.PREVIOUSBUTTON.Text = ">"
        '
        'FIRSTBUTTON
        '
        Me.FIRSTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FIRSTBUTTON.DefaultScheme = True
        Me.FIRSTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FIRSTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FIRSTBUTTON.Hint = ""
        Me.FIRSTBUTTON.Location = New System.Drawing.Point(344, 400)
        Me.FIRSTBUTTON.Name = "FIRSTBUTTON"
        Me.FIRSTBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.FIRSTBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.FIRSTBUTTON.TabIndex = 355
        Me.FIRSTBUTTON.Text = "> |"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(12, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(297, 127)
        Me.PictureBox1.TabIndex = 365
        Me.PictureBox1.TabStop = False
        '
        'EDITPHOTOBUTTON
        '
        Me.EDITPHOTOBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.EDITPHOTOBUTTON.DefaultScheme = True
        Me.EDITPHOTOBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EDITPHOTOBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.EDITPHOTOBUTTON.Hint = ""
        Me.EDITPHOTOBUTTON.Location = New System.Drawing.Point(520, 438)
        Me.EDITPHOTOBUTTON.Name = "EDITPHOTOBUTTON"
        Me.EDITPHOTOBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.EDITPHOTOBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.EDITPHOTOBUTTON.TabIndex = 367
        Me.EDITPHOTOBUTTON.Text = "تعديل صورة"
        '
        'SELECTPHOTOBUTTON
        '
        Me.SELECTPHOTOBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.SELECTPHOTOBUTTON.DefaultScheme = True
        Me.SELECTPHOTOBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SELECTPHOTOBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SELECTPHOTOBUTTON.Hint = ""
        Me.SELECTPHOTOBUTTON.Location = New System.Drawing.Point(600, 438)
        Me.SELECTPHOTOBUTTON.Name = "SELECTPHOTOBUTTON"
        Me.SELECTPHOTOBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.SELECTPHOTOBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.SELECTPHOTOBUTTON.TabIndex = 366
        Me.SELECTPHOTOBUTTON.Text = "اختيار صورة"
        '
        'TEXT11
        '
        Me.TEXT11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT11.Location = New System.Drawing.Point(315, 262)
        Me.TEXT11.Name = "TEXT11"
        Me.TEXT11.Size = New System.Drawing.Size(365, 27)
        Me.TEXT11.TabIndex = 368
        '
        'TEXT12
        '
        Me.TEXT12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT12.Location = New System.Drawing.Point(315, 289)
        Me.TEXT12.Name = "TEXT12"
        Me.TEXT12.Size = New System.Drawing.Size(365, 27)
        Me.TEXT12.TabIndex = 369
        '
        'PRINTBUTTON
        '
        Me.PRINTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PRINTBUTTON.DefaultScheme = True
        Me.PRINTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PRINTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PRINTBUTTON.Hint = ""
        Me.PRINTBUTTON.Location = New System.Drawing.Point(12, 439)
        Me.PRINTBUTTON.Name = "PRINTBUTTON"
        Me.PRINTBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.PRINTBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.PRINTBUTTON.TabIndex = 370
        Me.PRINTBUTTON.Text = "طباعة"
        '
        'frmEgyClub4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.ClientSize = New System.Drawing.Size(790, 483)
        Me.Controls.Add(Me.PRINTBUTTON)
        Me.Controls.Add(Me.TEXT12)
        Me.Controls.Add(Me.TEXT11)
        Me.Controls.Add(Me.EDITPHOTOBUTTON)
        Me.Controls.Add(Me.SELECTPHOTOBUTTON)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.RECORDSLABEL)
        Me.Controls.Add(Me.SAVEBUTTON)
        Me.Controls.Add(Me.DELETEBUTTON)
        Me.Controls.Add(Me.ADDBUTTON)
        Me.Controls.Add(Me.EDITBUTTON)
        Me.Controls.Add(Me.BUTTONCANCEL)
        Me.Controls.Add(Me.LASTBUTTON)
        Me.Controls.Add(Me.NEXTBUTTON)
        Me.Controls.Add(Me.PREVIOUSBUTTON)
        Me.Controls.Add(Me.FIRSTBUTTON)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TEXT6)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TEXT9)
        Me.Controls.Add(Me.TEXT4)
        Me.Controls.Add(Me.TEXT3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TEXT10)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TEXT5)
        Me.Controls.Add(Me.TEXT7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TEXT8)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TEXT15)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TEXT13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TEXT14)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmEgyClub4"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " الاعضاء"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TEXT6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TEXT4 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT3 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TEXT7 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT9 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT10 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT14 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT8 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT15 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TEXT5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents RECORDSLABEL As System.Windows.Forms.Label
    Friend WithEvents SAVEBUTTON As PinkieControls.ButtonXP
    Friend WithEvents DELETEBUTTON As PinkieControls.ButtonXP
    Friend WithEvents ADDBUTTON As PinkieControls.ButtonXP
    Friend WithEvents EDITBUTTON As PinkieControls.ButtonXP
    Friend WithEvents BUTTONCANCEL As PinkieControls.ButtonXP
    Friend WithEvents LASTBUTTON As PinkieControls.ButtonXP
    Friend WithEvents NEXTBUTTON As PinkieControls.ButtonXP
    Friend WithEvents PREVIOUSBUTTON As PinkieControls.ButtonXP
    Friend WithEvents FIRSTBUTTON As PinkieControls.ButtonXP
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents EDITPHOTOBUTTON As PinkieControls.ButtonXP
    Friend WithEvents SELECTPHOTOBUTTON As PinkieControls.ButtonXP
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT11 As System.Windows.Forms.ComboBox
    Friend WithEvents TEXT12 As System.Windows.Forms.ComboBox
    Friend WithEvents PRINTBUTTON As PinkieControls.ButtonXP

End Class
