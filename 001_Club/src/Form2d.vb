' Partial form that declares its controls and its print, data and thread fields, builds its
' controls when constructed, and releases its component container when disposed.
Imports System.Threading
Imports System.IO
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2d
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GLabel15 As gLabel
    Friend WithEvents GLabel19 As gLabel
    Friend WithEvents GLabel10 As gLabel

    Dim save_rec As Integer
    Private m_streams As IList(Of Stream)
    Dim T1 As Date
    Dim T2 As Thread
    ''' <summary>
    ''' Field initializers like this one run before the constructor body, so these objects already
    ''' exist when InitializeComponent runs.
    ''' </summary>
    Dim _printDoc As New PrintDocument
    Dim table As New DataTable
    Dim ds As New DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' Components are released only on an explicit Dispose call, and only when the
            ' container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
