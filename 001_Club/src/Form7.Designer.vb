<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
    Inherits System.Windows.Forms.Form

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
        Me.ClubDataSet12 = New club.clubDataSet12()
        Me.MaindataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ROIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaindataTableAdapter = New club.clubDataSet12TableAdapters.maindataTableAdapter()
        Me.TableAdapterManager = New club.clubDataSet12TableAdapters.TableAdapterManager()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.MaindataBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChangeUser = New System.Windows.Forms.ToolStripButton()
        Me.MaindataBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GLabel1 = New club.gLabel()
        Me.BarcodeTextBox = New System.Windows.Forms.TextBox()
        Me.GLabel2 = New club.gLabel()
        Me.ST_NUMTextBox = New System.Windows.Forms.TextBox()
        Me.GLabel3 = New club.gLabel()
        Me.ST_NAMETextBox = New System.Windows.Forms.TextBox()
        Me.GLabel4 = New club.gLabel()
        Me.ST_NUMTextBox1 = New System.Windows.Forms.TextBox()
        Me.GLabel5 = New club.gLabel()
        Me.TextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.GLabel6 = New club.gLabel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.GLabel7 = New club.gLabel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.GLabel8 = New club.gLabel()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.GLabel10 = New club.gLabel()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button288 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.EventLog1 = New System.Diagnostics.EventLog()
        CType(Me.ClubDataSet12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaindataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ROIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaindataBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventLog1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MaindataBindingNavigator.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ClubDataSet12
        '
        Me.ClubDataSet12.DataSetName = "clubDataSet12"
        Me.ClubDataSet12.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MaindataBindingSource
        '
        Me.MaindataBindingSource.DataMember = "maindata"
        Me.MaindataBindingSource.DataSource = Me.ClubDataSet12
        '
        'ROIBindingSource
        '
        '
        'BindingSource1
        '
        '
        'MaindataTableAdapter
        '
        Me.MaindataTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.maindataTableAdapter = Me.MaindataTableAdapter
        Me.TableAdapterManager.UpdateOrder = club.clubDataSet12TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Text = "الأول"
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Text = "السابق"
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem.Text = "التالي"
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Text = "الأخير"
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem.Text = "جديد"
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Text = "حذف"
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'MaindataBindingNavigatorSaveItem
        '
        Me.MaindataBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MaindataBindingNavigatorSaveItem.Text = "حفظ"
        Me.MaindataBindingNavigatorSaveItem.Name = "MaindataBindingNavigatorSaveItem"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        '
        'ChangeUser
        '
        Me.ChangeUser.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ChangeUser.Name = "ChangeUser"
        '
        'MaindataBindingNavigator
        '
        Me.MaindataBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MaindataBindingNavigator.BindingSource = Me.MaindataBindingSource
        Me.MaindataBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MaindataBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.MaindataBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MaindataBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MaindataBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MaindataBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MaindataBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MaindataBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.MaindataBindingNavigatorSaveItem, Me.ToolStripSeparator18, Me.ChangeUser, Me.ToolStripSeparator19, Me.ToolStripSeparator20, Me.ToolStripSeparator21, Me.ToolStripSeparator23, Me.ToolStripSeparator24})
        Me.MaindataBindingNavigator.Name = "MaindataBindingNavigator"
        Me.MaindataBindingNavigator.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(12, 40)
        Me.Panel1.Size = New System.Drawing.Size(736, 330)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(12, 380)
        Me.GroupBox1.Size = New System.Drawing.Size(736, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabIndex = 2
        '
        'GLabel1
        '
        Me.GLabel1.ForeColor = System.Drawing.Color.White
        Me.GLabel1.Location = New System.Drawing.Point(560, 10)
        Me.GLabel1.Size = New System.Drawing.Size(160, 28)
        Me.GLabel1.Name = "GLabel1"
        Me.GLabel1.TabIndex = 3
        '
        'BarcodeTextBox
        '
        Me.BarcodeTextBox.Location = New System.Drawing.Point(340, 10)
        Me.BarcodeTextBox.Size = New System.Drawing.Size(210, 26)
        Me.BarcodeTextBox.Name = "BarcodeTextBox"
        Me.BarcodeTextBox.TabIndex = 4
        '
        'GLabel2
        '
        Me.GLabel2.ForeColor = System.Drawing.Color.White
        Me.GLabel2.Location = New System.Drawing.Point(560, 44)
        Me.GLabel2.Size = New System.Drawing.Size(160, 28)
        Me.GLabel2.Name = "GLabel2"
        Me.GLabel2.TabIndex = 5
        '
        'ST_NUMTextBox
        '
        Me.ST_NUMTextBox.Location = New System.Drawing.Point(340, 44)
        Me.ST_NUMTextBox.Size = New System.Drawing.Size(210, 26)
        Me.ST_NUMTextBox.Name = "ST_NUMTextBox"
        Me.ST_NUMTextBox.TabIndex = 6
        '
        'GLabel3
        '
        Me.GLabel3.ForeColor = System.Drawing.Color.White
        Me.GLabel3.Location = New System.Drawing.Point(560, 78)
        Me.GLabel3.Size = New System.Drawing.Size(160, 28)
        Me.GLabel3.Name = "GLabel3"
        Me.GLabel3.TabIndex = 7
        '
        'ST_NAMETextBox
        '
        Me.ST_NAMETextBox.Location = New System.Drawing.Point(340, 78)
        Me.ST_NAMETextBox.Size = New System.Drawing.Size(210, 26)
        Me.ST_NAMETextBox.Name = "ST_NAMETextBox"
        Me.ST_NAMETextBox.TabIndex = 8
        '
        'GLabel4
        '
        Me.GLabel4.ForeColor = System.Drawing.Color.White
        Me.GLabel4.Location = New System.Drawing.Point(560, 112)
        Me.GLabel4.Size = New System.Drawing.Size(160, 28)
        Me.GLabel4.Name = "GLabel4"
        Me.GLabel4.TabIndex = 9
        '
        'ST_NUMTextBox1
        '
        Me.ST_NUMTextBox1.Location = New System.Drawing.Point(340, 112)
        Me.ST_NUMTextBox1.Size = New System.Drawing.Size(210, 26)
        Me.ST_NUMTextBox1.Name = "ST_NUMTextBox1"
        Me.ST_NUMTextBox1.TabIndex = 10
        '
        'GLabel5
        '
        Me.GLabel5.ForeColor = System.Drawing.Color.White
        Me.GLabel5.Location = New System.Drawing.Point(560, 146)
        Me.GLabel5.Size = New System.Drawing.Size(160, 28)
        Me.GLabel5.Name = "GLabel5"
        Me.GLabel5.TabIndex = 11
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(340, 146)
        Me.TextBox1.Size = New System.Drawing.Size(210, 26)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.TabIndex = 12
        '
        'GLabel6
        '
        Me.GLabel6.ForeColor = System.Drawing.Color.White
        Me.GLabel6.Location = New System.Drawing.Point(560, 180)
        Me.GLabel6.Size = New System.Drawing.Size(160, 28)
        Me.GLabel6.Name = "GLabel6"
        Me.GLabel6.TabIndex = 13
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(340, 180)
        Me.TextBox2.Size = New System.Drawing.Size(210, 26)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.TabIndex = 14
        '
        'GLabel7
        '
        Me.GLabel7.ForeColor = System.Drawing.Color.White
        Me.GLabel7.Location = New System.Drawing.Point(560, 214)
        Me.GLabel7.Size = New System.Drawing.Size(160, 28)
        Me.GLabel7.Name = "GLabel7"
        Me.GLabel7.TabIndex = 15
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(340, 214)
        Me.TextBox3.Size = New System.Drawing.Size(210, 26)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.TabIndex = 16
        '
        'GLabel8
        '
        Me.GLabel8.ForeColor = System.Drawing.Color.White
        Me.GLabel8.Location = New System.Drawing.Point(560, 248)
        Me.GLabel8.Size = New System.Drawing.Size(160, 28)
        Me.GLabel8.Name = "GLabel8"
        Me.GLabel8.TabIndex = 17
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Location = New System.Drawing.Point(340, 248)
        Me.MaskedTextBox1.Size = New System.Drawing.Size(210, 26)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.TabIndex = 18
        '
        'GLabel10
        '
        Me.GLabel10.ForeColor = System.Drawing.Color.White
        Me.GLabel10.Location = New System.Drawing.Point(560, 282)
        Me.GLabel10.Size = New System.Drawing.Size(160, 28)
        Me.GLabel10.Name = "GLabel10"
        Me.GLabel10.TabIndex = 19
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Location = New System.Drawing.Point(340, 282)
        Me.MaskedTextBox2.Size = New System.Drawing.Size(210, 26)
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.TabIndex = 20
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.Location = New System.Drawing.Point(20, 10)
        Me.MaskedTextBox3.Size = New System.Drawing.Size(150, 26)
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.TabIndex = 21
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.Location = New System.Drawing.Point(180, 10)
        Me.MaskedTextBox4.Size = New System.Drawing.Size(150, 26)
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.TabIndex = 22
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(20, 44)
        Me.TextBox4.Size = New System.Drawing.Size(150, 26)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.TabIndex = 23
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(180, 44)
        Me.TextBox5.Size = New System.Drawing.Size(150, 26)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.TabIndex = 24
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(20, 78)
        Me.TextBox6.Size = New System.Drawing.Size(150, 26)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.TabIndex = 25
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(180, 78)
        Me.TextBox7.Size = New System.Drawing.Size(150, 26)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.TabIndex = 26
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(20, 112)
        Me.TextBox8.Size = New System.Drawing.Size(150, 26)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.TabIndex = 27
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(180, 112)
        Me.TextBox9.Size = New System.Drawing.Size(150, 26)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.TabIndex = 28
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(20, 146)
        Me.ComboBox1.Size = New System.Drawing.Size(310, 26)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.TabIndex = 29
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(20, 190)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 30
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(20, 215)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 31
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(20, 240)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 32
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(620, 25)
        Me.Button1.Size = New System.Drawing.Size(110, 32)
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 33
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(500, 25)
        Me.Button2.Size = New System.Drawing.Size(110, 32)
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 34
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(380, 25)
        Me.Button3.Size = New System.Drawing.Size(110, 32)
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 35
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(260, 25)
        Me.Button4.Size = New System.Drawing.Size(110, 32)
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 36
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(140, 25)
        Me.Button5.Size = New System.Drawing.Size(110, 32)
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 37
        '
        'Button288
        '
        Me.Button288.Location = New System.Drawing.Point(20, 25)
        Me.Button288.Size = New System.Drawing.Size(110, 32)
        Me.Button288.UseVisualStyleBackColor = True
        Me.Button288.Name = "Button288"
        Me.Button288.TabIndex = 38
        '
        'Timer1
        '
        '
        'EventLog1
        '
        Me.EventLog1.SynchronizingObject = Me
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 470)
        Me.Panel1.Controls.Add(Me.GLabel1)
        Me.Panel1.Controls.Add(Me.BarcodeTextBox)
        Me.Panel1.Controls.Add(Me.GLabel2)
        Me.Panel1.Controls.Add(Me.ST_NUMTextBox)
        Me.Panel1.Controls.Add(Me.GLabel3)
        Me.Panel1.Controls.Add(Me.ST_NAMETextBox)
        Me.Panel1.Controls.Add(Me.GLabel4)
        Me.Panel1.Controls.Add(Me.ST_NUMTextBox1)
        Me.Panel1.Controls.Add(Me.GLabel5)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.GLabel6)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.GLabel7)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.GLabel8)
        Me.Panel1.Controls.Add(Me.MaskedTextBox1)
        Me.Panel1.Controls.Add(Me.GLabel10)
        Me.Panel1.Controls.Add(Me.MaskedTextBox2)
        Me.Panel1.Controls.Add(Me.MaskedTextBox3)
        Me.Panel1.Controls.Add(Me.MaskedTextBox4)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button288)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MaindataBindingNavigator)
        Me.Name = "Form7"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        CType(Me.ClubDataSet12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaindataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ROIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaindataBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventLog1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MaindataBindingNavigator.ResumeLayout(False)
        Me.MaindataBindingNavigator.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        
    End Sub



    Friend WithEvents EventLog1 As System.Diagnostics.EventLog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MaindataBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents MaindataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClubDataSet12 As club.clubDataSet12
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MaindataBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ST_NUMTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ST_NUMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ST_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents BarcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GLabel10 As club.gLabel
    Friend WithEvents GLabel4 As club.gLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GLabel2 As club.gLabel
    Friend WithEvents MaindataTableAdapter As club.clubDataSet12TableAdapters.maindataTableAdapter
    Friend WithEvents TableAdapterManager As club.clubDataSet12TableAdapters.TableAdapterManager
    Friend WithEvents GLabel1 As club.gLabel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GLabel3 As club.gLabel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GLabel5 As club.gLabel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button288 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents MaskedTextBox3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GLabel7 As club.gLabel
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GLabel6 As club.gLabel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents GLabel8 As club.gLabel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MaskedTextBox4 As System.Windows.Forms.MaskedTextBox
End Class
