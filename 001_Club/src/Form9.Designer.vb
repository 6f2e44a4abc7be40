<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabResult As System.Windows.Forms.Label
    Friend WithEvents SmsControl1 As SmsControl.SmsControl
    Friend WithEvents ClubDataSet16 As club.clubDataSet16
    Friend WithEvents SmsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SmsTableAdapter As club.clubDataSet16TableAdapters.smsTableAdapter
    Friend WithEvents TableAdapterManager As club.clubDataSet16TableAdapters.TableAdapterManager
    Friend WithEvents SmsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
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
    Friend WithEvents SmsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ClubDataSet7 As club.clubDataSet7
    Friend WithEvents RegistrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RegistrTableAdapter7 As club.clubDataSet7TableAdapters.RegistrTableAdapter7
    Friend WithEvents TableAdapterManager1 As club.clubDataSet7TableAdapters.TableAdapterManager
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents RegistrDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LabCredits1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblCharacter1 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtnumbers1 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtmessage1 As System.Windows.Forms.TextBox
    Friend WithEvents lblmsgNumber1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ClubDataSet17 As club.clubDataSet17
    Friend WithEvents RegistrBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents RegistrTableAdapter As club.clubDataSet17TableAdapters.RegistrTableAdapter
    Friend WithEvents SerialDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateenterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EnterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ClubDataSet18 As club.clubDataSet18
    Friend WithEvents ClassBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClassTableAdapter As club.clubDataSet18TableAdapters.classTableAdapter
    Friend WithEvents SmsControl2 As SmsControl.SmsControl
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents ClubDataSet19 As club.clubDataSet19
    Friend WithEvents ClassBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ClassTableAdapter1 As club.clubDataSet19TableAdapters.classTableAdapter
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SmsControl3 As SmsControl.SmsControl
    Friend WithEvents SmsControl4 As SmsControl.SmsControl
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Expr1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents school As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents QesmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mobail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HourMinuteSecond As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtsender As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtuser As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtpassword As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents qesm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ST_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Expr1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents ClubDataSet70 As club.clubDataSet70
    Friend WithEvents DaltelinBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DaltelinTableAdapter As club.clubDataSet70TableAdapters.daltelinTableAdapter
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents SerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoruserDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NorpassDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaveDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STNAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MobailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents sender1 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents username1 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents password1 As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ClubDataSet16 = New club.clubDataSet16()
        Me.SmsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SmsTableAdapter = New club.clubDataSet16TableAdapters.smsTableAdapter()
        Me.TableAdapterManager = New club.clubDataSet16TableAdapters.TableAdapterManager()
        Me.ClubDataSet7 = New club.clubDataSet7()
        Me.RegistrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RegistrTableAdapter7 = New club.clubDataSet7TableAdapters.RegistrTableAdapter7()
        Me.TableAdapterManager1 = New club.clubDataSet7TableAdapters.TableAdapterManager()
        Me.ClubDataSet17 = New club.clubDataSet17()
        Me.RegistrBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RegistrTableAdapter = New club.clubDataSet17TableAdapters.RegistrTableAdapter()
        Me.ClubDataSet18 = New club.clubDataSet18()
        Me.ClassBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClassTableAdapter = New club.clubDataSet18TableAdapters.classTableAdapter()
        Me.ClubDataSet19 = New club.clubDataSet19()
        Me.ClassBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClassTableAdapter1 = New club.clubDataSet19TableAdapters.classTableAdapter()
        Me.ClubDataSet70 = New club.clubDataSet70()
        Me.DaltelinBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DaltelinTableAdapter = New club.clubDataSet70TableAdapters.daltelinTableAdapter()
        Me.SmsControl1 = New SmsControl.SmsControl()
        Me.SmsControl2 = New SmsControl.SmsControl()
        Me.SmsControl3 = New SmsControl.SmsControl()
        Me.SmsControl4 = New SmsControl.SmsControl()
        Me.SmsBindingNavigator = New System.Windows.Forms.BindingNavigator()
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
        Me.AddDataToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.SmsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtuser = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtpassword = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtsender = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.username1 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.password1 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.sender1 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabCredits1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txt_kind_send = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblCharCount = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblPartCount = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtNumber = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtmessage1 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Cmbtel = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtmessage2 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtTel2 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TimeOfDay1 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TimeOfDay2 = New System.Windows.Forms.DateTimePicker()
        Me.RegistrDataGridView = New System.Windows.Forms.DataGridView()
        Me.SerialDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateenterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.QesmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mobail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HourMinuteSecond = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Expr1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.DateTime1 = New System.Windows.Forms.DateTimePicker()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.DateTime2 = New System.Windows.Forms.DateTimePicker()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.qesm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ST_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Expr1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.school = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.SerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoruserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NorpassDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaveDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STNAMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MobailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabResult = New System.Windows.Forms.Label()
        CType(Me.ClubDataSet16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegistrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegistrBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaltelinBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.RegistrDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClubDataSet16
        '
        Me.ClubDataSet16.DataSetName = "clubDataSet16"
        Me.ClubDataSet16.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SmsBindingSource
        '
        Me.SmsBindingSource.DataMember = "sms"
        Me.SmsBindingSource.DataSource = Me.ClubDataSet16
        '
        'SmsTableAdapter
        '
        Me.SmsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.smsTableAdapter = Me.SmsTableAdapter
        Me.TableAdapterManager.UpdateOrder = club.clubDataSet16TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ClubDataSet7
        '
        Me.ClubDataSet7.DataSetName = "clubDataSet7"
        Me.ClubDataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RegistrBindingSource
        '
        Me.RegistrBindingSource.DataMember = "Registr"
        Me.RegistrBindingSource.DataSource = Me.ClubDataSet7
        '
        'RegistrTableAdapter7
        '
        Me.RegistrTableAdapter7.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Connection = Nothing
        Me.TableAdapterManager1.UpdateOrder = club.clubDataSet7TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ClubDataSet17
        '
        Me.ClubDataSet17.DataSetName = "clubDataSet17"
        Me.ClubDataSet17.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RegistrBindingSource1
        '
        Me.RegistrBindingSource1.DataMember = "Registr"
        Me.RegistrBindingSource1.DataSource = Me.ClubDataSet17
        '
        'RegistrTableAdapter
        '
        Me.RegistrTableAdapter.ClearBeforeFill = True
        '
        'ClubDataSet18
        '
        Me.ClubDataSet18.DataSetName = "clubDataSet18"
        Me.ClubDataSet18.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClassBindingSource
        '
        Me.ClassBindingSource.DataMember = "class"
        Me.ClassBindingSource.DataSource = Me.ClubDataSet18
        '
        'ClassTableAdapter
        '
        Me.ClassTableAdapter.ClearBeforeFill = True
        '
        'ClubDataSet19
        '
        Me.ClubDataSet19.DataSetName = "clubDataSet19"
        Me.ClubDataSet19.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClassBindingSource1
        '
        Me.ClassBindingSource1.DataMember = "class"
        Me.ClassBindingSource1.DataSource = Me.ClubDataSet19
        '
        'ClassTableAdapter1
        '
        Me.ClassTableAdapter1.ClearBeforeFill = True
        '
        'ClubDataSet70
        '
        Me.ClubDataSet70.DataSetName = "clubDataSet70"
        Me.ClubDataSet70.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DaltelinBindingSource
        '
        Me.DaltelinBindingSource.DataMember = "daltelin"
        Me.DaltelinBindingSource.DataSource = Me.ClubDataSet70
        '
        'DaltelinTableAdapter
        '
        Me.DaltelinTableAdapter.ClearBeforeFill = True
        '
        'SmsControl1
        '
        '
        'SmsControl2
        '
        '
        'SmsControl3
        '
        '
        'SmsControl4
        '
        '
        'SmsBindingNavigator
        '
        Me.SmsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.AddDataToolStripButton, Me.BindingNavigatorDeleteItem, Me.SmsBindingNavigatorSaveItem, Me.SaveToolStripButton, Me.ToolStripLabel1})
        Me.SmsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SmsBindingNavigator.Name = "SmsBindingNavigator"
        Me.SmsBindingNavigator.Size = New System.Drawing.Size(900, 25)
        Me.SmsBindingNavigator.TabIndex = 0
        Me.SmsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.SmsBindingNavigator.BindingSource = Me.SmsBindingSource
        Me.SmsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SmsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SmsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SmsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SmsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SmsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SmsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "الأول"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "السابق"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 25)
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "من {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "عدد السجلات"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "التالي"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "الأخير"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "إضافة"
        '
        'AddDataToolStripButton
        '
        Me.AddDataToolStripButton.Name = "AddDataToolStripButton"
        Me.AddDataToolStripButton.Text = "إضافة البيانات"
        Me.AddDataToolStripButton.Visible = False
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "حذف"
        '
        'SmsBindingNavigatorSaveItem
        '
        Me.SmsBindingNavigatorSaveItem.Name = "SmsBindingNavigatorSaveItem"
        Me.SmsBindingNavigatorSaveItem.Text = "حفظ"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Text = "حفظ التغييرات"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = ""
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(900, 575)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Label61)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.LinkLabel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(892, 549)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "إعدادات الحساب"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.LabCredits1)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.txt_kind_send)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.txtMessage)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.lblCharCount)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.lblPartCount)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.txtNumber)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.txtmessage1)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Cmbtel)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.txtmessage2)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.txtTel2)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.lblResult)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(892, 549)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "إرسال رسالة"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.TimeOfDay1)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.TimeOfDay2)
        Me.TabPage3.Controls.Add(Me.RegistrDataGridView)
        Me.TabPage3.Controls.Add(Me.DataGridView5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(892, 549)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "تسجيلات اليوم"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.DataGridView2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(892, 549)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "فصول اليوم"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.DateTime1)
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Controls.Add(Me.DateTime2)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.dtpFrom)
        Me.TabPage5.Controls.Add(Me.Label39)
        Me.TabPage5.Controls.Add(Me.dtpTo)
        Me.TabPage5.Controls.Add(Me.DataGridView3)
        Me.TabPage5.Controls.Add(Me.DataGridView1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(892, 549)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "الفصول خلال فترة"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label56)
        Me.TabPage6.Controls.Add(Me.DataGridView4)
        Me.TabPage6.Controls.Add(Me.DataGridView8)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(892, 549)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "حسابات الموقع"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Location = New System.Drawing.Point(640, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 150)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "مزود الخدمة"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(20, 25)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(200, 20)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "الخدمة الأولى (OTSMS)"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(20, 50)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(200, 20)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "الخدمة الثانية"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(20, 75)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(200, 20)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "الخدمة الثالثة"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(20, 105)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmsBindingSource, "select", True))
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(90, 108)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(140, 20)
        Me.Label57.TabIndex = 4
        Me.Label57.Text = "رقم الخدمة المختارة"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtuser)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.txtpassword)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.txtsender)
        Me.GroupBox3.Location = New System.Drawing.Point(600, 170)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(280, 140)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.Text = "الحساب الأول"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(180, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "اسم المستخدم"
        '
        'txtuser
        '
        Me.txtuser.Location = New System.Drawing.Point(15, 25)
        Me.txtuser.Name = "txtuser"
        Me.txtuser.Size = New System.Drawing.Size(160, 20)
        Me.txtuser.TabIndex = 1
        Me.txtuser.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmsBindingSource, "username", True))
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(180, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "كلمة المرور"
        '
        'txtpassword
        '
        Me.txtpassword.Location = New System.Drawing.Point(15, 60)
        Me.txtpassword.Name = "txtpassword"
        Me.txtpassword.Size = New System.Drawing.Size(160, 20)
        Me.txtpassword.TabIndex = 3
        Me.txtpassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmsBindingSource, "password", True))
        Me.txtpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(180, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "اسم المرسل"
        '
        'txtsender
        '
        Me.txtsender.Location = New System.Drawing.Point(15, 95)
        Me.txtsender.Name = "txtsender"
        Me.txtsender.Size = New System.Drawing.Size(160, 20)
        Me.txtsender.TabIndex = 5
        Me.txtsender.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmsBindingSource, "sendername", True))
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label59)
        Me.GroupBox4.Controls.Add(Me.username1)
        Me.GroupBox4.Controls.Add(Me.Label60)
        Me.GroupBox4.Controls.Add(Me.password1)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.sender1)
        Me.GroupBox4.Location = New System.Drawing.Point(310, 170)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(280, 140)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.Text = "الحساب الثاني"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(180, 28)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(90, 20)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "اسم المستخدم"
        '
        'username1
        '
        Me.username1.Location = New System.Drawing.Point(15, 25)
        Me.username1.Name = "username1"
        Me.username1.Size = New System.Drawing.Size(160, 20)
        Me.username1.TabIndex = 1
        Me.username1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmsBindingSource, "username1", True))
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(180, 63)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(90, 20)
        Me.Label60.TabIndex = 2
        Me.Label60.Text = "كلمة المرور"
        '
        'password1
        '
        Me.password1.Location = New System.Drawing.Point(15, 60)
        Me.password1.Name = "password1"
        Me.password1.Size = New System.Drawing.Size(160, 20)
        Me.password1.TabIndex = 3
        Me.password1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmsBindingSource, "password1", True))
        Me.password1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(180, 98)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(90, 20)
        Me.Label58.TabIndex = 4
        Me.Label58.Text = "اسم المرسل"
        '
        'sender1
        '
        Me.sender1.Location = New System.Drawing.Point(15, 95)
        Me.sender1.Name = "sender1"
        Me.sender1.Size = New System.Drawing.Size(160, 20)
        Me.sender1.TabIndex = 5
        Me.sender1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmsBindingSource, "sendername1", True))
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.TextBox9)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 170)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 140)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.Text = "الحساب الثالث"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(180, 28)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(90, 20)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "اسم المستخدم"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(15, 25)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(160, 20)
        Me.TextBox3.TabIndex = 1
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmsBindingSource, "username2", True))
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(180, 63)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(90, 20)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "كلمة المرور"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(15, 60)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(160, 20)
        Me.TextBox8.TabIndex = 3
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmsBindingSource, "password2", True))
        Me.TextBox8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(180, 98)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(90, 20)
        Me.Label48.TabIndex = 4
        Me.Label48.Text = "اسم المرسل"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(15, 95)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(160, 20)
        Me.TextBox9.TabIndex = 5
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmsBindingSource, "sendername2", True))
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(760, 330)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(120, 20)
        Me.Label61.TabIndex = 4
        Me.Label61.Text = "اسم الجهة المرسلة"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(520, 327)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(230, 20)
        Me.TextBox2.TabIndex = 5
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Location = New System.Drawing.Point(20, 330)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(200, 20)
        Me.LinkLabel2.TabIndex = 6
        Me.LinkLabel2.Text = "موقع خدمة الرسائل"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(780, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 20)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "الرصيد"
        '
        'LabCredits1
        '
        Me.LabCredits1.Location = New System.Drawing.Point(640, 15)
        Me.LabCredits1.Name = "LabCredits1"
        Me.LabCredits1.Size = New System.Drawing.Size(130, 20)
        Me.LabCredits1.TabIndex = 1
        Me.LabCredits1.Text = "0"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(780, 45)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 20)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "طريقة الإرسال"
        '
        'txt_kind_send
        '
        Me.txt_kind_send.Location = New System.Drawing.Point(700, 42)
        Me.txt_kind_send.Name = "txt_kind_send"
        Me.txt_kind_send.Size = New System.Drawing.Size(70, 20)
        Me.txt_kind_send.TabIndex = 3
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(440, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(250, 20)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "1 = الخدمة الأولى، 2 = الثانية، 3 = الثالثة"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(780, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 20)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "نص الرسالة"
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(400, 77)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(370, 90)
        Me.txtMessage.TabIndex = 6
        Me.txtMessage.Multiline = True
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(780, 180)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 20)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "عدد الحروف"
        '
        'lblCharCount
        '
        Me.lblCharCount.Location = New System.Drawing.Point(700, 180)
        Me.lblCharCount.Name = "lblCharCount"
        Me.lblCharCount.Size = New System.Drawing.Size(70, 20)
        Me.lblCharCount.TabIndex = 8
        Me.lblCharCount.Text = "0"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(620, 180)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 20)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "عدد الرسائل"
        '
        'lblPartCount
        '
        Me.lblPartCount.Location = New System.Drawing.Point(560, 180)
        Me.lblPartCount.Name = "lblPartCount"
        Me.lblPartCount.Size = New System.Drawing.Size(50, 20)
        Me.lblPartCount.TabIndex = 10
        Me.lblPartCount.Text = "0"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(780, 215)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 20)
        Me.Label23.TabIndex = 11
        Me.Label23.Text = "رقم الهاتف"
        '
        'txtNumber
        '
        Me.txtNumber.Location = New System.Drawing.Point(560, 212)
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Size = New System.Drawing.Size(210, 20)
        Me.txtNumber.TabIndex = 12
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(780, 250)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 20)
        Me.Label25.TabIndex = 13
        Me.Label25.Text = "نص الخدمة الأولى"
        '
        'txtmessage1
        '
        Me.txtmessage1.Location = New System.Drawing.Point(400, 247)
        Me.txtmessage1.Name = "txtmessage1"
        Me.txtmessage1.Size = New System.Drawing.Size(370, 20)
        Me.txtmessage1.TabIndex = 14
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(780, 280)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 20)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "هاتف الخدمة الأولى"
        '
        'Cmbtel
        '
        Me.Cmbtel.Location = New System.Drawing.Point(560, 277)
        Me.Cmbtel.Name = "Cmbtel"
        Me.Cmbtel.Size = New System.Drawing.Size(210, 21)
        Me.Cmbtel.TabIndex = 16
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(780, 310)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 20)
        Me.Label27.TabIndex = 17
        Me.Label27.Text = "نص الخدمة الثالثة"
        '
        'txtmessage2
        '
        Me.txtmessage2.Location = New System.Drawing.Point(400, 307)
        Me.txtmessage2.Name = "txtmessage2"
        Me.txtmessage2.Size = New System.Drawing.Size(370, 20)
        Me.txtmessage2.TabIndex = 18
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(780, 340)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 20)
        Me.Label28.TabIndex = 19
        Me.Label28.Text = "هاتف الخدمة الثالثة"
        '
        'txtTel2
        '
        Me.txtTel2.Location = New System.Drawing.Point(560, 337)
        Me.txtTel2.Name = "txtTel2"
        Me.txtTel2.Size = New System.Drawing.Size(210, 20)
        Me.txtTel2.TabIndex = 20
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(780, 380)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 20)
        Me.Label29.TabIndex = 21
        Me.Label29.Text = "نتيجة الإرسال"
        '
        'lblResult
        '
        Me.lblResult.Location = New System.Drawing.Point(400, 380)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(370, 20)
        Me.lblResult.TabIndex = 22
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(640, 420)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 34)
        Me.Button3.TabIndex = 23
        Me.Button3.Text = "إرسال"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(780, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "من"
        '
        'TimeOfDay1
        '
        Me.TimeOfDay1.Location = New System.Drawing.Point(640, 12)
        Me.TimeOfDay1.Name = "TimeOfDay1"
        Me.TimeOfDay1.Size = New System.Drawing.Size(130, 20)
        Me.TimeOfDay1.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(590, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 20)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "إلى"
        '
        'TimeOfDay2
        '
        Me.TimeOfDay2.Location = New System.Drawing.Point(450, 12)
        Me.TimeOfDay2.Name = "TimeOfDay2"
        Me.TimeOfDay2.Size = New System.Drawing.Size(130, 20)
        Me.TimeOfDay2.TabIndex = 3
        '
        'RegistrDataGridView
        '
        Me.RegistrDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SerialDataGridViewTextBoxColumn, Me.DateenterDataGridViewTextBoxColumn, Me.TimeDataGridViewTextBoxColumn, Me.EnterDataGridViewTextBoxColumn})
        Me.RegistrDataGridView.Location = New System.Drawing.Point(10, 45)
        Me.RegistrDataGridView.Name = "RegistrDataGridView"
        Me.RegistrDataGridView.Size = New System.Drawing.Size(870, 240)
        Me.RegistrDataGridView.TabIndex = 4
        Me.RegistrDataGridView.AutoGenerateColumns = False
        Me.RegistrDataGridView.DataSource = Me.RegistrBindingSource
        Me.RegistrDataGridView.AllowUserToAddRows = False
        '
        'SerialDataGridViewTextBoxColumn
        '
        Me.SerialDataGridViewTextBoxColumn.Name = "SerialDataGridViewTextBoxColumn"
        Me.SerialDataGridViewTextBoxColumn.HeaderText = "الرقم"
        Me.SerialDataGridViewTextBoxColumn.DataPropertyName = "serial"
        '
        'DateenterDataGridViewTextBoxColumn
        '
        Me.DateenterDataGridViewTextBoxColumn.Name = "DateenterDataGridViewTextBoxColumn"
        Me.DateenterDataGridViewTextBoxColumn.HeaderText = "التاريخ"
        Me.DateenterDataGridViewTextBoxColumn.DataPropertyName = "dateenter"
        '
        'TimeDataGridViewTextBoxColumn
        '
        Me.TimeDataGridViewTextBoxColumn.Name = "TimeDataGridViewTextBoxColumn"
        Me.TimeDataGridViewTextBoxColumn.HeaderText = "الوقت"
        Me.TimeDataGridViewTextBoxColumn.DataPropertyName = "time"
        '
        'EnterDataGridViewTextBoxColumn
        '
        Me.EnterDataGridViewTextBoxColumn.Name = "EnterDataGridViewTextBoxColumn"
        Me.EnterDataGridViewTextBoxColumn.HeaderText = "الدخول"
        Me.EnterDataGridViewTextBoxColumn.DataPropertyName = "enter"
        '
        'DataGridView5
        '
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn2, Me.QesmDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.Name1DataGridViewTextBoxColumn, Me.mobail, Me.HourMinuteSecond})
        Me.DataGridView5.Location = New System.Drawing.Point(10, 295)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.Size = New System.Drawing.Size(870, 240)
        Me.DataGridView5.TabIndex = 5
        Me.DataGridView5.AutoGenerateColumns = False
        Me.DataGridView5.DataSource = Me.RegistrBindingSource1
        Me.DataGridView5.AllowUserToAddRows = False
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "تحديد"
        '
        'QesmDataGridViewTextBoxColumn
        '
        Me.QesmDataGridViewTextBoxColumn.Name = "QesmDataGridViewTextBoxColumn"
        Me.QesmDataGridViewTextBoxColumn.HeaderText = "القسم"
        Me.QesmDataGridViewTextBoxColumn.DataPropertyName = "qesm"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.HeaderText = "رقم العضو"
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ST_NUM"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.HeaderText = "التاريخ"
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "dateenter"
        '
        'Name1DataGridViewTextBoxColumn
        '
        Me.Name1DataGridViewTextBoxColumn.Name = "Name1DataGridViewTextBoxColumn"
        Me.Name1DataGridViewTextBoxColumn.HeaderText = "الاسم"
        Me.Name1DataGridViewTextBoxColumn.DataPropertyName = "name1"
        '
        'mobail
        '
        Me.mobail.Name = "mobail"
        Me.mobail.HeaderText = "الجوال"
        Me.mobail.DataPropertyName = "mobail"
        '
        'HourMinuteSecond
        '
        Me.HourMinuteSecond.Name = "HourMinuteSecond"
        Me.HourMinuteSecond.HeaderText = "الوقت"
        Me.HourMinuteSecond.DataPropertyName = "time"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(600, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(280, 20)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "فصول اليوم"
        '
        'DataGridView2
        '
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn14, Me.Expr1})
        Me.DataGridView2.Location = New System.Drawing.Point(10, 45)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(870, 490)
        Me.DataGridView2.TabIndex = 1
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.DataSource = Me.ClassBindingSource1
        Me.DataGridView2.AllowUserToAddRows = False
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "تحديد"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.HeaderText = "رقم العضو"
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ST_NUM"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.HeaderText = "الاسم"
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ST_NAME"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.HeaderText = "الفصل"
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "name1"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.HeaderText = "الجوال"
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "mobail"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.HeaderText = "القسم"
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "qesm"
        '
        'Expr1
        '
        Me.Expr1.Name = "Expr1"
        Me.Expr1.HeaderText = "التاريخ"
        Me.Expr1.DataPropertyName = "Expr1"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(780, 15)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 20)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "من"
        '
        'DateTime1
        '
        Me.DateTime1.Location = New System.Drawing.Point(640, 12)
        Me.DateTime1.Name = "DateTime1"
        Me.DateTime1.Size = New System.Drawing.Size(130, 20)
        Me.DateTime1.TabIndex = 1
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(590, 15)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(40, 20)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "إلى"
        '
        'DateTime2
        '
        Me.DateTime2.Location = New System.Drawing.Point(450, 12)
        Me.DateTime2.Name = "DateTime2"
        Me.DateTime2.Size = New System.Drawing.Size(130, 20)
        Me.DateTime2.TabIndex = 3
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(400, 15)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 20)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "من"
        '
        'dtpFrom
        '
        Me.dtpFrom.Location = New System.Drawing.Point(260, 12)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(130, 20)
        Me.dtpFrom.TabIndex = 5
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(210, 15)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 20)
        Me.Label39.TabIndex = 6
        Me.Label39.Text = "إلى"
        '
        'dtpTo
        '
        Me.dtpTo.Location = New System.Drawing.Point(70, 12)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(130, 20)
        Me.dtpTo.TabIndex = 7
        '
        'DataGridView3
        '
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn3, Me.qesm, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.ST_NAME, Me.DataGridViewTextBoxColumn13, Me.Expr1DataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn12})
        Me.DataGridView3.Location = New System.Drawing.Point(10, 45)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(870, 240)
        Me.DataGridView3.TabIndex = 8
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.DataSource = Me.ClassBindingSource
        Me.DataGridView3.AllowUserToAddRows = False
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "تحديد"
        '
        'qesm
        '
        Me.qesm.Name = "qesm"
        Me.qesm.HeaderText = "القسم"
        Me.qesm.DataPropertyName = "qesm"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.HeaderText = "رقم العضو"
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ST_NUM"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.HeaderText = "الفصل"
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "name1"
        '
        'ST_NAME
        '
        Me.ST_NAME.Name = "ST_NAME"
        Me.ST_NAME.HeaderText = "الاسم"
        Me.ST_NAME.DataPropertyName = "ST_NAME"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.HeaderText = "الجوال"
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "mobail"
        '
        'Expr1DataGridViewTextBoxColumn
        '
        Me.Expr1DataGridViewTextBoxColumn.Name = "Expr1DataGridViewTextBoxColumn"
        Me.Expr1DataGridViewTextBoxColumn.HeaderText = "التاريخ"
        Me.Expr1DataGridViewTextBoxColumn.DataPropertyName = "Expr1"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.HeaderText = "المدرسة"
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "school"
        '
        'DataGridView1
        '
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.DataGridViewTextBoxColumn1, Me.Column2, Me.school, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn9})
        Me.DataGridView1.Location = New System.Drawing.Point(10, 295)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(870, 240)
        Me.DataGridView1.TabIndex = 9
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.DataSource = Me.ClassBindingSource
        Me.DataGridView1.AllowUserToAddRows = False
        '
        'Column1
        '
        Me.Column1.Name = "Column1"
        Me.Column1.HeaderText = "تحديد"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.HeaderText = "رقم العضو"
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ST_NUM"
        '
        'Column2
        '
        Me.Column2.Name = "Column2"
        Me.Column2.HeaderText = "الاسم"
        Me.Column2.DataPropertyName = "ST_NAME"
        '
        'school
        '
        Me.school.Name = "school"
        Me.school.HeaderText = "المدرسة"
        Me.school.DataPropertyName = "school"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.HeaderText = "الفصل"
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "name1"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.HeaderText = "الجوال"
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "mobail"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(600, 15)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(280, 20)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "حسابات الموقع"
        '
        'DataGridView4
        '
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SerDataGridViewTextBoxColumn, Me.NoruserDataGridViewTextBoxColumn, Me.NorpassDataGridViewTextBoxColumn, Me.SaveDataGridViewCheckBoxColumn})
        Me.DataGridView4.Location = New System.Drawing.Point(10, 45)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(870, 240)
        Me.DataGridView4.TabIndex = 1
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.DataSource = Me.DaltelinBindingSource
        '
        'SerDataGridViewTextBoxColumn
        '
        Me.SerDataGridViewTextBoxColumn.Name = "SerDataGridViewTextBoxColumn"
        Me.SerDataGridViewTextBoxColumn.HeaderText = "الرقم"
        Me.SerDataGridViewTextBoxColumn.DataPropertyName = "ser"
        '
        'NoruserDataGridViewTextBoxColumn
        '
        Me.NoruserDataGridViewTextBoxColumn.Name = "NoruserDataGridViewTextBoxColumn"
        Me.NoruserDataGridViewTextBoxColumn.HeaderText = "اسم المستخدم"
        Me.NoruserDataGridViewTextBoxColumn.DataPropertyName = "noruser"
        '
        'NorpassDataGridViewTextBoxColumn
        '
        Me.NorpassDataGridViewTextBoxColumn.Name = "NorpassDataGridViewTextBoxColumn"
        Me.NorpassDataGridViewTextBoxColumn.HeaderText = "كلمة المرور"
        Me.NorpassDataGridViewTextBoxColumn.DataPropertyName = "norpass"
        '
        'SaveDataGridViewCheckBoxColumn
        '
        Me.SaveDataGridViewCheckBoxColumn.Name = "SaveDataGridViewCheckBoxColumn"
        Me.SaveDataGridViewCheckBoxColumn.HeaderText = "حفظ"
        Me.SaveDataGridViewCheckBoxColumn.DataPropertyName = "save"
        '
        'DataGridView8
        '
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.STNAMEDataGridViewTextBoxColumn, Me.MobailDataGridViewTextBoxColumn})
        Me.DataGridView8.Location = New System.Drawing.Point(10, 295)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.Size = New System.Drawing.Size(870, 240)
        Me.DataGridView8.TabIndex = 2
        Me.DataGridView8.AllowUserToAddRows = False
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "تحديد"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.HeaderText = "رقم العضو"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.HeaderText = "القسم"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.HeaderText = "الفصل"
        '
        'STNAMEDataGridViewTextBoxColumn
        '
        Me.STNAMEDataGridViewTextBoxColumn.Name = "STNAMEDataGridViewTextBoxColumn"
        Me.STNAMEDataGridViewTextBoxColumn.HeaderText = "الاسم"
        '
        'MobailDataGridViewTextBoxColumn
        '
        Me.MobailDataGridViewTextBoxColumn.Name = "MobailDataGridViewTextBoxColumn"
        Me.MobailDataGridViewTextBoxColumn.HeaderText = "الجوال"
        '
        'LabResult
        '
        Me.LabResult.Location = New System.Drawing.Point(10, 580)
        Me.LabResult.Name = "LabResult"
        Me.LabResult.Size = New System.Drawing.Size(300, 16)
        Me.LabResult.TabIndex = 2
        Me.LabResult.Visible = False
        '
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.SmsBindingNavigator)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.LabResult)
        Me.Name = "Form9"
        Me.ClubDataSet = Me.ClubDataSet16
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إرسال الرسائل القصيرة"
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegistrDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.SmsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DaltelinBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegistrBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegistrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AddDataToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ClubDataSet As club.clubDataSet16
    Friend WithEvents DateTime1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTime2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TimeOfDay1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TimeOfDay2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView8 As System.Windows.Forms.DataGridView
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents lblCharCount As System.Windows.Forms.Label
    Friend WithEvents lblPartCount As System.Windows.Forms.Label
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents txt_kind_send As System.Windows.Forms.TextBox
    Friend WithEvents txtNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents Cmbtel As System.Windows.Forms.ComboBox
    Friend WithEvents txtmessage2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTel2 As System.Windows.Forms.TextBox
End Class
