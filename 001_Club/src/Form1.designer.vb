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
