' Holds the form's printing state and builds its designer-made controls when the form is
' constructed.
Imports System.IO
Imports SmsControl.SmsControl
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Drawing.Printing

Partial Public Class Form4
    Private m_StreamToPrint As Integer
    Private m_Pages As IList(Of Stream)
    Private PrintThread As Thread
    ''' <summary>
    ''' Created before InitializeComponent runs, since field initializers execute ahead of the
    ''' constructor body.
    ''' </summary>
    Private m_PrintDocument As New PrintDocument()

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
