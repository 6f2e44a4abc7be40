<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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


    Friend WithEvents GLabel2 As club.gLabel
    Friend WithEvents GLabel1 As club.gLabel
    Friend WithEvents ST_DATABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet3 As club.clubDataSet3
    Friend WithEvents ST_DATATableAdapter As club.clubDataSet3TableAdapters.ST_DATATableAdapter
    Friend WithEvents RegistrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClubDataSet6 As club.clubDataSet6
    Friend WithEvents RegistrTableAdapter As club.clubDataSet6TableAdapters.RegistrTableAdapter
    Friend WithEvents ClubDataSet7 As club.clubDataSet7
    Friend WithEvents RegistrTableAdapter7 As club.clubDataSet7TableAdapters.RegistrTableAdapter7
    Friend WithEvents ClubDataSet91 As club.clubDataSet9
    Friend WithEvents FullTableAdapter1 As club.clubDataSet9TableAdapters.fullTableAdapter
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents fullTableAdapter As club.clubDataSet9TableAdapters.fullTableAdapter
    Friend WithEvents fullBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet9 As club.clubDataSet9
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet8 As club.clubDataSet8
    Friend WithEvents smsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet24 As club.clubDataSet24
    Friend WithEvents smsTableAdapter As club.clubDataSet24TableAdapters.smsTableAdapter
    Friend WithEvents Registr1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet25 As club.clubDataSet25
    Friend WithEvents Registr1TableAdapter As club.clubDataSet25TableAdapters.Registr1TableAdapter
    Friend WithEvents date2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet21 As club.clubDataSet21
    Friend WithEvents date2TableAdapter As club.clubDataSet21TableAdapters.date2TableAdapter
    Friend WithEvents maindata8888BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet22 As club.clubDataSet22
    Friend WithEvents maindata888TableAdapter As club.clubDataSet22TableAdapters.maindata888TableAdapter
    Friend WithEvents Reg_MBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet29 As club.clubDataSet29
    Friend WithEvents Reg_MTableAdapter As club.clubDataSet29TableAdapters.Reg_MTableAdapter
    Friend WithEvents clubDataSet35 As club.clubDataSet35
    Friend WithEvents allBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents allTableAdapter As club.clubDataSet35TableAdapters.allTableAdapter
    Friend WithEvents MokalfatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet46 As club.clubDataSet46
    Friend WithEvents MokalfatTableAdapter As club.clubDataSet46TableAdapters.MokalfatTableAdapter
    Friend WithEvents datenameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet49 As club.clubDataSet49
    Friend WithEvents datenameTableAdapter As club.clubDataSet49TableAdapters.datenameTableAdapter
    Friend WithEvents ClubDataSet55 As club.clubDataSet55
    Friend WithEvents XXXBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents XXXTableAdapter As club.clubDataSet55TableAdapters.XXXTableAdapter
    Friend WithEvents TableAdapterManager As club.clubDataSet55TableAdapters.TableAdapterManager
    Friend WithEvents selectALLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet58 As club.clubDataSet58
    Friend WithEvents selectALLTableAdapter As club.clubDataSet58TableAdapters.selectALLTableAdapter
    Friend WithEvents clubDataSet59 As club.clubDataSet59
    Friend WithEvents SelectALLBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SelectALLTableAdapter1 As club.clubDataSet59TableAdapters.selectALLTableAdapter
    Friend WithEvents TableAdapterManager1 As club.clubDataSet59TableAdapters.TableAdapterManager
    Friend WithEvents ClubDataSet60 As club.clubDataSet60
    Friend WithEvents Max_regBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Max_regTableAdapter As club.clubDataSet60TableAdapters.Max_regTableAdapter
    Friend WithEvents TableAdapterManager2 As club.clubDataSet60TableAdapters.TableAdapterManager
    Friend WithEvents GLabel3 As club.gLabel
    Friend WithEvents GLabel4 As club.gLabel
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ClubDataSet71 As club.clubDataSet71
    Friend WithEvents ClassBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClassTableAdapter As club.clubDataSet71TableAdapters.classTableAdapter
    Friend WithEvents TableAdapterManager3 As club.DataSet999999903TableAdapters.TableAdapterManager
    Friend WithEvents DataTable1TableAdapter1 As club.DataSet999999903TableAdapters.DataTable1TableAdapter
    Friend WithEvents DataSet9999999031 As club.DataSet999999903
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents hhhhBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet76 As club.clubDataSet76
    Friend WithEvents hhhhTableAdapter As club.clubDataSet76TableAdapters.hhhhTableAdapter
    Friend WithEvents CHECKINOUTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet78 As club.clubDataSet78
    Friend WithEvents CHECKINOUTTableAdapter As club.clubDataSet78TableAdapters.CHECKINOUTTableAdapter
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet999999903 As club.DataSet999999903
    Friend WithEvents DataTable1TableAdapter As club.DataSet999999903TableAdapters.DataTable1TableAdapter
End Class
