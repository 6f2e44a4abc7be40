<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.ST_DATABindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ST_DATABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet = New club.clubDataSet()
        Me.ClubDataSet14 = New club.clubDataSet14()
        Me.ClassBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.clubDataSet20 = New club.clubDataSet20()
        Me.maindataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.clubDataSet9999 = New club.clubDataSet9999()
        Me.gggggggBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.clubDataSet31 = New club.clubDataSet31()
        Me.smsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.clubDataSet33 = New club.clubDataSet33()
        Me.date2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.clubDataSet50 = New club.clubDataSet50()
        Me.Enter_OutBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.clubDataSet68 = New club.clubDataSet68()
        Me.uuuuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ST_DATATableAdapter = New club.clubDataSetTableAdapters.ST_DATATableAdapter()
        Me.TableAdapterManager = New club.clubDataSetTableAdapters.TableAdapterManager()
        Me.ClassTableAdapter = New club.clubDataSet14TableAdapters.classTableAdapter()
        Me.maindataTableAdapter = New club.clubDataSet20TableAdapters.maindataTableAdapter()
        Me.gggggggTableAdapter = New club.clubDataSet9999TableAdapters.gggggggTableAdapter()
        Me.smsTableAdapter = New club.clubDataSet31TableAdapters.smsTableAdapter()
        Me.date2TableAdapter = New club.clubDataSet33TableAdapters.date2TableAdapter()
        Me.Enter_OutTableAdapter = New club.clubDataSet50TableAdapters.Enter_OutTableAdapter()
        Me.uuuuTableAdapter = New club.clubDataSet68TableAdapters.uuuuTableAdapter()
        Me.API2TableAdapter = New club.clubDataSet14TableAdapters.classTableAdapter()
        Me.MainMobileOrdersTableAdapter = New club.clubDataSet20TableAdapters.maindataTableAdapter()
        Me.GLabel2 = New club.gLabel()
        Me.ST_NUMTextBox = New System.Windows.Forms.TextBox()
        Me.GLabel3 = New club.gLabel()
        Me.ST_NAMETextBox = New System.Windows.Forms.TextBox()
        Me.GLabel4 = New club.gLabel()
        Me.SchoolTextBox = New System.Windows.Forms.ComboBox()
        Me.GLabel6 = New club.gLabel()
        Me.TelTextBox = New System.Windows.Forms.TextBox()
        Me.GLabel8 = New club.gLabel()
        Me.MobailTextBox = New System.Windows.Forms.TextBox()
        Me.GLabel9 = New club.gLabel()
        Me.BarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.GLabel10 = New club.gLabel()
        Me.ST_NUMTextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.EventLog1 = New System.Diagnostics.EventLog()
        CType(Me.ST_DATABindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ST_DATABindingNavigator.SuspendLayout()
        CType(Me.ST_DATABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maindataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet9999, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gggggggBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.smsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.date2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Enter_OutBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clubDataSet68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uuuuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventLog1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ST_DATABindingNavigator
        '
        Me.ST_DATABindingNavigator.AddNewItem = Nothing
        Me.ST_DATABindingNavigator.BindingSource = Me.ST_DATABindingSource
        Me.ST_DATABindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ST_DATABindingNavigator.DeleteItem = Nothing
        Me.ST_DATABindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.ST_DATABindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ST_DATABindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ST_DATABindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ST_DATABindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ST_DATABindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ST_DATABindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ST_DATABindingNavigator.Name = "ST_DATABindingNavigator"
        Me.ST_DATABindingNavigator.Size = New System.Drawing.Size(760, 25)
        Me.ST_DATABindingNavigator.TabIndex = 0
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Text = ">"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'ST_DATABindingSource
        '
        Me.ST_DATABindingSource.DataMember = "ST_DATA"
        Me.ST_DATABindingSource.DataSource = Me.ClubDataSet
        '
        'ClubDataSet
        '
        Me.ClubDataSet.DataSetName = "clubDataSet"
        Me.ClubDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClubDataSet14
        '
        Me.ClubDataSet14.DataSetName = "clubDataSet14"
        Me.ClubDataSet14.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClassBindingSource
        '
        Me.ClassBindingSource.DataMember = "class"
        Me.ClassBindingSource.DataSource = Me.ClubDataSet14
        '
        'clubDataSet20
        '
        Me.clubDataSet20.DataSetName = "clubDataSet20"
        Me.clubDataSet20.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'maindataBindingSource
        '
        Me.maindataBindingSource.DataMember = "maindata"
        Me.maindataBindingSource.DataSource = Me.clubDataSet20
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "maindata"
        Me.BindingSource1.DataSource = Me.clubDataSet20
        '
        'clubDataSet9999
        '
        Me.clubDataSet9999.DataSetName = "clubDataSet9999"
        Me.clubDataSet9999.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gggggggBindingSource
        '
        Me.gggggggBindingSource.DataMember = "ggggggg"
        Me.gggggggBindingSource.DataSource = Me.clubDataSet9999
        '
        'clubDataSet31
        '
        Me.clubDataSet31.DataSetName = "clubDataSet31"
        Me.clubDataSet31.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'smsBindingSource
        '
        Me.smsBindingSource.DataMember = "sms"
        Me.smsBindingSource.DataSource = Me.clubDataSet31
        '
        'clubDataSet33
        '
        Me.clubDataSet33.DataSetName = "clubDataSet33"
        Me.clubDataSet33.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'date2BindingSource
        '
        Me.date2BindingSource.DataMember = "date2"
        Me.date2BindingSource.DataSource = Me.clubDataSet33
        '
        'clubDataSet50
        '
        Me.clubDataSet50.DataSetName = "clubDataSet50"
        Me.clubDataSet50.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Enter_OutBindingSource
        '
        Me.Enter_OutBindingSource.DataMember = "Enter_Out"
        Me.Enter_OutBindingSource.DataSource = Me.clubDataSet50
        '
        'clubDataSet68
        '
        Me.clubDataSet68.DataSetName = "clubDataSet68"
        Me.clubDataSet68.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'uuuuBindingSource
        '
        Me.uuuuBindingSource.DataMember = "ST_"
        Me.uuuuBindingSource.DataSource = Me.clubDataSet68
        '
        'ST_DATATableAdapter
        '
        Me.ST_DATATableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ST_DATATableAdapter = Me.ST_DATATableAdapter
        Me.TableAdapterManager.UpdateOrder = club.clubDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ClassTableAdapter
        '
        Me.ClassTableAdapter.ClearBeforeFill = True
        '
        'maindataTableAdapter
        '
        Me.maindataTableAdapter.ClearBeforeFill = True
        '
        'gggggggTableAdapter
        '
        Me.gggggggTableAdapter.ClearBeforeFill = True
        '
        'smsTableAdapter
        '
        Me.smsTableAdapter.ClearBeforeFill = True
        '
        'date2TableAdapter
        '
        Me.date2TableAdapter.ClearBeforeFill = True
        '
        'Enter_OutTableAdapter
        '
        Me.Enter_OutTableAdapter.ClearBeforeFill = True
        '
        'uuuuTableAdapter
        '
        Me.uuuuTableAdapter.ClearBeforeFill = True
        '
        'API2TableAdapter
        '
        Me.API2TableAdapter.ClearBeforeFill = True
        '
        'MainMobileOrdersTableAdapter
        '
        Me.MainMobileOrdersTableAdapter.ClearBeforeFill = True
        '
        'GLabel2
        '
        Me.GLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GLabel2.ForeColor = System.Drawing.Color.White
        Me.GLabel2.Location = New System.Drawing.Point(600, 40)
        Me.GLabel2.Name = "GLabel2"
        Me.GLabel2.Size = New System.Drawing.Size(150, 30)
        Me.GLabel2.TabIndex = 1
        Me.GLabel2.Text = "رقم التلميذ"
        '
        'ST_NUMTextBox
        '
        Me.ST_NUMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ST_DATABindingSource, "ST_NUM", True))
        Me.ST_NUMTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ST_NUMTextBox.Location = New System.Drawing.Point(380, 40)
        Me.ST_NUMTextBox.Name = "ST_NUMTextBox"
        Me.ST_NUMTextBox.Size = New System.Drawing.Size(210, 26)
        Me.ST_NUMTextBox.TabIndex = 2
        '
        'GLabel3
        '
        Me.GLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GLabel3.ForeColor = System.Drawing.Color.White
        Me.GLabel3.Location = New System.Drawing.Point(600, 76)
        Me.GLabel3.Name = "GLabel3"
        Me.GLabel3.Size = New System.Drawing.Size(150, 30)
        Me.GLabel3.TabIndex = 3
        Me.GLabel3.Text = "اسم التلميذ"
        '
        'ST_NAMETextBox
        '
        Me.ST_NAMETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ST_DATABindingSource, "ST_NAME", True))
        Me.ST_NAMETextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ST_NAMETextBox.Location = New System.Drawing.Point(380, 76)
        Me.ST_NAMETextBox.Name = "ST_NAMETextBox"
        Me.ST_NAMETextBox.Size = New System.Drawing.Size(210, 26)
        Me.ST_NAMETextBox.TabIndex = 4
        '
        'GLabel4
        '
        Me.GLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GLabel4.ForeColor = System.Drawing.Color.White
        Me.GLabel4.Location = New System.Drawing.Point(600, 112)
        Me.GLabel4.Name = "GLabel4"
        Me.GLabel4.Size = New System.Drawing.Size(150, 30)
        Me.GLabel4.TabIndex = 5
        Me.GLabel4.Text = "المدرسة"
        '
        'SchoolTextBox
        '
        Me.SchoolTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ST_DATABindingSource, "school", True))
        Me.SchoolTextBox.DataSource = Me.ClassBindingSource
        Me.SchoolTextBox.DisplayMember = "name1"
        Me.SchoolTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SchoolTextBox.Location = New System.Drawing.Point(380, 112)
        Me.SchoolTextBox.Name = "SchoolTextBox"
        Me.SchoolTextBox.Size = New System.Drawing.Size(210, 26)
        Me.SchoolTextBox.TabIndex = 6
        '
        'GLabel6
        '
        Me.GLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GLabel6.ForeColor = System.Drawing.Color.White
        Me.GLabel6.Location = New System.Drawing.Point(600, 148)
        Me.GLabel6.Name = "GLabel6"
        Me.GLabel6.Size = New System.Drawing.Size(150, 30)
        Me.GLabel6.TabIndex = 7
        Me.GLabel6.Text = "الهاتف"
        '
        'TelTextBox
        '
        Me.TelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ST_DATABindingSource, "tel", True))
        Me.TelTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TelTextBox.Location = New System.Drawing.Point(380, 148)
        Me.TelTextBox.Name = "TelTextBox"
        Me.TelTextBox.Size = New System.Drawing.Size(210, 26)
        Me.TelTextBox.TabIndex = 8
        '
        'GLabel8
        '
        Me.GLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GLabel8.ForeColor = System.Drawing.Color.White
        Me.GLabel8.Location = New System.Drawing.Point(600, 184)
        Me.GLabel8.Name = "GLabel8"
        Me.GLabel8.Size = New System.Drawing.Size(150, 30)
        Me.GLabel8.TabIndex = 9
        Me.GLabel8.Text = "الجوال"
        '
        'MobailTextBox
        '
        Me.MobailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ST_DATABindingSource, "mobail", True))
        Me.MobailTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MobailTextBox.Location = New System.Drawing.Point(380, 184)
        Me.MobailTextBox.Name = "MobailTextBox"
        Me.MobailTextBox.Size = New System.Drawing.Size(210, 26)
        Me.MobailTextBox.TabIndex = 10
        '
        'GLabel9
        '
        Me.GLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GLabel9.ForeColor = System.Drawing.Color.White
        Me.GLabel9.Location = New System.Drawing.Point(600, 220)
        Me.GLabel9.Name = "GLabel9"
        Me.GLabel9.Size = New System.Drawing.Size(150, 30)
        Me.GLabel9.TabIndex = 11
        Me.GLabel9.Text = "الباركود"
        '
        'BarcodeTextBox
        '
        Me.BarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ST_DATABindingSource, "barcode", True))
        Me.BarcodeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BarcodeTextBox.Location = New System.Drawing.Point(380, 220)
        Me.BarcodeTextBox.Name = "BarcodeTextBox"
        Me.BarcodeTextBox.Size = New System.Drawing.Size(210, 26)
        Me.BarcodeTextBox.TabIndex = 12
        '
        'GLabel10
        '
        Me.GLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GLabel10.ForeColor = System.Drawing.Color.White
        Me.GLabel10.Location = New System.Drawing.Point(600, 256)
        Me.GLabel10.Name = "GLabel10"
        Me.GLabel10.Size = New System.Drawing.Size(150, 30)
        Me.GLabel10.TabIndex = 13
        Me.GLabel10.Text = "رقم التلميذ"
        '
        'ST_NUMTextBox1
        '
        Me.ST_NUMTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ST_NUMTextBox1.Location = New System.Drawing.Point(380, 256)
        Me.ST_NUMTextBox1.Name = "ST_NUMTextBox1"
        Me.ST_NUMTextBox1.Size = New System.Drawing.Size(210, 26)
        Me.ST_NUMTextBox1.TabIndex = 14
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(380, 300)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(210, 26)
        Me.TextBox1.TabIndex = 15
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(380, 336)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(210, 26)
        Me.TextBox3.TabIndex = 16
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(160, 300)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(210, 26)
        Me.TextBox2.TabIndex = 17
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(160, 336)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(210, 26)
        Me.ComboBox1.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(20, 300)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 19
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(20, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(20, 340)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 21
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.Location = New System.Drawing.Point(20, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 200)
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.Location = New System.Drawing.Point(190, 40)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(160, 200)
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(660, 400)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 32)
        Me.Button1.TabIndex = 24
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(555, 400)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 32)
        Me.Button2.TabIndex = 25
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(450, 400)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 32)
        Me.Button3.TabIndex = 26
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(345, 400)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(95, 32)
        Me.Button4.TabIndex = 27
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(240, 400)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(95, 32)
        Me.Button5.TabIndex = 28
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(135, 400)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(95, 32)
        Me.Button6.TabIndex = 29
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(30, 400)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(95, 32)
        Me.Button7.TabIndex = 30
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(660, 440)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(95, 32)
        Me.Button8.TabIndex = 31
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(555, 440)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(95, 32)
        Me.Button9.TabIndex = 32
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(450, 440)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(95, 32)
        Me.Button10.TabIndex = 33
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(345, 440)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(95, 32)
        Me.Button11.TabIndex = 34
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(240, 440)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(95, 32)
        Me.Button12.TabIndex = 35
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(135, 440)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(95, 32)
        Me.Button13.TabIndex = 36
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(30, 440)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(95, 32)
        Me.Button14.TabIndex = 37
        Me.Button14.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Location = New System.Drawing.Point(20, 480)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(100, 30)
        Me.ReportViewer1.TabIndex = 38
        Me.ReportViewer1.Visible = False
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Location = New System.Drawing.Point(20, 480)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(100, 30)
        Me.ReportViewer2.TabIndex = 39
        Me.ReportViewer2.Visible = False
        '
        'EventLog1
        '
        Me.EventLog1.SynchronizingObject = Me
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.GLabel2)
        Me.Controls.Add(Me.GLabel3)
        Me.Controls.Add(Me.GLabel4)
        Me.Controls.Add(Me.GLabel6)
        Me.Controls.Add(Me.GLabel8)
        Me.Controls.Add(Me.GLabel9)
        Me.Controls.Add(Me.GLabel10)
        Me.Controls.Add(Me.ST_NUMTextBox)
        Me.Controls.Add(Me.ST_NAMETextBox)
        Me.Controls.Add(Me.SchoolTextBox)
        Me.Controls.Add(Me.TelTextBox)
        Me.Controls.Add(Me.MobailTextBox)
        Me.Controls.Add(Me.BarcodeTextBox)
        Me.Controls.Add(Me.ST_NUMTextBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.ST_DATABindingNavigator)
        Me.Name = "Form4"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.ST_DATABindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ST_DATABindingNavigator.ResumeLayout(False)
        Me.ST_DATABindingNavigator.PerformLayout()
        CType(Me.ST_DATABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maindataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet9999, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gggggggBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.smsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.date2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Enter_OutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clubDataSet68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uuuuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventLog1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        
    End Sub


    Friend WithEvents EventLog1 As System.Diagnostics.EventLog
    Friend WithEvents GLabel2 As gLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GLabel8 As gLabel
    Friend WithEvents GLabel6 As gLabel
    Friend WithEvents GLabel4 As gLabel
    Friend WithEvents GLabel10 As gLabel
    Friend WithEvents GLabel9 As gLabel
    Friend WithEvents GLabel3 As gLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ST_DATABindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ST_DATABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClubDataSet As club.clubDataSet
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ST_DATATableAdapter As club.clubDataSetTableAdapters.ST_DATATableAdapter
    Friend WithEvents TableAdapterManager As club.clubDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ST_NUMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ST_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MobailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BarcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ST_NUMTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents SchoolTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents ClubDataSet14 As club.clubDataSet14
    Friend WithEvents ClassBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClassTableAdapter As club.clubDataSet14TableAdapters.classTableAdapter
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents maindataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet20 As club.clubDataSet20
    Friend WithEvents maindataTableAdapter As club.clubDataSet20TableAdapters.maindataTableAdapter
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents gggggggBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet9999 As club.clubDataSet9999
    Friend WithEvents gggggggTableAdapter As club.clubDataSet9999TableAdapters.gggggggTableAdapter
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents smsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet31 As club.clubDataSet31
    Friend WithEvents smsTableAdapter As club.clubDataSet31TableAdapters.smsTableAdapter
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents clubDataSet33 As club.clubDataSet33
    Friend WithEvents date2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents date2TableAdapter As club.clubDataSet33TableAdapters.date2TableAdapter
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Enter_OutBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet50 As club.clubDataSet50
    Friend WithEvents Enter_OutTableAdapter As club.clubDataSet50TableAdapters.Enter_OutTableAdapter
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents uuuuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet68 As club.clubDataSet68
    Friend WithEvents uuuuTableAdapter As club.clubDataSet68TableAdapters.uuuuTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource

End Class
