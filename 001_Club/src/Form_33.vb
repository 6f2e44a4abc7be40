' Declares the designer-built part of a Windows form: a group box, a grid, three gLabel controls,
' an SmsControl, several typed data sets with binding sources and one table adapter, plus fields
' for streams, tables and printing. The constructor only runs InitializeComponent, and Dispose
' releases the components container before the base form.
Imports System.IO
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_33
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose even if releasing the components container
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, so the container is left
            ' alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SmsControl2 As SmsControl.SmsControl
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As gLabel
    Friend WithEvents GLabel3 As gLabel
    Friend WithEvents GLabel5 As gLabel
    Friend WithEvents maindataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet48 As club.clubDataSet48
    Friend WithEvents MokalfatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet42 As club.clubDataSet42
    Friend WithEvents ClubDataSet30 As club.clubDataSet30
    Friend WithEvents SmsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClubDataSet69 As club.clubDataSet69
    Friend WithEvents Enter_OutBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents n1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet83 As club.clubDataSet83
    Friend WithEvents n1TableAdapter As club.clubDataSet83TableAdapters.n1TableAdapter

    Dim Counting As Integer
    Dim OutStreams1 As IList(Of Stream)
    ''' <summary>
    ''' dt and ds start as empty objects created with the form rather than Nothing.
    ''' </summary>
    Dim dt As DataTable = New DataTable
    Dim ds As New DataSet
    Private mPrintDoc As Object
    Private m_printer As New PrintDocument

End Class
