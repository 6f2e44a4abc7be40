Partial Class wz
    Inherits System.Windows.Forms.Form

    Friend WithEvents SerialDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateenterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EnterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableAdapterManager As clubDataSet27TableAdapters.TableAdapterManager
    Friend WithEvents SaTableAdapter As clubDataSet27TableAdapters.saTableAdapter
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents SaCheckBox As CheckBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Button3 As Button

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Me.components = New System.ComponentModel.Container()
        Me.SaTableAdapter = New clubDataSet27TableAdapters.saTableAdapter()
        Me.TableAdapterManager = New clubDataSet27TableAdapters.TableAdapterManager()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TabControl1 = New TabControl()
        Me.TabPage1 = New TabPage()
        Me.TabPage2 = New TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New PictureBox()
        Me.Label1 = New Label()
        Me.GroupBox4 = New GroupBox()
        Me.SaCheckBox = New CheckBox()
        Me.Button1 = New Button()
        Me.Button2 = New Button()
        Me.GroupBox5 = New GroupBox()
        Me.Button3 = New Button()
        Me.PictureBox2 = New PictureBox()
        Me.Label10 = New Label()
        Me.GroupBox12 = New GroupBox()
        Me.Button10 = New Button()
        Me.Button11 = New Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.SuspendLayout()
        '
        'SaTableAdapter
        '
        Me.SaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = club.clubDataSet27TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(520, 360)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(512, 334)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "الخطوة الأولى"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(512, 334)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "الخطوة الثانية"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.PictureBox2)
        Me.TabPage5.Controls.Add(Me.Label10)
        Me.TabPage5.Controls.Add(Me.GroupBox12)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(512, 334)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "الخطوة الأخيرة"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(380, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(110, 110)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(350, 40)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "معالج إعداد البرنامج"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.SaCheckBox)
        Me.GroupBox4.Location = New System.Drawing.Point(20, 150)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(470, 100)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.Text = ""
        '
        'SaCheckBox
        '
        Me.SaCheckBox.Location = New System.Drawing.Point(20, 40)
        Me.SaCheckBox.Name = "SaCheckBox"
        Me.SaCheckBox.Size = New System.Drawing.Size(430, 20)
        Me.SaCheckBox.TabIndex = 0
        Me.SaCheckBox.Text = "قاعدة بيانات جديدة"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(380, 280)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 32)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "التالي"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(20, 280)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 32)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "إلغاء"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(20, 20)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(470, 230)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.Text = ""
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(20, 280)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 32)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "السابق"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(380, 20)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(110, 110)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(20, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(350, 40)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "تم الإعداد"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Button10)
        Me.GroupBox12.Controls.Add(Me.Button11)
        Me.GroupBox12.Location = New System.Drawing.Point(20, 230)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(470, 90)
        Me.GroupBox12.TabIndex = 2
        Me.GroupBox12.Text = ""
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(340, 35)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(110, 32)
        Me.Button10.TabIndex = 0
        Me.Button10.Text = "إنهاء"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(20, 35)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(110, 32)
        Me.Button11.TabIndex = 1
        Me.Button11.Text = "السابق"
        '
        'wz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 360)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "wz"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "معالج الإعداد"
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
