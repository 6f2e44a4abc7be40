<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lst1 = New System.Windows.Forms.ListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmd3 = New System.Windows.Forms.Button()
        Me.cmd2 = New System.Windows.Forms.Button()
        Me.cmd1 = New System.Windows.Forms.Button()
        Me.pView = New System.Windows.Forms.PictureBox()
        Me.opt2 = New System.Windows.Forms.RadioButton()
        Me.sfdImages = New System.Windows.Forms.SaveFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.pView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lst1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 200)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(366, 73)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        Me.GroupBox1.Visible = False
        '
        'lst1
        '
        Me.lst1.FormattingEnabled = True
        Me.lst1.Location = New System.Drawing.Point(12, 19)
        Me.lst1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lst1.Name = "lst1"
        Me.lst1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lst1.Size = New System.Drawing.Size(345, 43)
        Me.lst1.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmd3)
        Me.GroupBox2.Controls.Add(Me.cmd2)
        Me.GroupBox2.Controls.Add(Me.cmd1)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 287)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(366, 65)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        '
        'cmd3
        '
        Me.cmd3.Location = New System.Drawing.Point(245, 19)
        Me.cmd3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmd3.Name = "cmd3"
        Me.cmd3.Size = New System.Drawing.Size(110, 36)
        Me.cmd3.TabIndex = 7
        Me.cmd3.Text = "رؤية التفاصيل"
        Me.cmd3.UseVisualStyleBackColor = True
        '
        'cmd2
        '
        Me.cmd2.Location = New System.Drawing.Point(127, 19)
        Me.cmd2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmd2.Name = "cmd2"
        Me.cmd2.Size = New System.Drawing.Size(110, 36)
        Me.cmd2.TabIndex = 6
        Me.cmd2.Text = "حذف التحديد"
        Me.cmd2.UseVisualStyleBackColor = True
        Me.cmd2.Visible = False
        '
        'cmd1
        '
        Me.cmd1.Location = New System.Drawing.Point(10, 19)
        Me.cmd1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmd1.Name = "cmd1"
        Me.cmd1.Size = New System.Drawing.Size(110, 36)
        Me.cmd1.TabIndex = 5
        Me.cmd1.Text = "انشاء جديد"
        Me.cmd1.UseVisualStyleBackColor = True
        Me.cmd1.Visible = False
        '
        'pView
        '
        Me.pView.Location = New System.Drawing.Point(14, 8)
        Me.pView.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.pView.Name = "pView"
        Me.pView.Size = New System.Drawing.Size(364, 279)
        Me.pView.TabIndex = 13
        Me.pView.TabStop = False
        '
        'opt2
        '
        Me.opt2.AutoSize = True
        Me.opt2.Checked = True
        Me.opt2.Location = New System.Drawing.Point(586, 204)
        Me.opt2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.opt2.Name = "opt2"
        Me.opt2.Size = New System.Drawing.Size(58, 17)
        Me.opt2.TabIndex = 12
        Me.opt2.TabStop = True
        Me.opt2.Text = "RadioButton1"
        Me.opt2.UseVisualStyleBackColor = True
        Me.opt2.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(211, 12)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(120, 50)
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 348)
        Me.Controls.Add(Me.pView)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.opt2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form10"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " التفاصيل"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.pView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lst1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmd3 As System.Windows.Forms.Button
    Friend WithEvents cmd2 As System.Windows.Forms.Button
    Friend WithEvents cmd1 As System.Windows.Forms.Button
    Friend WithEvents pView As System.Windows.Forms.PictureBox
    Friend WithEvents opt2 As System.Windows.Forms.RadioButton
    Friend WithEvents sfdImages As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
