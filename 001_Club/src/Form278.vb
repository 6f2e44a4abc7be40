' Declares the controls and form-level state of a Windows form: labels, text boxes, pictures, a
' timer, a progress bar, and a report viewer alongside a binding source, a typed dataset and its
' table adapter. The constructor builds the controls through InitializeComponent, and Dispose
' releases the component container before handing off to the base form.
Imports System.Threading
Imports System.IO
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form278
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents on each control field lets Handles clauses attach event handlers to whatever
    ''' instance the field currently holds, and they follow the field if it is reassigned.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents EventLog1 As System.Diagnostics.EventLog
    Friend WithEvents GLabel1 As club.gLabel
    Friend WithEvents GLabel2 As club.gLabel
    Friend WithEvents Label1 As club.gLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GLabel8 As club.gLabel
    Friend WithEvents GLabel5 As club.gLabel
    Friend WithEvents GLabel6 As club.gLabel
    Friend WithEvents GLabel3 As club.gLabel
    Friend WithEvents GLabel4 As club.gLabel
    Friend WithEvents GLabel9 As club.gLabel
    Friend WithEvents GLabel13 As club.gLabel
    Friend WithEvents GLabel14 As club.gLabel
    Friend WithEvents GLabel11 As club.gLabel
    Friend WithEvents GLabel12 As club.gLabel
    Friend WithEvents GLabel7 As club.gLabel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GLabel15 As club.gLabel
    Friend WithEvents GLabel16 As club.gLabel
    Friend WithEvents GLabel17 As club.gLabel
    Friend WithEvents GLabel18 As club.gLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents MokalfatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents clubDataSet42 As club.clubDataSet42
    Friend WithEvents MokalfatTableAdapter As club.clubDataSet42TableAdapters.MokalfatTableAdapter

    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)
    Dim MinitsAll As DateTime
    Dim BackupThread As Thread
    ''' <summary>
    ''' Field initializers run before the constructor body, so this PrintDocument, the DataTable and
    ''' the DataSet below already exist when InitializeComponent runs.
    ''' </summary>
    Private PD As PrintDocument = New PrintDocument
    Dim tableAll As New DataTable
    Dim StatasAll As DataSet = New DataSet
    Dim csv_path As String

    ''' <summary>
    ''' Any code added here must come after InitializeComponent, because the control fields stay
    ''' Nothing until it runs.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects must not be touched, so only the base cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
