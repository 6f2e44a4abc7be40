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
        Dim cBlendItems1 As cBlendItems = New cBlendItems()
        Dim cBlendItems2 As cBlendItems = New cBlendItems()
        Dim cBlendItems3 As cBlendItems = New cBlendItems()
        Dim cBlendItems4 As cBlendItems = New cBlendItems()
        Dim cBlendItems5 As cBlendItems = New cBlendItems()
        Dim cBlendItems6 As cBlendItems = New cBlendItems()
        Dim cBlendItems7 As cBlendItems = New cBlendItems()
        Dim cBlendItems8 As cBlendItems = New cBlendItems()
        Dim cBlendItems9 As cBlendItems = New cBlendItems()
        Dim cBlendItems10 As cBlendItems = New cBlendItems()
        Dim cBlendItems11 As cBlendItems = New cBlendItems()
        Dim cBlendItems12 As cBlendItems = New cBlendItems()
        Dim cBlendItems13 As cBlendItems = New cBlendItems()
        Dim cBlendItems14 As cBlendItems = New cBlendItems()
        Dim cBlendItems15 As cBlendItems = New cBlendItems()
        Dim cBlendItems16 As cBlendItems = New cBlendItems()
        Dim cBlendItems17 As cBlendItems = New cBlendItems()
        Dim cBlendItems18 As cBlendItems = New cBlendItems()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EventLog1 = New System.Diagnostics.EventLog()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.lblnameen = New System.Windows.Forms.Label()
        Me.lblsl = New System.Windows.Forms.Label()
        Me.lblinfo = New System.Windows.Forms.Label()
        Me.GLabel1 = New gLabel()
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.lblmsg = New System.Windows.Forms.Label()
        Me.picright = New System.Windows.Forms.PictureBox()
        Me.picwrong = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GLabel2 = New gLabel()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.GLabel3 = New gLabel()
        Me.txtcode = New System.Windows.Forms.TextBox()
        Me.GLabel4 = New gLabel()
        Me.txtclub = New System.Windows.Forms.TextBox()
        Me.GLabel5 = New gLabel()
        Me.txtcol = New System.Windows.Forms.TextBox()
        Me.GLabel6 = New gLabel()
        Me.txtnameen = New System.Windows.Forms.TextBox()
        Me.GLabel7 = New gLabel()
        Me.txtcoden = New System.Windows.Forms.TextBox()
        Me.GLabel8 = New gLabel()
        Me.txtnote = New System.Windows.Forms.TextBox()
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
        'lblnameen
        '
        Me.lblnameen.Location = New System.Drawing.Point(20, 10)
        Me.lblnameen.Name = "lblnameen"
        Me.lblnameen.Size = New System.Drawing.Size(400, 24)
        Me.lblnameen.TabIndex = 1
        Me.lblnameen.Text = ""
        Me.lblnameen.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        '
        'lblsl
        '
        Me.lblsl.Location = New System.Drawing.Point(20, 40)
        Me.lblsl.Name = "lblsl"
        Me.lblsl.Size = New System.Drawing.Size(400, 20)
        Me.lblsl.TabIndex = 2
        Me.lblsl.Text = ""
        '
        'lblinfo
        '
        Me.lblinfo.Location = New System.Drawing.Point(20, 65)
        Me.lblinfo.Name = "lblinfo"
        Me.lblinfo.Size = New System.Drawing.Size(400, 20)
        Me.lblinfo.TabIndex = 3
        Me.lblinfo.Text = ""
        '
        'GLabel1
        '
        Me.GLabel1.Location = New System.Drawing.Point(310, 105)
        Me.GLabel1.Name = "GLabel1"
        Me.GLabel1.Size = New System.Drawing.Size(110, 24)
        Me.GLabel1.TabIndex = 4
        Me.GLabel1.Text = "رقم العضو"
        '
        'txtid
        '
        Me.txtid.Location = New System.Drawing.Point(20, 105)
        Me.txtid.Name = "txtid"
        Me.txtid.Size = New System.Drawing.Size(280, 24)
        Me.txtid.TabIndex = 5
        Me.txtid.Enabled = False
        Me.txtid.Font = New System.Drawing.Font("Tahoma", 12.0!)
        '
        'lblmsg
        '
        Me.lblmsg.Location = New System.Drawing.Point(20, 140)
        Me.lblmsg.Name = "lblmsg"
        Me.lblmsg.Size = New System.Drawing.Size(400, 30)
        Me.lblmsg.TabIndex = 6
        Me.lblmsg.Text = ""
        Me.lblmsg.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblmsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picright
        '
        Me.picright.Location = New System.Drawing.Point(20, 180)
        Me.picright.Name = "picright"
        Me.picright.Size = New System.Drawing.Size(64, 64)
        Me.picright.TabIndex = 7
        Me.picright.BackColor = System.Drawing.Color.Green
        Me.picright.Visible = False
        '
        'picwrong
        '
        Me.picwrong.Location = New System.Drawing.Point(90, 180)
        Me.picwrong.Name = "picwrong"
        Me.picwrong.Size = New System.Drawing.Size(64, 64)
        Me.picwrong.TabIndex = 8
        Me.picwrong.BackColor = System.Drawing.Color.Red
        Me.picwrong.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(300, 180)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(120, 140)
        Me.PictureBox3.TabIndex = 9
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'GLabel2
        '
        Me.GLabel2.Location = New System.Drawing.Point(650, 10)
        Me.GLabel2.Name = "GLabel2"
        Me.GLabel2.Size = New System.Drawing.Size(120, 22)
        Me.GLabel2.TabIndex = 10
        Me.GLabel2.Text = "الاسم"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(445, 10)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(200, 22)
        Me.txtname.TabIndex = 11
        Me.txtname.ReadOnly = True
        '
        'GLabel3
        '
        Me.GLabel3.Location = New System.Drawing.Point(650, 44)
        Me.GLabel3.Name = "GLabel3"
        Me.GLabel3.Size = New System.Drawing.Size(120, 22)
        Me.GLabel3.TabIndex = 12
        Me.GLabel3.Text = "الرقم"
        '
        'txtcode
        '
        Me.txtcode.Location = New System.Drawing.Point(445, 44)
        Me.txtcode.Name = "txtcode"
        Me.txtcode.Size = New System.Drawing.Size(200, 22)
        Me.txtcode.TabIndex = 13
        Me.txtcode.ReadOnly = True
        '
        'GLabel4
        '
        Me.GLabel4.Location = New System.Drawing.Point(650, 78)
        Me.GLabel4.Name = "GLabel4"
        Me.GLabel4.Size = New System.Drawing.Size(120, 22)
        Me.GLabel4.TabIndex = 14
        Me.GLabel4.Text = "النادي"
        '
        'txtclub
        '
        Me.txtclub.Location = New System.Drawing.Point(445, 78)
        Me.txtclub.Name = "txtclub"
        Me.txtclub.Size = New System.Drawing.Size(200, 22)
        Me.txtclub.TabIndex = 15
        Me.txtclub.ReadOnly = True
        '
        'GLabel5
        '
        Me.GLabel5.Location = New System.Drawing.Point(650, 112)
        Me.GLabel5.Name = "GLabel5"
        Me.GLabel5.Size = New System.Drawing.Size(120, 22)
        Me.GLabel5.TabIndex = 16
        Me.GLabel5.Text = "الفئة"
        '
        'txtcol
        '
        Me.txtcol.Location = New System.Drawing.Point(445, 112)
        Me.txtcol.Name = "txtcol"
        Me.txtcol.Size = New System.Drawing.Size(200, 22)
        Me.txtcol.TabIndex = 17
        Me.txtcol.ReadOnly = True
        '
        'GLabel6
        '
        Me.GLabel6.Location = New System.Drawing.Point(650, 146)
        Me.GLabel6.Name = "GLabel6"
        Me.GLabel6.Size = New System.Drawing.Size(120, 22)
        Me.GLabel6.TabIndex = 18
        Me.GLabel6.Text = "الاسم بالإنجليزية"
        '
        'txtnameen
        '
        Me.txtnameen.Location = New System.Drawing.Point(445, 146)
        Me.txtnameen.Name = "txtnameen"
        Me.txtnameen.Size = New System.Drawing.Size(200, 22)
        Me.txtnameen.TabIndex = 19
        Me.txtnameen.ReadOnly = True
        '
        'GLabel7
        '
        Me.GLabel7.Location = New System.Drawing.Point(650, 180)
        Me.GLabel7.Name = "GLabel7"
        Me.GLabel7.Size = New System.Drawing.Size(120, 22)
        Me.GLabel7.TabIndex = 20
        Me.GLabel7.Text = "الرقم بالإنجليزية"
        '
        'txtcoden
        '
        Me.txtcoden.Location = New System.Drawing.Point(445, 180)
        Me.txtcoden.Name = "txtcoden"
        Me.txtcoden.Size = New System.Drawing.Size(200, 22)
        Me.txtcoden.TabIndex = 21
        Me.txtcoden.ReadOnly = True
        '
        'GLabel8
        '
        Me.GLabel8.Location = New System.Drawing.Point(650, 214)
        Me.GLabel8.Name = "GLabel8"
        Me.GLabel8.Size = New System.Drawing.Size(120, 22)
        Me.GLabel8.TabIndex = 22
        Me.GLabel8.Text = "ملاحظات"
        '
        'txtnote
        '
        Me.txtnote.Location = New System.Drawing.Point(445, 214)
        Me.txtnote.Name = "txtnote"
        Me.txtnote.Size = New System.Drawing.Size(200, 22)
        Me.txtnote.TabIndex = 23
        Me.txtnote.ReadOnly = True
        '
        'Form288
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.lblnameen)
        Me.Controls.Add(Me.lblsl)
        Me.Controls.Add(Me.lblinfo)
        Me.Controls.Add(Me.GLabel1)
        Me.Controls.Add(Me.txtid)
        Me.Controls.Add(Me.lblmsg)
        Me.Controls.Add(Me.picright)
        Me.Controls.Add(Me.picwrong)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.GLabel2)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.GLabel3)
        Me.Controls.Add(Me.txtcode)
        Me.Controls.Add(Me.GLabel4)
        Me.Controls.Add(Me.txtclub)
        Me.Controls.Add(Me.GLabel5)
        Me.Controls.Add(Me.txtcol)
        Me.Controls.Add(Me.GLabel6)
        Me.Controls.Add(Me.txtnameen)
        Me.Controls.Add(Me.GLabel7)
        Me.Controls.Add(Me.txtcoden)
        Me.Controls.Add(Me.GLabel8)
        Me.Controls.Add(Me.txtnote)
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
