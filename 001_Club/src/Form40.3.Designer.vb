Partial Class Form40
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents ClubDataSet56 As club.clubDataSet56
    Friend WithEvents Max_regBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Max_regTableAdapter As club.clubDataSet56TableAdapters.Max_regTableAdapter
    Friend WithEvents TableAdapterManager As club.clubDataSet56TableAdapters.TableAdapterManager
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ST_DATABindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ClubDataSet31 As club.clubDataSet31
    Friend WithEvents SmsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SmsTableAdapter As club.clubDataSet31TableAdapters.smsTableAdapter
    Friend WithEvents TableAdapterManager1 As club.clubDataSet31TableAdapters.TableAdapterManager
    Friend WithEvents ClubDataSet50 As club.clubDataSet50
    Friend WithEvents Enter_OutBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Enter_OutTableAdapter As club.clubDataSet50TableAdapters.Enter_OutTableAdapter
    Friend WithEvents TableAdapterManager2 As club.clubDataSet50TableAdapters.TableAdapterManager
    Friend WithEvents AlsafTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SchoolTextBox As System.Windows.Forms.TextBox
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
