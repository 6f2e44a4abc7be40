<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClub2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents TEXT4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TEXT2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TEXT3 As System.Windows.Forms.TextBox
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClub2))
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection()
        Me.TEXT4 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TEXT2 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TEXT3 = New System.Windows.Forms.TextBox
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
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
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.SuspendLayout()
        '
        'TEXT4
        '
        Me.TEXT4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT4.Location = New System.Drawing.Point(310, 89)
        Me.TEXT4.Name = "TEXT4"
        Me.TEXT4.Size = New System.Drawing.Size(388, 25)
        Me.TEXT4.TabIndex = 61
        Me.TEXT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(740, 89)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 19)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "البيان"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT2
        '
        Me.TEXT2.Location = New System.Drawing.Point(310, 37)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.Size = New System.Drawing.Size(388, 27)
        Me.TEXT2.TabIndex = 60
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(721, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 19)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = " المشرف"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(747, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 19)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "كود "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TEXT3
        '
        Me.TEXT3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT3.Location = New System.Drawing.Point(310, 64)
        Me.TEXT3.Name = "TEXT3"
        Me.TEXT3.Size = New System.Drawing.Size(388, 25)
        Me.TEXT3.TabIndex = 56
        Me.TEXT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TEXT1
        '
        Me.TEXT1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TEXT1.Location = New System.Drawing.Point(310, 12)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(388, 25)
        Me.TEXT1.TabIndex = 55
        Me.TEXT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(712, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 19)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = " المجموعة"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RECORDSLABEL
        '
        Me.RECORDSLABEL.BackColor = System.Drawing.Color.Pink
        Me.RECORDSLABEL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RECORDSLABEL.ForeColor = System.Drawing.Color.Black
        Me.RECORDSLABEL.Location = New System.Drawing.Point(107, 124)
        Me.RECORDSLABEL.Name = "RECORDSLABEL"
        Me.RECORDSLABEL.Size = New System.Drawing.Size(188, 32)
        Me.RECORDSLABEL.TabIndex = 341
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
        Me.SAVEBUTTON.Location = New System.Drawing.Point(251, 162)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.SAVEBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.SAVEBUTTON.TabIndex = 335
        Me.SAVEBUTTON.Text = "حفظ"
        '
        'DELETEBUTTON
        '
        Me.DELETEBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DELETEBUTTON.DefaultScheme = True
        Me.DELETEBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DELETEBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.DELETEBUTTON.Hint = ""
        Me.DELETEBUTTON.Location = New System.Drawing.Point(11, 162)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.DELETEBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.DELETEBUTTON.TabIndex = 337
        Me.DELETEBUTTON.Text = "حذف"
        '
        'ADDBUTTON
        '
        Me.ADDBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ADDBUTTON.DefaultScheme = True
        Me.ADDBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ADDBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ADDBUTTON.Hint = ""
        Me.ADDBUTTON.Location = New System.Drawing.Point(331, 162)
        Me.ADDBUTTON.Name = "ADDBUTTON"
        Me.ADDBUTTON.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.ADDBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.ADDBUTTON.TabIndex = 332
        Me.ADDBUTTON.Text = "اضافة"
        '
        'EDITBUTTON
        '
        Me.EDITBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.EDITBUTTON.DefaultScheme = True
        Me.EDITBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EDITBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.EDITBUTTON.Hint = ""
        Me.EDITBUTTON.Location = New System.Drawing.Point(171, 162)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.EDITBUTTON.Size = New System.Drawing.Size(80, 32)
        Me.EDITBUTTON.TabIndex = 338
        Me.EDITBUTTON.Text = "تعديل"
        '
        'BUTTONCANCEL
        '
        Me.BUTTONCANCEL.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BUTTONCANCEL.DefaultScheme = True
        Me.BUTTONCANCEL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BUTTONCANCEL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BUTTONCANCEL.Hint = ""
        Me.BUTTONCANCEL.Location = New System.Drawing.Point(91, 162)
        Me.BUTTONCANCEL.Name = "BUTTONCANCEL"
        Me.BUTTONCANCEL.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.BUTTONCANCEL.Size = New System.Drawing.Size(80, 32)
        Me.BUTTONCANCEL.TabIndex = 340
        Me.BUTTONCANCEL.Text = "الغاء"
        '
        'LASTBUTTON
        '
        Me.LASTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LASTBUTTON.DefaultScheme = True
        Me.LASTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LASTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LASTBUTTON.Hint = ""
        Me.LASTBUTTON.Location = New System.Drawing.Point(11, 124)
        Me.LASTBUTTON.Name = "LASTBUTTON"
        Me.LASTBUTTON.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.LASTBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.LASTBUTTON.TabIndex = 339
        Me.LASTBUTTON.Text = "| <"
        '
        'NEXTBUTTON
        '
        Me.NEXTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.NEXTBUTTON.DefaultScheme = True
        Me.NEXTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.NEXTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.NEXTBUTTON.Hint = ""
        Me.NEXTBUTTON.Location = New System.Drawing.Point(59, 124)
        Me.NEXTBUTTON.Name = "NEXTBUTTON"
        Me.NEXTBUTTON.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.NEXTBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.NEXTBUTTON.TabIndex = 336
        Me.NEXTBUTTON.Text = "<"
        '
        'PREVIOUSBUTTON
        '
        Me.PREVIOUSBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PREVIOUSBUTTON.DefaultScheme = True
        Me.PREVIOUSBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PREVIOUSBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PREVIOUSBUTTON.Hint = ""
        Me.PREVIOUSBUTTON.Location = New System.Drawing.Point(295, 124)
        Me.PREVIOUSBUTTON.Name = "PREVIOUSBUTTON"
        Me.PREVIOUSBUTTON.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.PREVIOUSBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.PREVIOUSBUTTON.TabIndex = 334
        Me.PREVIOUSBUTTON.Text = ">"
        '
        'FIRSTBUTTON
        '
        Me.FIRSTBUTTON.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FIRSTBUTTON.DefaultScheme = True
        Me.FIRSTBUTTON.DialogResult = System.Windows.Forms.DialogResult.None
        Me.FIRSTBUTTON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FIRSTBUTTON.Hint = ""
        Me.FIRSTBUTTON.Location = New System.Drawing.Point(343, 124)
        Me.FIRSTBUTTON.Name = "FIRSTBUTTON"
        Me.FIRSTBUTTON.Scheme = CType(2, PinkieControls.ButtonXP.Schemes)
        Me.FIRSTBUTTON.Size = New System.Drawing.Size(48, 32)
        Me.FIRSTBUTTON.TabIndex = 333
        Me.FIRSTBUTTON.Text = "> |"
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.Pink
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(11, 382)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(770, 136)
        Me.ListView1.TabIndex = 342
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.Pink
        Me.TreeView1.Location = New System.Drawing.Point(11, 200)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(770, 168)
        Me.TreeView1.TabIndex = 354
        '
        'frmClub2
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
        Me.Controls.Add(Me.TEXT4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TEXT3)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmEgyClub2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "المجموعات"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
