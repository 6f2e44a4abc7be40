' Declares Form7's toolbar separators, panel, label, user-switch button and binding source, plus
' SQL Server data-access fields and a shared helper that closes an OLE DB connection.
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ChangeUser As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource

    Dim da As New SqlDataAdapter
    Dim dr As SqlDataReader
    Dim ds As New DataSet
    ''' <summary>
    ''' As New in a multi-name Dim creates a separate adapter for each name, and likewise a separate
    ''' data set on the next line.
    ''' </summary>
    Dim da1, da2, da3 As New SqlDataAdapter
    Dim ds1, ds2, ds3 As New DataSet
    Dim cmd As SqlCommand
    Dim x As Integer
    Dim tableb As String
    ''' <summary>
    ''' Read from application settings each time a form instance is constructed.
    ''' </summary>
    Dim connectionString As String = My.Settings.clubConnectionString

    ''' <summary>
    ''' Shared, so callable without a form instance; passing Nothing throws NullReferenceException.
    ''' </summary>
    Private Shared Sub CloseConnection(ByVal connection As System.Data.OleDb.OleDbConnection)
        connection.Close()
    End Sub
End Class
