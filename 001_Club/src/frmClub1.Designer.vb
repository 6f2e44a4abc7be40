<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClub1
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

    Friend WithEvents TEXT5 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TEXT4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TEXT6 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TEXT3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TEXT7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TEXT8 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TEXT9 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label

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
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClub1))
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.TEXT5 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TEXT4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TEXT6 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TEXT3 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TEXT2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TEXT1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TEXT7 = New System.Windows.Forms.DateTimePicker()
        Me.TEXT8 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TEXT9 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()

        Me.RECORDSLABEL = New System.Windows.Forms.Label()
        Me.SAVEBUTTON = New PinkieControls.ButtonXP()
        Me.DELETEBUTTON = New PinkieControls.ButtonXP()
        Me.ADDBUTTON = New PinkieControls.ButtonXP()
        Me.EDITBUTTON = New PinkieControls.ButtonXP()
        Me.BUTTONCANCEL = New PinkieControls.ButtonXP()
        Me.LASTBUTTON = New PinkieControls.ButtonXP()
        Me.NEXTBUTTON = New PinkieControls.ButtonXP()
        Me.PREVIOUSBUTTON = New PinkieControls.ButtonXP()
        Me.FIRSTBUTTON = New PinkieControls.ButtonXP()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.Pink
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(12, 332)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.ShowItemToolTips = True
        Me.ListView1.Size = New System.Drawing.Size(770, 186)
        Me.ListView1.TabIndex = 352
        Me.ToolTip1.SetToolTip(Me.ListView1, "نادى الاعضاء")
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'TEXT5
        '
        Me.TEXT5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT5.Location = New System.Drawing.Point(288, 116)
        Me.TEXT5.Name = "TEXT5"
        Me.TEXT5.Size = New System.Drawing.Size(388, 26)
        Me.TEXT5.TabIndex = 56
        Me.TEXT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(745, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 19)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "كود "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT4
        '
        Me.TEXT4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT4.Location = New System.Drawing.Point(288, 91)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.Size = New System.Drawing.Size(388, 26)
        Me.TEXT4.TabIndex = 55
        Me.TEXT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(728, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 19)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = " الهاتف"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT6
        '
        Me.TEXT6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT6.Location = New System.Drawing.Point(288, 141)
        Me.TEXT6.Name = "TEXT6"
        Me.TEXT6.Size = New System.Drawing.Size(388, 26)
        Me.TEXT6.TabIndex = 57
        Me.TEXT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(729, 116)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 19)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = " الجوال"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT3
        '
        Me.TEXT3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT3.Location = New System.Drawing.Point(288, 66)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TEXT3.Size = New System.Drawing.Size(388, 26)
        Me.TEXT3.TabIndex = 54
        Me.TEXT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(702, 167)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 19)
        Me.Label8.TabIndex = 67
        Me.Label8.Text = "تاريخ الميلاد"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT2
        '
        Me.TEXT2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT2.Location = New System.Drawing.Point(288, 41)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.Size = New System.Drawing.Size(388, 26)
        Me.TEXT2.TabIndex = 53
        Me.TEXT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(735, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 19)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "الاسم "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT1
        '
        Me.TEXT1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT1.Location = New System.Drawing.Point(288, 16)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(388, 26)
        Me.TEXT1.TabIndex = 52
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(729, 66)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 19)
        Me.Label15.TabIndex = 63
        Me.Label15.Text = "العنوان"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(738, 216)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 19)
        Me.Label9.TabIndex = 68
        Me.Label9.Text = "البيان"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT7
        '
        Me.TEXT7.CustomFormat = "dd/MM/yyyy"
        Me.TEXT7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT7.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TEXT7.Location = New System.Drawing.Point(288, 166)
        Me.TEXT7.Name = "TEXT7"
        Me.TEXT7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TEXT7.RightToLeftLayout = True
        Me.TEXT7.Size = New System.Drawing.Size(388, 26)
        Me.TEXT7.TabIndex = 58
        '
        'TEXT8
        '
        Me.TEXT8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT8.Location = New System.Drawing.Point(288, 191)
        Me.TEXT8.Name = "TEXT8"
        Me.TEXT8.Size = New System.Drawing.Size(388, 26)
        Me.TEXT8.TabIndex = 59
        Me.TEXT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(730, 191)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 19)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "المؤهل"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT9
        '
        Me.TEXT9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT9.Location = New System.Drawing.Point(288, 216)
        Me.TEXT9.Name = "TEXT9"
        Me.TEXT9.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TEXT9.Size = New System.Drawing.Size(388, 26)
        Me.TEXT9.TabIndex = 60
        Me.TEXT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(682, 141)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(94, 19)
        Me.Label14.TabIndex = 64
        Me.Label14.Text = "البريد الالكترونى"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RECORDSLABEL.ForeColor = System.Drawing.Color.Black
        Me.RECORDSLABEL.Location = New System.Drawing.Point(108, 256)
        Me.RECORDSLABEL.Name = "RECORDSLABEL"
        Me.RECORDSLABEL.Size = New System.Drawing.Size(188, 32)
        Me.RECORDSLABEL.TabIndex = 351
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
        Me.SAVEBUTTON.Location = New System.Drawing.Point(252, 294)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.SAVEBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.SAVEBUTTON.TabIndex = 345
        Me.SAVEBUTTON.Text = "حفظ"
        '
        'DELETEBUTTON
        '
        Me.DELETEBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DELETEBUTTON.DefaultScheme = True
        Me.DELETEBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DELETEBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DELETEBUTTON.Hint = ""
        Me.DELETEBUTTON.Location = New System.Drawing.Point(12, 294)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.DELETEBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.DELETEBUTTON.TabIndex = 347
        Me.DELETEBUTTON.Text = "حذف"
        '
        'ADDBUTTON
        '
        Me.ADDBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ADDBUTTON.DefaultScheme = True
        Me.ADDBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ADDBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ADDBUTTON.Hint = ""
        Me.ADDBUTTON.Location = New System.Drawing.Point(332, 294)
        Me.ADDBUTTON.Name = "ADDBUTTON"
        Me.ADDBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.ADDBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.ADDBUTTON.TabIndex = 342
        Me.ADDBUTTON.Text = "اضافة"
        '
        'EDITBUTTON
        '
        Me.EDITBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.EDITBUTTON.DefaultScheme = True
        Me.EDITBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EDITBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.EDITBUTTON.Hint = ""
        Me.EDITBUTTON.Location = New System.Drawing.Point(172, 294)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.EDITBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.EDITBUTTON.TabIndex = 348
        Me.EDITBUTTON.Text = "تعديل"
        '
        'BUTTONCANCEL
        '
        Me.BUTTONCANCEL.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BUTTONCANCEL.DefaultScheme = True
        Me.BUTTONCANCEL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BUTTONCANCEL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BUTTONCANCEL.Hint = ""
        Me.BUTTONCANCEL.Location = New System.Drawing.Point(92, 294)
        Me.BUTTONCANCEL.Name = "BUTTONCANCEL"
        Me.BUTTONCANCEL.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.BUTTONCANCEL.Size = New System.Drawing.Size(80, 32)
        Me.BUTTONCANCEL.TabIndex = 350
        Me.BUTTONCANCEL.Text = "الغاء"
        '
        'LASTBUTTON
        '
        Me.LASTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LASTBUTTON.DefaultScheme = True
        Me.LASTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LASTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LASTBUTTON.Hint = ""
        Me.LASTBUTTON.Location = New System.Drawing.Point(12, 256)
        Me.LASTBUTTON.Name = "LASTBUTTON"
        Me.LASTBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.LASTBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.LASTBUTTON.TabIndex = 349
        Me.LASTBUTTON.Text = "| <"
        '
        'NEXTBUTTON
        '
        Me.NEXTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.NEXTBUTTON.DefaultScheme = True
        Me.NEXTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NEXTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NEXTBUTTON.Hint = ""
        Me.NEXTBUTTON.Location = New System.Drawing.Point(60, 256)
        Me.NEXTBUTTON.Name = "NEXTBUTTON"
        Me.NEXTBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.NEXTBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.NEXTBUTTON.TabIndex = 346
        Me.NEXTBUTTON.Text = "<"
        '
        'PREVIOUSBUTTON
        '
        Me.PREVIOUSBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PREVIOUSBUTTON.DefaultScheme = True
        Me.PREVIOUSBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PREVIOUSBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PREVIOUSBUTTON.Hint = ""
        Me.PREVIOUSBUTTON.Location = New System.Drawing.Point(296, 256)
        Me.PREVIOUSBUTTON.Name = "PREVIOUSBUTTON"
        Me.PREVIOUSBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.PREVIOUSBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.PREVIOUSBUTTON.TabIndex = 344
        Me.PREVIOUSBUTTON.Text = ">"
        '
        'FIRSTBUTTON
        '
        Me.FIRSTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FIRSTBUTTON.DefaultScheme = True
        Me.FIRSTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FIRSTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FIRSTBUTTON.Hint = ""
        Me.FIRSTBUTTON.Location = New System.Drawing.Point(344, 256)
        Me.FIRSTBUTTON.Name = "FIRSTBUTTON"
        Me.FIRSTBUTTON.Scheme = PinkieControls.ButtonXP.Schemes.Silver
        Me.FIRSTBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.FIRSTBUTTON.TabIndex = 343
        Me.FIRSTBUTTON.Text = "> |"
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.Pink
        Me.TreeView1.Location = New System.Drawing.Point(12, 16)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(272, 226)
        Me.TreeView1.TabIndex = 353
        '
        'frmClub1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.ClientSize = New System.Drawing.Size(790, 530)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.ListView1)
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
        Me.Controls.Add(Me.TEXT5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TEXT4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TEXT6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TEXT3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TEXT7)
        Me.Controls.Add(Me.TEXT8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TEXT9)
        Me.Controls.Add(Me.Label14)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmEgyClub1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "المشرفون"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
