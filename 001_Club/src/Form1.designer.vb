<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.عنالبرنامجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.البياناتالاساسيةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.البياناتالاساسيةToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.بياناتالصفوفToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بياناتالطلابToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بياناتالطلابToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.بياناتالمعلمينToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.استيرادقاعدةبياناتمنجهازآخرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.استيرادالبياناتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.معالجاعدادالبرنامجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ربطقاعدةالبياناتبالشبكةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.إنهاءالبرنامجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بياناتالمواظبةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تسجيلغيابToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تسجيلغياببنموذجغيابToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تسجيلتأخرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تعديلبياناتالحضورToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.حذفبياناتحضورToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تحديثبياناتالبصمةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.المخالفاتالسلوكيةوفرصالتعويضToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.المخالفاتالسلوكيةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.المخالفاتالسلوكيةToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.فرصالتعويضToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.اعداداتالرسائلToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.التقاريرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تقاريرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.تقاريرنظامالمقرراتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ارقامالطلابToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.date1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.ST_NUM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STNUMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateenterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CHECKINOUTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Att2000DataSet = New club.att2000DataSet()
        Me.CHECKINOUTTableAdapter = New club.att2000DataSetTableAdapters.CHECKINOUTTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CHECKINOUTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Att2000DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.عنالبرنامجToolStripMenuItem, Me.البياناتالاساسيةToolStripMenuItem, Me.بياناتالمواظبةToolStripMenuItem, Me.المخالفاتالسلوكيةوفرصالتعويضToolStripMenuItem, Me.اعداداتالرسائلToolStripMenuItem, Me.التقاريرToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(900, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'عنالبرنامجToolStripMenuItem
        '
        Me.عنالبرنامجToolStripMenuItem.Name = "عنالبرنامجToolStripMenuItem"
        Me.عنالبرنامجToolStripMenuItem.Text = "عن البرنامج"
        '
        'البياناتالاساسيةToolStripMenuItem
        '
        Me.البياناتالاساسيةToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.البياناتالاساسيةToolStripMenuItem1, Me.بياناتالصفوفToolStripMenuItem, Me.بياناتالطلابToolStripMenuItem, Me.بياناتالطلابToolStripMenuItem1, Me.بياناتالمعلمينToolStripMenuItem, Me.استيرادقاعدةبياناتمنجهازآخرToolStripMenuItem, Me.استيرادالبياناتToolStripMenuItem, Me.معالجاعدادالبرنامجToolStripMenuItem, Me.ربطقاعدةالبياناتبالشبكةToolStripMenuItem, Me.إنهاءالبرنامجToolStripMenuItem})
        Me.البياناتالاساسيةToolStripMenuItem.Name = "البياناتالاساسيةToolStripMenuItem"
        Me.البياناتالاساسيةToolStripMenuItem.Text = "البيانات الاساسية"
        '
        'البياناتالاساسيةToolStripMenuItem1
        '
        Me.البياناتالاساسيةToolStripMenuItem1.Name = "البياناتالاساسيةToolStripMenuItem1"
        Me.البياناتالاساسيةToolStripMenuItem1.Text = "البيانات الاساسية"
        '
        'بياناتالصفوفToolStripMenuItem
        '
        Me.بياناتالصفوفToolStripMenuItem.Name = "بياناتالصفوفToolStripMenuItem"
        Me.بياناتالصفوفToolStripMenuItem.Text = "بيانات الصفوف"
        '
        'بياناتالطلابToolStripMenuItem
        '
        Me.بياناتالطلابToolStripMenuItem.Name = "بياناتالطلابToolStripMenuItem"
        Me.بياناتالطلابToolStripMenuItem.Text = "بيانات الطلاب"
        '
        'بياناتالطلابToolStripMenuItem1
        '
        Me.بياناتالطلابToolStripMenuItem1.Name = "بياناتالطلابToolStripMenuItem1"
        Me.بياناتالطلابToolStripMenuItem1.Text = "بيانات الطلاب"
        '
        'بياناتالمعلمينToolStripMenuItem
        '
        Me.بياناتالمعلمينToolStripMenuItem.Name = "بياناتالمعلمينToolStripMenuItem"
        Me.بياناتالمعلمينToolStripMenuItem.Text = "بيانات المعلمين"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        '
        'استيرادقاعدةبياناتمنجهازآخرToolStripMenuItem
        '
        Me.استيرادقاعدةبياناتمنجهازآخرToolStripMenuItem.Name = "استيرادقاعدةبياناتمنجهازآخرToolStripMenuItem"
        Me.استيرادقاعدةبياناتمنجهازآخرToolStripMenuItem.Text = "استيراد قاعدة بيانات من جهاز آخر"
        '
        'استيرادالبياناتToolStripMenuItem
        '
        Me.استيرادالبياناتToolStripMenuItem.Name = "استيرادالبياناتToolStripMenuItem"
        Me.استيرادالبياناتToolStripMenuItem.Text = "استيراد البيانات"
        '
        'معالجاعدادالبرنامجToolStripMenuItem
        '
        Me.معالجاعدادالبرنامجToolStripMenuItem.Name = "معالجاعدادالبرنامجToolStripMenuItem"
        Me.معالجاعدادالبرنامجToolStripMenuItem.Text = "معالج اعداد البرنامج"
        '
        'ربطقاعدةالبياناتبالشبكةToolStripMenuItem
        '
        Me.ربطقاعدةالبياناتبالشبكةToolStripMenuItem.Name = "ربطقاعدةالبياناتبالشبكةToolStripMenuItem"
        Me.ربطقاعدةالبياناتبالشبكةToolStripMenuItem.Text = "ربط قاعدة البيانات بالشبكة"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        '
        'إنهاءالبرنامجToolStripMenuItem
        '
        Me.إنهاءالبرنامجToolStripMenuItem.Name = "إنهاءالبرنامجToolStripMenuItem"
        Me.إنهاءالبرنامجToolStripMenuItem.Text = "إنهاء البرنامج"
        '
        'بياناتالمواظبةToolStripMenuItem
        '
        Me.بياناتالمواظبةToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.تسجيلغيابToolStripMenuItem, Me.تسجيلغياببنموذجغيابToolStripMenuItem, Me.تسجيلتأخرToolStripMenuItem, Me.تعديلبياناتالحضورToolStripMenuItem, Me.حذفبياناتحضورToolStripMenuItem, Me.تحديثبياناتالبصمةToolStripMenuItem})
        Me.بياناتالمواظبةToolStripMenuItem.Name = "بياناتالمواظبةToolStripMenuItem"
        Me.بياناتالمواظبةToolStripMenuItem.Text = "المواظبة"
        '
        'تسجيلغيابToolStripMenuItem
        '
        Me.تسجيلغيابToolStripMenuItem.Name = "تسجيلغيابToolStripMenuItem"
        Me.تسجيلغيابToolStripMenuItem.Text = "تسجيل غياب"
        '
        'تسجيلغياببنموذجغيابToolStripMenuItem
        '
        Me.تسجيلغياببنموذجغيابToolStripMenuItem.Name = "تسجيلغياببنموذجغيابToolStripMenuItem"
        Me.تسجيلغياببنموذجغيابToolStripMenuItem.Text = "تسجيل غياب بنموذج غياب"
        '
        'تسجيلتأخرToolStripMenuItem
        '
        Me.تسجيلتأخرToolStripMenuItem.Name = "تسجيلتأخرToolStripMenuItem"
        Me.تسجيلتأخرToolStripMenuItem.Text = "تسجيل تأخر"
        '
        'تعديلبياناتالحضورToolStripMenuItem
        '
        Me.تعديلبياناتالحضورToolStripMenuItem.Name = "تعديلبياناتالحضورToolStripMenuItem"
        Me.تعديلبياناتالحضورToolStripMenuItem.Text = "تعديل بيانات الحضور"
        '
        'حذفبياناتحضورToolStripMenuItem
        '
        Me.حذفبياناتحضورToolStripMenuItem.Name = "حذفبياناتحضورToolStripMenuItem"
        Me.حذفبياناتحضورToolStripMenuItem.Text = "حذف بيانات حضور"
        '
        'تحديثبياناتالبصمةToolStripMenuItem
        '
        Me.تحديثبياناتالبصمةToolStripMenuItem.Name = "تحديثبياناتالبصمةToolStripMenuItem"
        Me.تحديثبياناتالبصمةToolStripMenuItem.Text = "تحديث بيانات البصمة"
        '
        'تToolStripMenuItem
        '
        Me.تToolStripMenuItem.Name = "تToolStripMenuItem"
        '
        'المخالفاتالسلوكيةوفرصالتعويضToolStripMenuItem
        '
        Me.المخالفاتالسلوكيةوفرصالتعويضToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.المخالفاتالسلوكيةToolStripMenuItem, Me.المخالفاتالسلوكيةToolStripMenuItem1, Me.فرصالتعويضToolStripMenuItem})
        Me.المخالفاتالسلوكيةوفرصالتعويضToolStripMenuItem.Name = "المخالفاتالسلوكيةوفرصالتعويضToolStripMenuItem"
        Me.المخالفاتالسلوكيةوفرصالتعويضToolStripMenuItem.Text = "المخالفات السلوكية وفرص التعويض"
        '
        'المخالفاتالسلوكيةToolStripMenuItem
        '
        Me.المخالفاتالسلوكيةToolStripMenuItem.Name = "المخالفاتالسلوكيةToolStripMenuItem"
        Me.المخالفاتالسلوكيةToolStripMenuItem.Text = "المخالفات السلوكية"
        '
        'المخالفاتالسلوكيةToolStripMenuItem1
        '
        Me.المخالفاتالسلوكيةToolStripMenuItem1.Name = "المخالفاتالسلوكيةToolStripMenuItem1"
        Me.المخالفاتالسلوكيةToolStripMenuItem1.Text = "المخالفات السلوكية"
        '
        'فرصالتعويضToolStripMenuItem
        '
        Me.فرصالتعويضToolStripMenuItem.Name = "فرصالتعويضToolStripMenuItem"
        Me.فرصالتعويضToolStripMenuItem.Text = "فرص التعويض"
        '
        'اعداداتالرسائلToolStripMenuItem
        '
        Me.اعداداتالرسائلToolStripMenuItem.Name = "اعداداتالرسائلToolStripMenuItem"
        Me.اعداداتالرسائلToolStripMenuItem.Text = "اعدادات الرسائل"
        '
        'التقاريرToolStripMenuItem
        '
        Me.التقاريرToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.تقاريرToolStripMenuItem, Me.تقاريرنظامالمقرراتToolStripMenuItem, Me.ارقامالطلابToolStripMenuItem})
        Me.التقاريرToolStripMenuItem.Name = "التقاريرToolStripMenuItem"
        Me.التقاريرToolStripMenuItem.Text = "التقارير"
        '
        'تقاريرToolStripMenuItem
        '
        Me.تقاريرToolStripMenuItem.Name = "تقاريرToolStripMenuItem"
        Me.تقاريرToolStripMenuItem.Text = "تقارير"
        '
        'تقاريرنظامالمقرراتToolStripMenuItem
        '
        Me.تقاريرنظامالمقرراتToolStripMenuItem.Name = "تقاريرنظامالمقرراتToolStripMenuItem"
        Me.تقاريرنظامالمقرراتToolStripMenuItem.Text = "تقارير نظام المقررات"
        '
        'ارقامالطلابToolStripMenuItem
        '
        Me.ارقامالطلابToolStripMenuItem.Name = "ارقامالطلابToolStripMenuItem"
        Me.ارقامالطلابToolStripMenuItem.Text = "ارقام الطلاب"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 578)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(900, 22)
        Me.StatusStrip1.TabIndex = 1
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.date1})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 40)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(200, 150)
        Me.DataGridView1.TabIndex = 2
        Me.DataGridView1.Visible = False
        '
        'date1
        '
        Me.date1.HeaderText = "date1"
        Me.date1.Name = "date1"
        '
        'DataGridView2
        '
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ST_NUM, Me.STNUMDataGridViewTextBoxColumn, Me.DateenterDataGridViewTextBoxColumn, Me.TimeDataGridViewTextBoxColumn})
        Me.DataGridView2.Location = New System.Drawing.Point(220, 40)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(400, 150)
        Me.DataGridView2.TabIndex = 3
        Me.DataGridView2.Visible = False
        '
        'ST_NUM
        '
        Me.ST_NUM.HeaderText = "ST_NUM"
        Me.ST_NUM.Name = "ST_NUM"
        '
        'STNUMDataGridViewTextBoxColumn
        '
        Me.STNUMDataGridViewTextBoxColumn.HeaderText = "ST_NUM"
        Me.STNUMDataGridViewTextBoxColumn.Name = "STNUMDataGridViewTextBoxColumn"
        '
        'DateenterDataGridViewTextBoxColumn
        '
        Me.DateenterDataGridViewTextBoxColumn.HeaderText = "Dateenter"
        Me.DateenterDataGridViewTextBoxColumn.Name = "DateenterDataGridViewTextBoxColumn"
        '
        'TimeDataGridViewTextBoxColumn
        '
        Me.TimeDataGridViewTextBoxColumn.HeaderText = "Time"
        Me.TimeDataGridViewTextBoxColumn.Name = "TimeDataGridViewTextBoxColumn"
        '
        'Att2000DataSet
        '
        Me.Att2000DataSet.DataSetName = "att2000DataSet"
        Me.Att2000DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CHECKINOUTTableAdapter
        '
        Me.CHECKINOUTTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CHECKINOUTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Att2000DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        
    End Sub


    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents عنالبرنامجToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents البياناتالاساسيةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents البياناتالاساسيةToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بياناتالصفوفToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents استيرادقاعدةبياناتمنجهازآخرToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents استيرادالبياناتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents معالجاعدادالبرنامجToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ربطقاعدةالبياناتبالشبكةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents إنهاءالبرنامجToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بياناتالطلابToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents المخالفاتالسلوكيةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents اعداداتالرسائلToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تقاريرToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents حذفبياناتحضورToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents date1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHECKINOUTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Att2000DataSet As club.att2000DataSet
    Friend WithEvents CHECKINOUTTableAdapter As club.att2000DataSetTableAdapters.CHECKINOUTTableAdapter
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents ST_NUM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STNUMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateenterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents بياناتالطلابToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بياناتالمعلمينToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تحديثبياناتالبصمةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بياناتالمواظبةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents التقاريرToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تقاريرنظامالمقرراتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ارقامالطلابToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تعديلبياناتالحضورToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تسجيلغياببنموذجغيابToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تسجيلغيابToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تسجيلتأخرToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents المخالفاتالسلوكيةToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents فرصالتعويضToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents المخالفاتالسلوكيةوفرصالتعويضToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
