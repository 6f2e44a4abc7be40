Partial Class Form288
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form288))
        Dim cBlendItems1 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems2 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems3 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems4 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems5 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems6 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems7 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems8 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems9 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems10 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems11 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems12 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems13 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems14 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems15 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems16 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems17 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Dim cBlendItems18 As CustomControls.cBlendItems = New CustomControls.cBlendItems()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EventLog1 = New System.Diagnostics.EventLog()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventLog1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EventLog1
        '
        Me.EventLog1.SynchronizingObject = Me
        '
        'ReportViewer1
        '
        ReportDataSource6.Name = "DataSet1"
        ReportDataSource6.Value = Me.BindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.Location = New System.Drawing.Point(445, 272)
        Me.ReportViewer1.Size = New System.Drawing.Size(327, 287)
        Me.ReportViewer1.TabIndex = 32
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
        '
        'Form288
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "Form288"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "توليد باكود"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventLog1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
