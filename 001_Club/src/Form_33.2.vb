Option Explicit On
Imports System.Data.OleDb
Partial Public Class Form_33
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets this partial class handle the report viewer's events through Handles
    ''' clauses.
    ''' </summary>
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer

    ''' <summary>
    ''' Empties the listed number text boxes by assigning an empty string to each Text property.
    ''' </summary>
    Public Function clearall()
        NumberTextBox1.Text = ""
        NumberTextBox2.Text = ""
        NumberTextBox3.Text = ""
        NumberTextBox7.Text = ""
        NumberTextBox3.Text = ""
        NumberTextBox5.Text = ""
    End Function

End Class
