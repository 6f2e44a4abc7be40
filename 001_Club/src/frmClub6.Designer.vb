<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClub6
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClub6))
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection()
        Me.TEXT9 = New System.Windows.Forms.ComboBox
        Me.TEXT3 = New System.Windows.Forms.ComboBox
        Me.TEXT7 = New System.Windows.Forms.DateTimePicker
        Me.TEXT6 = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TEXT10 = New System.Windows.Forms.TextBox
        Me.TEXT2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TEXT8 = New System.Windows.Forms.TextBox
        Me.TEXT5 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TEXT4 = New System.Windows.Forms.ComboBox
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.ListView1 = New System.Windows.Forms.ListView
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
        Me.SuspendLayout()
        '
        'TEXT9
        '
        Me.TEXT9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT9.Location = New System.Drawing.Point(320, 218)
        Me.TEXT9.Name = "TEXT9"
        Me.TEXT9.Size = New System.Drawing.Size(372, 27)
        Me.TEXT9.TabIndex = 8
        '
        'TEXT3
        '
        Me.TEXT3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT3.Location = New System.Drawing.Point(320, 58)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.Size = New System.Drawing.Size(372, 27)
        Me.TEXT3.TabIndex = 2
        '
        'TEXT7
        '
        Me.TEXT7.CalendarMonthBackground = System.Drawing.Color.Pink
        Me.TEXT7.CalendarTitleBackColor = System.Drawing.Color.Pink
        Me.TEXT7.CalendarTitleForeColor = System.Drawing.Color.Black
        Me.TEXT7.CalendarTrailingForeColor = System.Drawing.Color.Black
        Me.TEXT7.CustomFormat = "dd/MM/yyyy"
        Me.TEXT7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT7.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TEXT7.Location = New System.Drawing.Point(320, 166)
        Me.TEXT7.Name = "TEXT7"
        Me.TEXT7.RightToLeftLayout = True
        Me.TEXT7.Size = New System.Drawing.Size(372, 26)
        Me.TEXT7.TabIndex = 6
        '
        'TEXT6
        '
        Me.TEXT6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT6.Location = New System.Drawing.Point(320, 139)
        Me.TEXT6.Name = "TEXT6"
        Me.TEXT6.Size = New System.Drawing.Size(372, 27)
        Me.TEXT6.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(729, 193)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 19)
        Me.Label10.TabIndex = 105
        Me.Label10.Text = "المدرسة "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT10
        '
        Me.TEXT10.BackColor = System.Drawing.Color.White
        Me.TEXT10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT10.Location = New System.Drawing.Point(320, 245)
        Me.TEXT10.Name = "TEXT10"
        Me.TEXT10.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TEXT10.Size = New System.Drawing.Size(372, 26)
        Me.TEXT10.TabIndex = 9
        Me.TEXT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT2
        '
        Me.TEXT2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT2.Location = New System.Drawing.Point(320, 32)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.Size = New System.Drawing.Size(372, 26)
        Me.TEXT2.TabIndex = 1
        Me.TEXT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(698, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 19)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "الفصل الدراسى"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT8
        '
        Me.TEXT8.BackColor = System.Drawing.Color.White
        Me.TEXT8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT8.Location = New System.Drawing.Point(320, 192)
        Me.TEXT8.Name = "TEXT8"
        Me.TEXT8.Size = New System.Drawing.Size(372, 26)
        Me.TEXT8.TabIndex = 7
        Me.TEXT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT5
        '
        Me.TEXT5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT5.Location = New System.Drawing.Point(320, 112)
        Me.TEXT5.Name = "TEXT5"
        Me.TEXT5.Size = New System.Drawing.Size(372, 27)
        Me.TEXT5.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(720, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 19)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "أسم العضو"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(736, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 19)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "المرحلة"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(741, 170)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 19)
        Me.Label7.TabIndex = 101
        Me.Label7.Text = "التاريخ"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(738, 220)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 19)
        Me.Label19.TabIndex = 108
        Me.Label19.Text = "المنطقة"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(709, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 19)
        Me.Label1.TabIndex = 91
        Me.Label1.Text = "رقم الاشتراك"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(722, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 19)
        Me.Label2.TabIndex = 92
        Me.Label2.Text = "كود العضو"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(739, 245)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 19)
        Me.Label15.TabIndex = 107
        Me.Label15.Text = "العنوان"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT4
        '
        Me.TEXT4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT4.Location = New System.Drawing.Point(320, 85)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.Size = New System.Drawing.Size(372, 27)
        Me.TEXT4.TabIndex = 3
        '
        'TEXT1
        '
        Me.TEXT1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEXT1.Location = New System.Drawing.Point(320, 6)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(372, 26)
        Me.TEXT1.TabIndex = 0
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(739, 142)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 19)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "الموسم"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.Pink
        Me.TreeView1.Location = New System.Drawing.Point(12, 6)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(302, 263)
        Me.TreeView1.TabIndex = 368
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.Pink
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(12, 355)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(770, 163)
        Me.ListView1.TabIndex = 367
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RECORDSLABEL.ForeColor = System.Drawing.Color.Black
        Me.RECORDSLABEL.Location = New System.Drawing.Point(106, 279)
        Me.RECORDSLABEL.Name = "RECORDSLABEL"
        Me.RECORDSLABEL.Size = New System.Drawing.Size(188, 32)
        Me.RECORDSLABEL.TabIndex = 378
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
        Me.SAVEBUTTON.Location = New System.Drawing.Point(250, 317)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.SAVEBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.SAVEBUTTON.TabIndex = 372
        Me.SAVEBUTTON.Text = "حفظ"
        '
        'DELETEBUTTON
        '
        Me.DELETEBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DELETEBUTTON.DefaultScheme = True
        Me.DELETEBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DELETEBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DELETEBUTTON.Hint = ""
        Me.DELETEBUTTON.Location = New System.Drawing.Point(10, 317)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.DELETEBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.DELETEBUTTON.TabIndex = 374
        Me.DELETEBUTTON.Text = "حذف"
        '
        'ADDBUTTON
        '
        Me.ADDBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ADDBUTTON.DefaultScheme = True
        Me.ADDBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ADDBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ADDBUTTON.Hint = ""
        Me.ADDBUTTON.Location = New System.Drawing.Point(330, 317)
        Me.ADDBUTTON.Name = "ADDBUTTON"
        Me.ADDBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ADDBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.ADDBUTTON.TabIndex = 369
        Me.ADDBUTTON.Text = "اضافة"
        '
        'EDITBUTTON
        '
        Me.EDITBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.EDITBUTTON.DefaultScheme = True
        Me.EDITBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EDITBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.EDITBUTTON.Hint = ""
        Me.EDITBUTTON.Location = New System.Drawing.Point(170, 317)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.EDITBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.EDITBUTTON.TabIndex = 375
        Me.EDITBUTTON.Text = "تعديل"
        '
        'BUTTONCANCEL
        '
        Me.BUTTONCANCEL.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BUTTONCANCEL.DefaultScheme = True
        Me.BUTTONCANCEL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BUTTONCANCEL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BUTTONCANCEL.Hint = ""
        Me.BUTTONCANCEL.Location = New System.Drawing.Point(90, 317)
        Me.BUTTONCANCEL.Name = "BUTTONCANCEL"
        Me.BUTTONCANCEL.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.BUTTONCANCEL.Size = New System.Drawing.Size(80, 32)
        Me.BUTTONCANCEL.TabIndex = 377
        Me.BUTTONCANCEL.Text = "الغاء"
        '
        'LASTBUTTON
        '
        Me.LASTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LASTBUTTON.DefaultScheme = True
        Me.LASTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LASTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LASTBUTTON.Hint = ""
        Me.LASTBUTTON.Location = New System.Drawing.Point(10, 279)
        Me.LASTBUTTON.Name = "LASTBUTTON"
        Me.LASTBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.LASTBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.LASTBUTTON.TabIndex = 376
        Me.LASTBUTTON.Text = "| <"
        '
        'NEXTBUTTON
        '
        Me.NEXTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.NEXTBUTTON.DefaultScheme = True
        Me.NEXTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NEXTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NEXTBUTTON.Hint = ""
        Me.NEXTBUTTON.Location = New System.Drawing.Point(58, 279)
        Me.NEXTBUTTON.Name = "NEXTBUTTON"
        Me.NEXTBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.NEXTBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.NEXTBUTTON.TabIndex = 373
        Me.NEXTBUTTON.Text = "<"
        '
        'PREVIOUSBUTTON
        '
        Me.PREVIOUSBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PREVIOUSBUTTON.DefaultScheme = True
        Me.PREVIOUSBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PREVIOUSBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PREVIOUSBUTTON.Hint = ""
        Me.PREVIOUSBUTTON.Location = New System.Drawing.Point(294, 279)
        Me.PREVIOUSBUTTON.Name = "PREVIOUSBUTTON"
        Me.PREVIOUSBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.PREVIOUSBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.PREVIOUSBUTTON.TabIndex = 371
        Me.PREVIOUSBUTTON.Text = ">"
        '
        'FIRSTBUTTON
        '
        Me.FIRSTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FIRSTBUTTON.DefaultScheme = True
        Me.FIRSTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FIRSTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FIRSTBUTTON.Hint = ""
        Me.FIRSTBUTTON.Location = New System.Drawing.Point(342, 279)
        Me.FIRSTBUTTON.Name = "FIRSTBUTTON"
        Me.FIRSTBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.FIRSTBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.FIRSTBUTTON.TabIndex = 370
        Me.FIRSTBUTTON.Text = "> |"
        '
        'frmEgyClub6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.ClientSize = New System.Drawing.Size(790, 530)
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
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.TEXT9)
        Me.Controls.Add(Me.TEXT3)
        Me.Controls.Add(Me.TEXT7)
        Me.Controls.Add(Me.TEXT6)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TEXT10)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TEXT8)
        Me.Controls.Add(Me.TEXT5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TEXT4)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.Label6)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmEgyClub6"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " الاشتراكات"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TEXT9 As System.Windows.Forms.ComboBox
    Friend WithEvents TEXT3 As System.Windows.Forms.ComboBox
    Friend WithEvents TEXT7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TEXT6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TEXT10 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TEXT8 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TEXT4 As System.Windows.Forms.ComboBox
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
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
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
