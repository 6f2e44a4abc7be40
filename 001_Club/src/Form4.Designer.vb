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

End Class
