Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbConnection
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Drawing.Printing
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is always disposed, even if disposing the
        ' component list throws.
        Try
            ' Components are disposed only on an explicit Dispose call, not from the finalizer, so
            ' other managed objects are left alone on that path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton

    Dim currentPageIndex As Integer
    Dim m_streams As IList(Of Stream)
    Dim durrr As Date
    Dim thrd As Threading.Thread
    ''' <summary>
    ''' These initializers run before the constructor body, so printDoc, olddt and ds already exist
    ''' when InitializeComponent runs.
    ''' </summary>
    Dim printDoc As New PrintDocument()
    Dim olddt As New DataTable
    Dim ds As New DataSet
    Dim id_no As String

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent runs, so nothing may use them
    ''' before that call.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
