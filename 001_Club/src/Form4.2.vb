Imports SmsControl.SmsControl
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

End Class
