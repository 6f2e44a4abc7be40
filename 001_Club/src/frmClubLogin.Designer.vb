<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClubLogin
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
        Me.OKBUTTON = New System.Windows.Forms.Button
        Me.CANCELBUTTON = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(254, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "اسم المستخدم"
        '
        'TEXT1
        '
        Me.TEXT1.Location = New System.Drawing.Point(24, 24)
        Me.TEXT1.Name = "TEXT1"
        Me.TEXT1.Size = New System.Drawing.Size(210, 26)
        Me.TEXT1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(254, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "كلمة المرور"
        '
        'TEXT2
        '
        Me.TEXT2.Location = New System.Drawing.Point(24, 64)
        Me.TEXT2.Name = "TEXT2"
        Me.TEXT2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TEXT2.Size = New System.Drawing.Size(210, 26)
        Me.TEXT2.TabIndex = 3
        '
        'OKBUTTON
        '
        Me.OKBUTTON.Location = New System.Drawing.Point(164, 112)
        Me.OKBUTTON.Name = "OKBUTTON"
        Me.OKBUTTON.Size = New System.Drawing.Size(100, 34)
        Me.OKBUTTON.TabIndex = 4
        Me.OKBUTTON.Text = "دخول"
        Me.OKBUTTON.UseVisualStyleBackColor = True
        '
        'CANCELBUTTON
        '
        Me.CANCELBUTTON.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CANCELBUTTON.Location = New System.Drawing.Point(44, 112)
        Me.CANCELBUTTON.Name = "CANCELBUTTON"
        Me.CANCELBUTTON.Size = New System.Drawing.Size(100, 34)
        Me.CANCELBUTTON.TabIndex = 5
        Me.CANCELBUTTON.Text = "خروج"
        Me.CANCELBUTTON.UseVisualStyleBackColor = True
        '
        'frmClubLogin
        '
        Me.AcceptButton = Me.OKBUTTON
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 19)
        Me.BackColor = System.Drawing.Color.Pink
        Me.CancelButton = Me.CANCELBUTTON
        Me.ClientSize = New System.Drawing.Size(390, 166)
        Me.Controls.Add(Me.CANCELBUTTON)
        Me.Controls.Add(Me.OKBUTTON)
        Me.Controls.Add(Me.TEXT2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TEXT1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClubLogin"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تسجيل الدخول"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TEXT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TEXT2 As System.Windows.Forms.TextBox
    Friend WithEvents OKBUTTON As System.Windows.Forms.Button
    Friend WithEvents CANCELBUTTON As System.Windows.Forms.Button
End Class
