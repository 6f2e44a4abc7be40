Partial Class Form7
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.clubDataSet12 = New club.clubDataSet12()
        Me.LtxtOrdernum = New gLabel()
        Me.LtxtSoc3 = New gLabel()
        Me.LtxtSoc2 = New gLabel()
        Me.LtxtSoc1 = New gLabel()
        Me.Ltxtid_card = New gLabel()
        Me.LtextLname = New gLabel()
        Me.LtextFname = New gLabel()
        Me.CustomerTableAdapter = New club.clubDataSet12TableAdapters.maindataTableAdapter()
        Me.TableAdapterManager = New club.clubDataSet12TableAdapters.TableAdapterManager()
        Me.orgdataBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.orgdataBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Ltxtadress = New gLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Ltxtid_tz2 = New gLabel()
        Me.Ltxtid_tz1 = New gLabel()
        Me.Ltxtcall = New gLabel()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Ltxtpor = New gLabel()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.MaskedTextBox8 = New System.Windows.Forms.MaskedTextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Ltxtdateclub = New gLabel()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Ltxtow_num = New gLabel()
        Me.Ltxtcar_num = New gLabel()
        Me.Ltxtmodel = New gLabel()
        Me.os_typeLabel = New gLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStrip7 = New System.Windows.Forms.ToolStrip()
        Me.Ltxtcod = New gLabel()
        Me.LtextVid = New gLabel()
        Me.LtextTname = New gLabel()
        Me.LtextTid = New gLabel()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        CType(Me.clubDataSet12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'clubDataSet12
        '
        Me.clubDataSet12.DataSetName = "clubDataSet12"
        Me.clubDataSet12.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LtxtOrdernum
        '
        Me.LtxtOrdernum.AutoSize = True
        Me.LtxtOrdernum.BackColor = System.Drawing.Color.Transparent
        Me.LtxtOrdernum.Controls.Add(Me.LtxtSoc3)
        Me.LtxtOrdernum.Controls.Add(Me.LtxtSoc2)
        Me.LtxtOrdernum.Controls.Add(Me.LtxtSoc1)
        Me.LtxtOrdernum.Controls.Add(Me.Ltxtid_card)
        Me.LtxtOrdernum.Controls.Add(Me.LtextLname)
        Me.LtxtOrdernum.Controls.Add(Me.LtextFname)
        Me.LtxtOrdernum.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LtxtOrdernum.ForeColor = System.Drawing.Color.Black
        Me.LtxtOrdernum.Location = New System.Drawing.Point(37, 416)
        Me.LtxtOrdernum.Name = "LtxtOrdernum"
        Me.LtxtOrdernum.Size = New System.Drawing.Size(175, 50)
        Me.LtxtOrdernum.TabIndex = 279
        Me.LtxtOrdernum.Text = "מספר הזמנה:"
        Me.LtxtOrdernum.Visible = False
        '
        'LtxtSoc3
        '
        Me.LtxtSoc3.BackColor = System.Drawing.Color.Transparent
        Me.LtxtSoc3.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LtxtSoc3.ForeColor = System.Drawing.Color.Black
        Me.LtxtSoc3.Location = New System.Drawing.Point(0, 0)
        Me.LtxtSoc3.Name = "LtxtSoc3"
        Me.LtxtSoc3.Size = New System.Drawing.Size(175, 40)
        Me.LtxtSoc3.TabIndex = 281
        Me.LtxtSoc3.Text = "מספר הזמנה:"
        '
        'LtxtSoc2
        '
        Me.LtxtSoc2.BackColor = System.Drawing.Color.Transparent
        Me.LtxtSoc2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.LtxtSoc2.ForeColor = System.Drawing.Color.Black
        Me.LtxtSoc2.Location = New System.Drawing.Point(2, 0)
        Me.LtxtSoc2.Name = "LtxtSoc2"
        Me.LtxtSoc2.Size = New System.Drawing.Size(174, 50)
        Me.LtxtSoc2.TabIndex = 282
        Me.LtxtSoc2.Text = "מספר הזמנה:"
        '
        'LtxtSoc1
        '
        Me.LtxtSoc1.BackColor = System.Drawing.Color.Transparent
        Me.LtxtSoc1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.LtxtSoc1.ForeColor = System.Drawing.Color.Black
        Me.LtxtSoc1.Location = New System.Drawing.Point(0, 0)
        Me.LtxtSoc1.Name = "LtxtSoc1"
        Me.LtxtSoc1.Size = New System.Drawing.Size(175, 40)
        Me.LtxtSoc1.TabIndex = 280
        Me.LtxtSoc1.Text = "מספר הזמנה:"
        '
        'Ltxtid_card
        '
        Me.Ltxtid_card.AutoSize = True
        Me.Ltxtid_card.BackColor = System.Drawing.Color.Transparent
        Me.Ltxtid_card.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Ltxtid_card.ForeColor = System.Drawing.Color.Black
        Me.Ltxtid_card.Location = New System.Drawing.Point(13, 41)
        Me.Ltxtid_card.Name = "Ltxtid_card"
        Me.Ltxtid_card.Size = New System.Drawing.Size(153, 16)
        Me.Ltxtid_card.TabIndex = 276
        Me.Ltxtid_card.Text = "מספר תעודת זהות:"
        '
        'LtextLname
        '
        Me.LtextLname.AutoSize = True
        Me.LtextLname.BackColor = System.Drawing.Color.Transparent
        Me.LtextLname.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.LtextLname.ForeColor = System.Drawing.Color.Black
        Me.LtextLname.Location = New System.Drawing.Point(13, 21)
        Me.LtextLname.Name = "LtextLname"
        Me.LtextLname.Size = New System.Drawing.Size(74, 16)
        Me.LtextLname.TabIndex = 274
        Me.LtextLname.Text = "שם משפחה:"
        '
        'LtextFname
        '
        Me.LtextFname.AutoSize = True
        Me.LtextFname.BackColor = System.Drawing.Color.Transparent
        Me.LtextFname.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.LtextFname.ForeColor = System.Drawing.Color.Black
        Me.LtextFname.Location = New System.Drawing.Point(13, 1)
        Me.LtextFname.Name = "LtextFname"
        Me.LtextFname.Size = New System.Drawing.Size(56, 16)
        Me.LtextFname.TabIndex = 272
        Me.LtextFname.Text = "שם פרטי:"
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.UpdateOrder = club.clubDataSet12TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'orgdataBindingNavigator
        '
        Me.orgdataBindingNavigator.AutoSize = False
        Me.orgdataBindingNavigator.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.orgdataBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.orgdataBindingNavigator.Name = "orgdataBindingNavigator"
        Me.orgdataBindingNavigator.Size = New System.Drawing.Size(854, 25)
        Me.orgdataBindingNavigator.TabIndex = 0
        Me.orgdataBindingNavigator.Text = "BindingNavigator1"
        '
        'orgdataBindingNavigatorSaveItem
        '
        Me.orgdataBindingNavigatorSaveItem.Image = CType(resources.GetObject("orgdataBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.orgdataBindingNavigatorSaveItem.Name = "orgdataBindingNavigatorSaveItem"
        Me.orgdataBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.orgdataBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Timer1
        '
        Me.Timer1.Interval = 400
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Location = New System.Drawing.Point(492, 95)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(71, 78)
        Me.Panel7.TabIndex = 3
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BackgroundImage = CType(resources.GetObject("Panel6.BackgroundImage"), System.Drawing.Image)
        Me.Panel6.Location = New System.Drawing.Point(216, 675)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(498, 49)
        Me.Panel6.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(295, 693)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(269, 33)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "פרטים אישיים:"
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.Location = New System.Drawing.Point(216, 209)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(498, 47)
        Me.Panel5.TabIndex = 16
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Location = New System.Drawing.Point(216, 106)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(498, 47)
        Me.Panel4.TabIndex = 21
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Location = New System.Drawing.Point(216, 158)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(498, 47)
        Me.Panel3.TabIndex = 22
        '
        'Ltxtadress
        '
        Me.Ltxtadress.AutoSize = True
        Me.Ltxtadress.BackColor = System.Drawing.Color.Transparent
        Me.Ltxtadress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Ltxtadress.ForeColor = System.Drawing.Color.Black
        Me.Ltxtadress.Location = New System.Drawing.Point(13, 1)
        Me.Ltxtadress.Name = "Ltxtadress"
        Me.Ltxtadress.Size = New System.Drawing.Size(76, 16)
        Me.Ltxtadress.TabIndex = 268
        Me.Ltxtadress.Text = "כתובת מגורים:"
        Me.Ltxtadress.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(264, 244)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(300, 36)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "פרטים מקצועיים:"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Location = New System.Drawing.Point(216, 54)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(498, 47)
        Me.Panel2.TabIndex = 18
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MaskedTextBox1.Location = New System.Drawing.Point(35, 313)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(175, 40)
        Me.MaskedTextBox1.TabIndex = 644
        Me.MaskedTextBox1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(215, 459)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 662
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'TextBox10
        '
        Me.TextBox10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox10.Location = New System.Drawing.Point(35, 638)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(130, 47)
        Me.TextBox10.TabIndex = 697
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.Lavender
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBox9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox9.Location = New System.Drawing.Point(216, 675)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(498, 49)
        Me.TextBox9.TabIndex = 689
        '
        'TextBox6
        '
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox6.Location = New System.Drawing.Point(185, 638)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(130, 47)
        Me.TextBox6.TabIndex = 698
        '
        'TextBox5
        '
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox5.Location = New System.Drawing.Point(335, 638)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(130, 47)
        Me.TextBox5.TabIndex = 695
        '
        'TextBox4
        '
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox4.Location = New System.Drawing.Point(485, 638)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(130, 47)
        Me.TextBox4.TabIndex = 692
        '
        'TextBox3
        '
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox3.Location = New System.Drawing.Point(635, 638)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(78, 47)
        Me.TextBox3.TabIndex = 696
        '
        'TextBox2
        '
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox2.Location = New System.Drawing.Point(720, 638)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(21, 47)
        Me.TextBox2.TabIndex = 693
        '
        'Ltxtid_tz2
        '
        Me.Ltxtid_tz2.BackColor = System.Drawing.Color.Transparent
        Me.Ltxtid_tz2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Ltxtid_tz2.ForeColor = System.Drawing.Color.Black
        Me.Ltxtid_tz2.Location = New System.Drawing.Point(335, 622)
        Me.Ltxtid_tz2.Name = "Ltxtid_tz2"
        Me.Ltxtid_tz2.Size = New System.Drawing.Size(129, 14)
        Me.Ltxtid_tz2.TabIndex = 273
        Me.Ltxtid_tz2.Text = "מספר תעודת זהות של בן זוג:"
        '
        'Ltxtid_tz1
        '
        Me.Ltxtid_tz1.BackColor = System.Drawing.Color.Transparent
        Me.Ltxtid_tz1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Ltxtid_tz1.ForeColor = System.Drawing.Color.Black
        Me.Ltxtid_tz1.Location = New System.Drawing.Point(479, 621)
        Me.Ltxtid_tz1.Name = "Ltxtid_tz1"
        Me.Ltxtid_tz1.Size = New System.Drawing.Size(137, 18)
        Me.Ltxtid_tz1.TabIndex = 271
        Me.Ltxtid_tz1.Text = "מספר תעודת זהות של משלם:"
        '
        'Ltxtcall
        '
        Me.Ltxtcall.BackColor = System.Drawing.Color.Transparent
        Me.Ltxtcall.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Ltxtcall.ForeColor = System.Drawing.Color.Black
        Me.Ltxtcall.Location = New System.Drawing.Point(666, 621)
        Me.Ltxtcall.Name = "Ltxtcall"
        Me.Ltxtcall.Size = New System.Drawing.Size(45, 16)
        Me.Ltxtcall.TabIndex = 281
        Me.Ltxtcall.Text = "טלפון:"
        Me.Ltxtcall.Visible = False
        '
        'TextBox30
        '
        Me.TextBox30.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(737, 674)
        Me.TextBox30.Multiline = True
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(23, 50)
        Me.TextBox30.TabIndex = 666
        Me.TextBox30.Text = "0"" .ז"
        Me.TextBox30.Visible = False
        '
        'Ltxtpor
        '
        Me.Ltxtpor.BackColor = System.Drawing.Color.Transparent
        Me.Ltxtpor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Ltxtpor.ForeColor = System.Drawing.Color.Black
        Me.Ltxtpor.Location = New System.Drawing.Point(731, 637)
        Me.Ltxtpor.Name = "Ltxtpor"
        Me.Ltxtpor.Size = New System.Drawing.Size(32, 34)
        Me.Ltxtpor.TabIndex = 370
        Me.Ltxtpor.Text = "מס מוסך :"
        Me.Ltxtpor.Visible = False
        '
        'TextBox29
        '
        Me.TextBox29.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(198, 275)
        Me.TextBox29.Multiline = True
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(18, 74)
        Me.TextBox29.TabIndex = 666
        Me.TextBox29.Text = "."
        Me.TextBox29.Visible = False
        '
        'MaskedTextBox8
        '
        Me.MaskedTextBox8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MaskedTextBox8.Location = New System.Drawing.Point(35, 111)
        Me.MaskedTextBox8.Name = "MaskedTextBox8"
        Me.MaskedTextBox8.Size = New System.Drawing.Size(175, 40)
        Me.MaskedTextBox8.TabIndex = 647
        Me.MaskedTextBox8.Visible = False
        '
        'TextBox26
        '
        Me.TextBox26.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox26.Location = New System.Drawing.Point(259, 560)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(130, 47)
        Me.TextBox26.TabIndex = 690
        '
        'TextBox24
        '
        Me.TextBox24.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox24.Location = New System.Drawing.Point(428, 560)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(130, 47)
        Me.TextBox24.TabIndex = 691
        '
        'TextBox23
        '
        Me.TextBox23.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox23.Location = New System.Drawing.Point(568, 560)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(130, 47)
        Me.TextBox23.TabIndex = 688
        '
        'TextBox22
        '
        Me.TextBox22.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox22.Location = New System.Drawing.Point(699, 560)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(15, 47)
        Me.TextBox22.TabIndex = 694
        '
        'TextBox21
        '
        Me.TextBox21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox21.Location = New System.Drawing.Point(720, 560)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(21, 47)
        Me.TextBox21.TabIndex = 693
        '
        'TextBox20
        '
        Me.TextBox20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox20.Location = New System.Drawing.Point(35, 560)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(130, 47)
        Me.TextBox20.TabIndex = 693
        '
        'TextBox19
        '
        Me.TextBox19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox19.Location = New System.Drawing.Point(160, 560)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(130, 47)
        Me.TextBox19.TabIndex = 682
        '
        'TextBox16
        '
        Me.TextBox16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox16.Location = New System.Drawing.Point(355, 503)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(130, 51)
        Me.TextBox16.TabIndex = 689
        '
        'TextBox15
        '
        Me.TextBox15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox15.Location = New System.Drawing.Point(524, 503)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(130, 51)
        Me.TextBox15.TabIndex = 686
        '
        'TextBox14
        '
        Me.TextBox14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox14.Location = New System.Drawing.Point(80, 503)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(130, 51)
        Me.TextBox14.TabIndex = 689
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBox27.Cursor = System.Windows.Forms.Cursors.Cross
        Me.TextBox27.Enabled = False
        Me.TextBox27.Location = New System.Drawing.Point(311, 449)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(74, 20)
        Me.TextBox27.TabIndex = 694
        Me.TextBox27.Visible = False
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MaskedTextBox2.Location = New System.Drawing.Point(35, 263)
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(175, 40)
        Me.MaskedTextBox2.TabIndex = 646
        Me.MaskedTextBox2.Visible = False
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MaskedTextBox3.Location = New System.Drawing.Point(35, 363)
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.Size = New System.Drawing.Size(130, 40)
        Me.MaskedTextBox3.TabIndex = 642
        Me.MaskedTextBox3.Visible = False
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MaskedTextBox4.Location = New System.Drawing.Point(497, 416)
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.Size = New System.Drawing.Size(108, 40)
        Me.MaskedTextBox4.TabIndex = 683
        Me.MaskedTextBox4.Visible = False
        '
        'TextBox31
        '
        Me.TextBox31.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(131, 158)
        Me.TextBox31.Multiline = True
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(10, 46)
        Me.TextBox31.TabIndex = 279
        Me.TextBox31.Text = """"
        Me.TextBox31.Visible = False
        '
        'Ltxtdateclub
        '
        Me.Ltxtdateclub.BackColor = System.Drawing.Color.Transparent
        Me.Ltxtdateclub.ForeColor = System.Drawing.Color.Black
        Me.Ltxtdateclub.Location = New System.Drawing.Point(35, 171)
        Me.Ltxtdateclub.Name = "Ltxtdateclub"
        Me.Ltxtdateclub.Size = New System.Drawing.Size(130, 39)
        Me.Ltxtdateclub.TabIndex = 280
        Me.Ltxtdateclub.Text = "תאריך הצטרפות לאגף יתמות :"
        Me.Ltxtdateclub.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(357, 171)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(10, 36)
        Me.TextBox8.TabIndex = 668
        Me.TextBox8.Text = "."
        Me.TextBox8.Visible = False
        '
        'Ltxtow_num
        '
        Me.Ltxtow_num.BackColor = System.Drawing.Color.Transparent
        Me.Ltxtow_num.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Ltxtow_num.ForeColor = System.Drawing.Color.Black
        Me.Ltxtow_num.Location = New System.Drawing.Point(355, 83)
        Me.Ltxtow_num.Name = "Ltxtow_num"
        Me.Ltxtow_num.Size = New System.Drawing.Size(130, 43)
        Me.Ltxtow_num.TabIndex = 279
        Me.Ltxtow_num.Text = "מספר בעל שם המוסך :"
        Me.Ltxtow_num.Visible = False
        '
        'Ltxtcar_num
        '
        Me.Ltxtcar_num.ForeColor = System.Drawing.Color.Black
        Me.Ltxtcar_num.Location = New System.Drawing.Point(22, 245)
        Me.Ltxtcar_num.Name = "Ltxtcar_num"
        Me.Ltxtcar_num.Size = New System.Drawing.Size(197, 129)
        Me.Ltxtcar_num.TabIndex = 368
        Me.Ltxtcar_num.Text = "מספר רכב פרטי :"
        Me.Ltxtcar_num.Visible = False
        '
        'Ltxtmodel
        '
        Me.Ltxtmodel.AutoSize = True
        Me.Ltxtmodel.BackColor = System.Drawing.Color.Transparent
        Me.Ltxtmodel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Ltxtmodel.ForeColor = System.Drawing.Color.Black
        Me.Ltxtmodel.Location = New System.Drawing.Point(13, 43)
        Me.Ltxtmodel.Name = "Ltxtmodel"
        Me.Ltxtmodel.Size = New System.Drawing.Size(123, 16)
        Me.Ltxtmodel.TabIndex = 270
        Me.Ltxtmodel.Text = "מספר תעודת זהות:"
        Me.Ltxtmodel.Visible = False
        '
        'os_typeLabel
        '
        Me.os_typeLabel.AutoSize = True
        Me.os_typeLabel.BackColor = System.Drawing.Color.Transparent
        Me.os_typeLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.os_typeLabel.ForeColor = System.Drawing.Color.Black
        Me.os_typeLabel.Location = New System.Drawing.Point(13, 22)
        Me.os_typeLabel.Name = "os_typeLabel"
        Me.os_typeLabel.Size = New System.Drawing.Size(127, 16)
        Me.os_typeLabel.TabIndex = 268
        Me.os_typeLabel.Text = "מספר רישוי של רכב:"
        Me.os_typeLabel.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(13, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 16)
        Me.Label2.TabIndex = 270
        Me.Label2.Text = "כתובת מגורים:"
        Me.Label2.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107"})
        Me.ComboBox1.Location = New System.Drawing.Point(494, 503)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(81, 20)
        Me.ComboBox1.TabIndex = 3
        '
        'BindingSource1
        '
        Me.BindingSource1.DataSource = Me.clubDataSet12
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AutoSize = False
        Me.BindingNavigator1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton17, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6, Me.orgdataBindingNavigatorSaveItem, Me.ToolStripButton14, Me.ToolStripButton13, Me.ToolStripButton12, Me.ToolStripButton11})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.Size = New System.Drawing.Size(854, 25)
        Me.BindingNavigator1.TabIndex = 1
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Save Data"
        '
        'TextBox1
        '
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(363, 263)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(18, 74)
        Me.TextBox1.TabIndex = 666
        Me.TextBox1.Text = "."
        Me.TextBox1.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(99, 25)
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel1.Text = "פלאפון:"
        '
        'ToolStrip7
        '
        Me.ToolStrip7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStrip7.Location = New System.Drawing.Point(216, 419)
        Me.ToolStrip7.Name = "ToolStrip7"
        Me.ToolStrip7.Size = New System.Drawing.Size(71, 78)
        Me.ToolStrip7.TabIndex = 665
        Me.ToolStrip7.Text = "ToolStrip7"
        '
        'Ltxtcod
        '
        Me.Ltxtcod.BackColor = System.Drawing.Color.Transparent
        Me.Ltxtcod.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Ltxtcod.ForeColor = System.Drawing.Color.Black
        Me.Ltxtcod.Location = New System.Drawing.Point(479, 482)
        Me.Ltxtcod.Name = "Ltxtcod"
        Me.Ltxtcod.Size = New System.Drawing.Size(175, 40)
        Me.Ltxtcod.TabIndex = 265
        Me.Ltxtcod.Text = "קוד גיבוי:"
        Me.Ltxtcod.Visible = False
        '
        'LtextVid
        '
        Me.LtextVid.BackColor = System.Drawing.Color.Transparent
        Me.LtextVid.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LtextVid.ForeColor = System.Drawing.Color.Black
        Me.LtextVid.Location = New System.Drawing.Point(216, 54)
        Me.LtextVid.Name = "LtextVid"
        Me.LtextVid.Size = New System.Drawing.Size(498, 47)
        Me.LtextVid.TabIndex = 264
        Me.LtextVid.Text = "העתק פרטים:"
        '
        'LtextTname
        '
        Me.LtextTname.BackColor = System.Drawing.Color.Transparent
        Me.LtextTname.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LtextTname.ForeColor = System.Drawing.Color.Black
        Me.LtextTname.Location = New System.Drawing.Point(216, 106)
        Me.LtextTname.Name = "LtextTname"
        Me.LtextTname.Size = New System.Drawing.Size(498, 47)
        Me.LtextTname.TabIndex = 263
        Me.LtextTname.Text = "פרטי בן/בת משפחה:"
        '
        'LtextTid
        '
        Me.LtextTid.BackColor = System.Drawing.Color.Transparent
        Me.LtextTid.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LtextTid.Location = New System.Drawing.Point(216, 158)
        Me.LtextTid.Name = "LtextTid"
        Me.LtextTid.Size = New System.Drawing.Size(498, 47)
        Me.LtextTid.TabIndex = 262
        Me.LtextTid.Text = "פרטים מקדימים:"
        '
        'TextBox17
        '
        Me.TextBox17.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox17.Location = New System.Drawing.Point(160, 503)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(130, 51)
        Me.TextBox17.TabIndex = 689
        '
        'TextBox13
        '
        Me.TextBox13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox13.Location = New System.Drawing.Point(716, 416)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(29, 40)
        Me.TextBox13.TabIndex = 694
        '
        'TextBox7
        '
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox7.Location = New System.Drawing.Point(718, 209)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(21, 43)
        Me.TextBox7.TabIndex = 100
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.Visible = False
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.Visible = False
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.Visible = False
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.Visible = False
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "ToolStripButton7"
        Me.ToolStripButton7.Visible = False
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "ToolStripButton8"
        Me.ToolStripButton8.Visible = False
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "ToolStripButton9"
        Me.ToolStripButton9.Visible = False
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "ToolStripButton10"
        Me.ToolStripButton10.Visible = False
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "ToolStripButton11"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = "ToolStripButton12"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton13.Text = "ToolStripButton13"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton14.Text = "ToolStripButton14"
        Me.ToolStripButton14.Visible = False
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton16.Text = "ToolStripButton16"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton17.Text = "ToolStripButton17"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton15.Text = "ToolStripButton15"
        '
        'TextBox25
        '
        Me.TextBox25.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox25.Location = New System.Drawing.Point(87, 560)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(18, 47)
        Me.TextBox25.TabIndex = 693
        '
        'TextBox12
        '
        Me.TextBox12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox12.Location = New System.Drawing.Point(68, 530)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(310, 20)
        Me.TextBox12.TabIndex = 662
        Me.TextBox12.Text = "מספר3 ספרות האחרונות שבגב הכרטיס"
        Me.TextBox12.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox11.Location = New System.Drawing.Point(200, 530)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(147, 23)
        Me.TextBox11.TabIndex = 697
        Me.TextBox11.Visible = False
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(854, 737)
        Me.Controls.Add(Me.ToolStrip7)
        Me.Controls.Add(Me.LtxtOrdernum)
        Me.Controls.Add(Me.MaskedTextBox1)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.MaskedTextBox8)
        Me.Controls.Add(Me.orgdataBindingNavigator)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.MaskedTextBox2)
        Me.Controls.Add(Me.MaskedTextBox3)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.MaskedTextBox4)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "Form7"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "הוספת חבר קולנוע"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.clubDataSet12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
