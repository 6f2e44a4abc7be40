Partial Class Form6
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim cBlendItems3 As cBlendItems = New cBlendItems()
        Dim cBlendItems2 As cBlendItems = New cBlendItems()
        Dim cBlendItems1 As cBlendItems = New cBlendItems()
        Dim cBlendItems4 As cBlendItems = New cBlendItems()
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet999999903 = New club.DataSet999999903()
        Me.CHECKINOUTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet78 = New club.clubDataSet78()
        Me.HhhhBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet76 = New club.clubDataSet76()
        Me.SelectALLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet58 = New club.clubDataSet58()
        Me.ST_DATABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet3 = New club.clubDataSet3()
        Me.DatenameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet49 = New club.clubDataSet49()
        Me.MokalfatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet46 = New club.clubDataSet46()
        Me.Reg_MBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet29 = New club.clubDataSet29()
        Me.maindata8888BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet22 = New club.clubDataSet22()
        Me.Registr1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet25 = New club.clubDataSet25()
        Me.SmsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet24 = New club.clubDataSet24()
        Me.FullBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet9 = New club.clubDataSet9()
        Me.RegistrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet6 = New club.clubDataSet6()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ClubDataSet = New club.clubDataSet()
        Me.RegistrTableAdapter = New club.clubDataSet6TableAdapters.RegistrTableAdapter()
        Me.ClubDataSet7 = New club.clubDataSet7()
        Me.RegistrTableAdapter7 = New club.clubDataSet7TableAdapters.RegistrTableAdapter7()
        Me.ClubDataSet91 = New club.clubDataSet9()
        Me.FullTableAdapter = New club.clubDataSet9TableAdapters.fullTableAdapter()
        Me.FullBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FullTableAdapter1 = New club.clubDataSet9TableAdapters.fullTableAdapter()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet8 = New club.clubDataSet8()
        Me.SmsTableAdapter = New club.clubDataSet24TableAdapters.smsTableAdapter()
        Me.Registr1TableAdapter = New club.clubDataSet25TableAdapters.Registr1TableAdapter()
        Me.Maindata888TableAdapter = New club.clubDataSet22TableAdapters.maindata888TableAdapter()
        Me.REG_MTableAdapter = New club.clubDataSet29TableAdapters.Reg_MTableAdapter()
        Me.ClubDataSet35 = New club.clubDataSet35()
        Me.allBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.allTableAdapter = New club.clubDataSet35TableAdapters.allTableAdapter()
        Me.ST_DATATableAdapter = New club.clubDataSet3TableAdapters.ST_DATATableAdapter()
        Me.Date2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet21 = New club.clubDataSet21()
        Me.Date2TableAdapter = New club.clubDataSet21TableAdapters.date2TableAdapter()
        Me.MokalfatTableAdapter = New club.clubDataSet46TableAdapters.MokalfatTableAdapter()
        Me.DatenameTableAdapter = New club.clubDataSet49TableAdapters.datenameTableAdapter()
        Me.ClubDataSet55 = New club.clubDataSet55()
        Me.XXXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XXXTableAdapter = New club.clubDataSet55TableAdapters.XXXTableAdapter()
        Me.TableAdapterManager = New club.clubDataSet55TableAdapters.TableAdapterManager()
        Me.SelectALLTableAdapter = New club.clubDataSet58TableAdapters.selectALLTableAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ClubDataSet59 = New club.clubDataSet59()
        Me.SelectALLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelectALLTableAdapter1 = New club.clubDataSet59TableAdapters.selectALLTableAdapter()
        Me.TableAdapterManager1 = New club.clubDataSet59TableAdapters.TableAdapterManager()
        Me.ClubDataSet60 = New club.clubDataSet60()
        Me.Max_regBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Max_regTableAdapter = New club.clubDataSet60TableAdapters.Max_regTableAdapter()
        Me.TableAdapterManager2 = New club.clubDataSet60TableAdapters.TableAdapterManager()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ClassBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClubDataSet71 = New club.clubDataSet71()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ClassTableAdapter = New club.clubDataSet71TableAdapters.classTableAdapter()
        Me.TableAdapterManager3 = New club.DataSet999999903TableAdapters.TableAdapterManager()
        Me.DataTable1TableAdapter = New club.DataSet999999903TableAdapters.DataTable1TableAdapter()
        Me.DataSet9999999031 = New club.DataSet999999903()
        Me.DataTable1BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.HhhhTableAdapter = New club.clubDataSet76TableAdapters.hhhhTableAdapter()
        Me.CHECKINOUTTableAdapter = New club.clubDataSet78TableAdapters.CHECKINOUTTableAdapter()
        Me.GLabel1 = New gLabel()
        Me.GLabel2 = New gLabel()
        Me.GLabel3 = New gLabel()
        Me.GLabel4 = New gLabel()
        Me.DataTable1TableAdapter1 = New club.DataSet999999903TableAdapters.DataTable1TableAdapter()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet999999903, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CHECKINOUTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HhhhBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectALLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ST_DATABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatenameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MokalfatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reg_MBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maindata8888BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Registr1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegistrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.allBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Date2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XXXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectALLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max_regBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet9999999031, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.DataSet999999903
        '
        'DataSet999999903
        '
        Me.DataSet999999903.DataSetName = "DataSet999999903"
        Me.DataSet999999903.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CHECKINOUTBindingSource
        '
        Me.CHECKINOUTBindingSource.DataMember = "CHECKINOUT"
        Me.CHECKINOUTBindingSource.DataSource = Me.ClubDataSet78
        '
        'ClubDataSet78
        '
        Me.ClubDataSet78.DataSetName = "clubDataSet78"
        Me.ClubDataSet78.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HhhhBindingSource
        '
        Me.HhhhBindingSource.DataMember = "hhhh"
        Me.HhhhBindingSource.DataSource = Me.ClubDataSet76
        '
        'ClubDataSet76
        '
        Me.ClubDataSet76.DataSetName = "clubDataSet76"
        Me.ClubDataSet76.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SelectALLBindingSource
        '
        Me.SelectALLBindingSource.DataMember = "selectALL"
        Me.SelectALLBindingSource.DataSource = Me.ClubDataSet58
        '
        'ClubDataSet58
        '
        Me.ClubDataSet58.DataSetName = "clubDataSet58"
        Me.ClubDataSet58.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ST_DATABindingSource
        '
        Me.ST_DATABindingSource.DataMember = "ST_DATA"
        Me.ST_DATABindingSource.DataSource = Me.ClubDataSet3
        '
        'ClubDataSet3
        '
        Me.ClubDataSet3.DataSetName = "clubDataSet3"
        Me.ClubDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DatenameBindingSource
        '
        Me.DatenameBindingSource.DataMember = "datename"
        Me.DatenameBindingSource.DataSource = Me.ClubDataSet49
        '
        'ClubDataSet49
        '
        Me.ClubDataSet49.DataSetName = "clubDataSet49"
        Me.ClubDataSet49.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MokalfatBindingSource
        '
        Me.MokalfatBindingSource.DataMember = "Mokalfat"
        Me.MokalfatBindingSource.DataSource = Me.ClubDataSet46
        '
        'ClubDataSet46
        '
        Me.ClubDataSet46.DataSetName = "clubDataSet46"
        Me.ClubDataSet46.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Reg_MBindingSource
        '
        Me.Reg_MBindingSource.DataMember = "Reg_M"
        Me.Reg_MBindingSource.DataSource = Me.ClubDataSet29
        '
        'ClubDataSet29
        '
        Me.ClubDataSet29.DataSetName = "clubDataSet29"
        Me.ClubDataSet29.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'maindata8888BindingSource
        '
        Me.maindata8888BindingSource.DataMember = "maindata888"
        Me.maindata8888BindingSource.DataSource = Me.ClubDataSet22
        '
        'ClubDataSet22
        '
        Me.ClubDataSet22.DataSetName = "clubDataSet22"
        Me.ClubDataSet22.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Registr1BindingSource
        '
        Me.Registr1BindingSource.DataMember = "Registr1"
        Me.Registr1BindingSource.DataSource = Me.ClubDataSet25
        '
        'ClubDataSet25
        '
        Me.ClubDataSet25.DataSetName = "clubDataSet25"
        Me.ClubDataSet25.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SmsBindingSource
        '
        Me.SmsBindingSource.DataMember = "sms"
        Me.SmsBindingSource.DataSource = Me.ClubDataSet24
        '
        'ClubDataSet24
        '
        Me.ClubDataSet24.DataSetName = "clubDataSet24"
        Me.ClubDataSet24.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FullBindingSource
        '
        Me.FullBindingSource.DataMember = "full"
        Me.FullBindingSource.DataSource = Me.ClubDataSet9
        '
        'ClubDataSet9
        '
        Me.ClubDataSet9.DataSetName = "clubDataSet9"
        Me.ClubDataSet9.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RegistrBindingSource
        '
        Me.RegistrBindingSource.DataMember = "Registr"
        Me.RegistrBindingSource.DataSource = Me.ClubDataSet6
        '
        'ClubDataSet6
        '
        Me.ClubDataSet6.DataSetName = "clubDataSet6"
        Me.ClubDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'DateTimePicker2
        '
        resources.ApplyResources(Me.DateTimePicker2, "DateTimePicker2")
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Name = "DateTimePicker2"
        '
        'ComboBox1
        '
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2"), resources.GetString("ComboBox1.Items3"), resources.GetString("ComboBox1.Items4"), resources.GetString("ComboBox1.Items5"), resources.GetString("ComboBox1.Items6"), resources.GetString("ComboBox1.Items7"), resources.GetString("ComboBox1.Items8"), resources.GetString("ComboBox1.Items9"), resources.GetString("ComboBox1.Items10"), resources.GetString("ComboBox1.Items11"), resources.GetString("ComboBox1.Items12"), resources.GetString("ComboBox1.Items13"), resources.GetString("ComboBox1.Items14"), resources.GetString("ComboBox1.Items15"), resources.GetString("ComboBox1.Items16"), resources.GetString("ComboBox1.Items17"), resources.GetString("ComboBox1.Items18"), resources.GetString("ComboBox1.Items19"), resources.GetString("ComboBox1.Items20"), resources.GetString("ComboBox1.Items21"), resources.GetString("ComboBox1.Items22")})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'ClubDataSet
        '
        Me.ClubDataSet.DataSetName = "clubDataSet"
        Me.ClubDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RegistrTableAdapter
        '
        Me.RegistrTableAdapter.ClearBeforeFill = True
        '
        'ClubDataSet7
        '
        Me.ClubDataSet7.DataSetName = "clubDataSet7"
        Me.ClubDataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RegistrTableAdapter7
        '
        Me.RegistrTableAdapter7.ClearBeforeFill = True
        '
        'ClubDataSet91
        '
        Me.ClubDataSet91.DataSetName = "clubDataSet9"
        Me.ClubDataSet91.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FullTableAdapter
        '
        Me.FullTableAdapter.ClearBeforeFill = True
        '
        'FullBindingSource1
        '
        Me.FullBindingSource1.DataMember = "full"
        Me.FullBindingSource1.DataSource = Me.ClubDataSet91
        '
        'FullTableAdapter1
        '
        Me.FullTableAdapter1.ClearBeforeFill = True
        '
        'ClubDataSet8
        '
        Me.ClubDataSet8.DataSetName = "clubDataSet8"
        Me.ClubDataSet8.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SmsTableAdapter
        '
        Me.SmsTableAdapter.ClearBeforeFill = True
        '
        'Registr1TableAdapter
        '
        Me.Registr1TableAdapter.ClearBeforeFill = True
        '
        'Maindata888TableAdapter
        '
        Me.Maindata888TableAdapter.ClearBeforeFill = True
        '
        'REG_MTableAdapter
        '
        Me.REG_MTableAdapter.ClearBeforeFill = True
        '
        'ClubDataSet35
        '
        Me.ClubDataSet35.DataSetName = "clubDataSet35"
        Me.ClubDataSet35.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'allBindingSource
        '
        Me.allBindingSource.DataMember = "all"
        Me.allBindingSource.DataSource = Me.ClubDataSet35
        '
        'allTableAdapter
        '
        Me.allTableAdapter.ClearBeforeFill = True
        '
        'ST_DATATableAdapter
        '
        Me.ST_DATATableAdapter.ClearBeforeFill = True
        '
        'Date2BindingSource
        '
        Me.Date2BindingSource.DataMember = "date2"
        Me.Date2BindingSource.DataSource = Me.ClubDataSet21
        '
        'ClubDataSet21
        '
        Me.ClubDataSet21.DataSetName = "clubDataSet21"
        Me.ClubDataSet21.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Date2TableAdapter
        '
        Me.Date2TableAdapter.ClearBeforeFill = True
        '
        'MokalfatTableAdapter
        '
        Me.MokalfatTableAdapter.ClearBeforeFill = True
        '
        'DatenameTableAdapter
        '
        Me.DatenameTableAdapter.ClearBeforeFill = True
        '
        'ClubDataSet55
        '
        Me.ClubDataSet55.DataSetName = "clubDataSet55"
        Me.ClubDataSet55.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XXXBindingSource
        '
        Me.XXXBindingSource.DataMember = "XXX"
        Me.XXXBindingSource.DataSource = Me.ClubDataSet55
        '
        'XXXTableAdapter
        '
        Me.XXXTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.XXXTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = club.clubDataSet55TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SelectALLTableAdapter
        '
        Me.SelectALLTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        resources.ApplyResources(Me.ReportViewer1, "ReportViewer1")
        ReportDataSource1.Name = ""
        ReportDataSource1.Value = Me.DataTable1BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
        Me.ReportViewer1.Name = "ReportViewer1"
        '
        'ClubDataSet59
        '
        Me.ClubDataSet59.DataSetName = "clubDataSet59"
        Me.ClubDataSet59.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SelectALLBindingSource1
        '
        Me.SelectALLBindingSource1.DataMember = "selectALL"
        Me.SelectALLBindingSource1.DataSource = Me.ClubDataSet59
        '
        'SelectALLTableAdapter1
        '
        Me.SelectALLTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.selectALLTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = club.clubDataSet59TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ClubDataSet60
        '
        Me.ClubDataSet60.DataSetName = "clubDataSet60"
        Me.ClubDataSet60.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Max_regBindingSource
        '
        Me.Max_regBindingSource.DataMember = "Max_reg"
        Me.Max_regBindingSource.DataSource = Me.ClubDataSet60
        '
        'Max_regTableAdapter
        '
        Me.Max_regTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.Max_regTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = club.clubDataSet60TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.ClassBindingSource
        Me.ComboBox2.DisplayMember = ""
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.ValueMember = ""
        '
        'ClassBindingSource
        '
        Me.ClassBindingSource.DataMember = "class"
        Me.ClassBindingSource.DataSource = Me.ClubDataSet71
        '
        'ClubDataSet71
        '
        Me.ClubDataSet71.DataSetName = "clubDataSet71"
        Me.ClubDataSet71.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBox3
        '
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1"), resources.GetString("ComboBox3.Items2"), resources.GetString("ComboBox3.Items3"), resources.GetString("ComboBox3.Items4"), resources.GetString("ComboBox3.Items5"), resources.GetString("ComboBox3.Items6"), resources.GetString("ComboBox3.Items7"), resources.GetString("ComboBox3.Items8"), resources.GetString("ComboBox3.Items9"), resources.GetString("ComboBox3.Items10"), resources.GetString("ComboBox3.Items11"), resources.GetString("ComboBox3.Items12"), resources.GetString("ComboBox3.Items13"), resources.GetString("ComboBox3.Items14"), resources.GetString("ComboBox3.Items15"), resources.GetString("ComboBox3.Items16")})
        Me.ComboBox3.Name = "ComboBox3"
        '
        'ClassTableAdapter
        '
        Me.ClassTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager3
        '
        Me.TableAdapterManager3.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager3.DataTable1TableAdapter = Nothing
        Me.TableAdapterManager3.UpdateOrder = club.DataSet999999903TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'DataSet9999999031
        '
        Me.DataSet9999999031.DataSetName = "DataSet999999903"
        Me.DataSet9999999031.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataTable1BindingSource1
        '
        Me.DataTable1BindingSource1.DataMember = "DataTable1"
        Me.DataTable1BindingSource1.DataSource = Me.DataSet9999999031
        '
        'HhhhTableAdapter
        '
        Me.HhhhTableAdapter.ClearBeforeFill = True
        '
        'CHECKINOUTTableAdapter
        '
        Me.CHECKINOUTTableAdapter.ClearBeforeFill = True
        '
        'GLabel1
        '
        Me.GLabel1.BorderWidth = 1.0!
        resources.ApplyResources(Me.GLabel1, "GLabel1")
        Me.GLabel1.ForeColor = System.Drawing.Color.White
        cBlendItems3.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems3.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.GLabel1.ForeColorBlend = cBlendItems3
        Me.GLabel1.Glow = 2
        Me.GLabel1.GlowColor = System.Drawing.Color.Gold
        Me.GLabel1.GlowState = False
        Me.GLabel1.Name = "GLabel1"
        Me.GLabel1.FeatherState = True
        Me.GLabel1.Feather = 25
        Me.GLabel1.ShadowColor = System.Drawing.Color.DimGray
        Me.GLabel1.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.GLabel1.ShadowState = True
        '
        'GLabel2
        '
        Me.GLabel2.BorderWidth = 1.0!
        resources.ApplyResources(Me.GLabel2, "GLabel2")
        Me.GLabel2.ForeColor = System.Drawing.Color.White
        cBlendItems2.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems2.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.GLabel2.ForeColorBlend = cBlendItems2
        Me.GLabel2.Glow = 2
        Me.GLabel2.GlowColor = System.Drawing.Color.Gold
        Me.GLabel2.GlowState = False
        Me.GLabel2.Name = "GLabel2"
        Me.GLabel2.FeatherState = True
        Me.GLabel2.Feather = 25
        Me.GLabel2.ShadowColor = System.Drawing.Color.DimGray
        Me.GLabel2.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.GLabel2.ShadowState = True
        '
        'GLabel3
        '
        Me.GLabel3.BorderWidth = 1.0!
        resources.ApplyResources(Me.GLabel3, "GLabel3")
        Me.GLabel3.ForeColor = System.Drawing.Color.White
        cBlendItems1.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems1.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.GLabel3.ForeColorBlend = cBlendItems1
        Me.GLabel3.Glow = 2
        Me.GLabel3.GlowColor = System.Drawing.Color.Gold
        Me.GLabel3.GlowState = False
        Me.GLabel3.Name = "GLabel3"
        Me.GLabel3.FeatherState = True
        Me.GLabel3.Feather = 25
        Me.GLabel3.ShadowColor = System.Drawing.Color.DimGray
        Me.GLabel3.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.GLabel3.ShadowState = True
        '
        'GLabel4
        '
        Me.GLabel4.BorderWidth = 1.0!
        resources.ApplyResources(Me.GLabel4, "GLabel4")
        Me.GLabel4.ForeColor = System.Drawing.Color.White
        cBlendItems4.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems4.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.GLabel4.ForeColorBlend = cBlendItems4
        Me.GLabel4.Glow = 2
        Me.GLabel4.GlowColor = System.Drawing.Color.Gold
        Me.GLabel4.GlowState = False
        Me.GLabel4.Name = "GLabel4"
        Me.GLabel4.FeatherState = True
        Me.GLabel4.Feather = 25
        Me.GLabel4.ShadowColor = System.Drawing.Color.DimGray
        Me.GLabel4.ShadowOffset = New System.Drawing.Point(4, 2)
        Me.GLabel4.ShadowState = True
        '
        'DataTable1TableAdapter1
        '
        Me.DataTable1TableAdapter1.ClearBeforeFill = True
        '
        'Form6
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.GLabel4)
        Me.Controls.Add(Me.GLabel3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.GLabel1)
        Me.Controls.Add(Me.GLabel2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form6"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet999999903, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CHECKINOUTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HhhhBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectALLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ST_DATABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatenameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MokalfatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Reg_MBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maindata8888BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Registr1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegistrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.allBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Date2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XXXBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectALLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Max_regBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet9999999031, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
