Imports System.Data.SqlClient
Imports OTSMS
Imports SmsControl
Imports System.Drawing.Drawing2D

Partial Public Class Form6
    Inherits System.Windows.Forms.Form

End Class
