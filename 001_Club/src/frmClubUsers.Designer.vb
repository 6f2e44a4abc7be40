<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClubUsers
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.TEXT1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TEXT2 = New System.Windows.Forms.TextBox
        Me.CHECK1 = New System.Windows.Forms.CheckBox
        Me.CHECK2 = New System.Windows.Forms.CheckBox
        Me.CHECK3 = New System.Windows.Forms.CheckBox
        Me.CHECK4 = New System.Windows.Forms.CheckBox
        Me.CHECK5 = New System.Windows.Forms.CheckBox
        Me.USERSLIST = New System.Windows.Forms.ListBox
        Me.NEWBUTTON = New System.Windows.Forms.Button
        Me.SAVEBUTTON = New System.Windows.Forms.Button
        Me.EDITBUTTON = New System.Windows.Forms.Button
        Me.DELETEBUTTON = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(434, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "اسم المستخدم"
        '
        'TEXT1
        '
        Me.TEXT1.Location = New System.Drawing.Point(214, 20)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(200, 26)
        Me.TEXT1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(434, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "كلمة المرور"
        '
        'TEXT2
        '
        Me.TEXT2.Location = New System.Drawing.Point(214, 58)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TEXT2.Size = New System.Drawing.Size(200, 26)
        Me.TEXT2.TabIndex = 3
        '
        'CHECK1
        '
        Me.CHECK1.AutoSize = True
        Me.CHECK1.Location = New System.Drawing.Point(300, 100)
        Me.CHECK1.Name = "CHECK1"
        Me.CHECK1.Size = New System.Drawing.Size(114, 23)
        Me.CHECK1.TabIndex = 4
        Me.CHECK1.Text = "قائمة النظام"
        '
        'CHECK2
        '
        Me.CHECK2.AutoSize = True
        Me.CHECK2.Location = New System.Drawing.Point(300, 130)
        Me.CHECK2.Name = "CHECK2"
        Me.CHECK2.Size = New System.Drawing.Size(114, 23)
        Me.CHECK2.TabIndex = 5
        Me.CHECK2.Text = "قائمة البيانات"
        '
        'CHECK3
        '
        Me.CHECK3.AutoSize = True
        Me.CHECK3.Location = New System.Drawing.Point(300, 160)
        Me.CHECK3.Name = "CHECK3"
        Me.CHECK3.Size = New System.Drawing.Size(114, 23)
        Me.CHECK3.TabIndex = 6
        Me.CHECK3.Text = "حفظ البيانات"
        '
        'CHECK4
        '
        Me.CHECK4.AutoSize = True
        Me.CHECK4.Location = New System.Drawing.Point(300, 190)
        Me.CHECK4.Name = "CHECK4"
        Me.CHECK4.Size = New System.Drawing.Size(114, 23)
        Me.CHECK4.TabIndex = 7
        Me.CHECK4.Text = "تعديل البيانات"
        '
        'CHECK5
        '
        Me.CHECK5.AutoSize = True
        Me.CHECK5.Location = New System.Drawing.Point(300, 220)
        Me.CHECK5.Name = "CHECK5"
        Me.CHECK5.Size = New System.Drawing.Size(114, 23)
        Me.CHECK5.TabIndex = 8
        Me.CHECK5.Text = "حذف البيانات"
        '
        'USERSLIST
        '
        Me.USERSLIST.BackColor = System.Drawing.Color.Pink
        Me.USERSLIST.ItemHeight = 19
        Me.USERSLIST.Location = New System.Drawing.Point(12, 20)
        Me.USERSLIST.Name = "USERSLIST"
        Me.USERSLIST.Size = New System.Drawing.Size(180, 232)
        Me.USERSLIST.TabIndex = 9
        '
        'NEWBUTTON
        '
        Me.NEWBUTTON.Location = New System.Drawing.Point(434, 268)
        Me.NEWBUTTON.Name = "NEWBUTTON"
        Me.NEWBUTTON.Size = New System.Drawing.Size(96, 34)
        Me.NEWBUTTON.TabIndex = 10
        Me.NEWBUTTON.Text = "جديد"
        Me.NEWBUTTON.UseVisualStyleBackColor = True
        '
        'SAVEBUTTON
        '
        Me.SAVEBUTTON.Location = New System.Drawing.Point(326, 268)
        Me.SAVEBUTTON.Name = "SAVEBUTTON"
        Me.SAVEBUTTON.Size = New System.Drawing.Size(96, 34)
        Me.SAVEBUTTON.TabIndex = 11
        Me.SAVEBUTTON.Text = "حفظ"
        Me.SAVEBUTTON.UseVisualStyleBackColor = True
        '
        'EDITBUTTON
        '
        Me.EDITBUTTON.Location = New System.Drawing.Point(218, 268)
        Me.EDITBUTTON.Name = "EDITBUTTON"
        Me.EDITBUTTON.Size = New System.Drawing.Size(96, 34)
        Me.EDITBUTTON.TabIndex = 12
        Me.EDITBUTTON.Text = "تعديل"
        Me.EDITBUTTON.UseVisualStyleBackColor = True
        '
        'DELETEBUTTON
        '
        Me.DELETEBUTTON.Location = New System.Drawing.Point(110, 268)
        Me.DELETEBUTTON.Name = "DELETEBUTTON"
        Me.DELETEBUTTON.Size = New System.Drawing.Size(96, 34)
        Me.DELETEBUTTON.TabIndex = 13
        Me.DELETEBUTTON.Text = "حذف"
        Me.DELETEBUTTON.UseVisualStyleBackColor = True
        '
        'frmClubUsers
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.Pink
        Me.ClientSize = New System.Drawing.Size(560, 320)
        Me.Controls.Add(Me.DELETEBUTTON)
        Me.Controls.Add(Me.EDITBUTTON)
        Me.Controls.Add(Me.SAVEBUTTON)
        Me.Controls.Add(Me.NEWBUTTON)
        Me.Controls.Add(Me.USERSLIST)
        Me.Controls.Add(Me.CHECK5)
        Me.Controls.Add(Me.CHECK4)
        Me.Controls.Add(Me.CHECK3)
        Me.Controls.Add(Me.CHECK2)
        Me.Controls.Add(Me.CHECK1)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmClubUsers"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "المستخدمون"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents CHECK1 As System.Windows.Forms.CheckBox
    Friend WithEvents CHECK2 As System.Windows.Forms.CheckBox
    Friend WithEvents CHECK3 As System.Windows.Forms.CheckBox
    Friend WithEvents CHECK4 As System.Windows.Forms.CheckBox
    Friend WithEvents CHECK5 As System.Windows.Forms.CheckBox
    Friend WithEvents USERSLIST As System.Windows.Forms.ListBox
    Friend WithEvents NEWBUTTON As System.Windows.Forms.Button
    Friend WithEvents SAVEBUTTON As System.Windows.Forms.Button
    Friend WithEvents EDITBUTTON As System.Windows.Forms.Button
    Friend WithEvents DELETEBUTTON As System.Windows.Forms.Button
End Class
