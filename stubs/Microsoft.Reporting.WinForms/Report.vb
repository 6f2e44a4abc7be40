' Stands in for Microsoft.Reporting.WinForms (the ReportViewer control's library): ReportParameter,
' ReportDataSource, Warning, ZoomMode and CreateStreamCallback, with only the members Club calls.
Imports System.Collections.Specialized
Imports System.IO
Imports System.Text

Public Delegate Function CreateStreamCallback(ByVal name As String, ByVal extension As String, ByVal encoding As Encoding,
                                             ByVal mimeType As String, ByVal willSeek As Boolean) As Stream

Public Enum ZoomMode
    FullPage
    PageWidth
    Percent
End Enum

''' <summary>A value handed to a report.</summary>
Public Class ReportParameter

    Public Sub New()
    End Sub

    Public Sub New(ByVal name As String, ByVal value As String)
        Me.Name = name
        Values.Add(value)
    End Sub

    Public Property Name As String = ""

    Public ReadOnly Property Values As New StringCollection()

End Class

''' <summary>The rows a report shows: Value is a DataTable, a BindingSource or any list.</summary>
Public Class ReportDataSource

    Public Sub New()
    End Sub

    Public Sub New(ByVal name As String, ByVal value As Object)
        Me.Name = name
        Me.Value = value
    End Sub

    Public Property Name As String = ""

    Public Property Value As Object

End Class

''' <summary>A problem met while rendering.</summary>
Public Class Warning

    Public Sub New(ByVal code As String, ByVal message As String)
        Me.Code = code
        Me.Message = message
    End Sub

    Public ReadOnly Property Code As String

    Public ReadOnly Property Message As String

End Class
