' Loads club tables into the form's data sets and formats dates: one function renders a date as
' dd/MM/yyyy in a Hijri or Gregorian calendar for a chosen culture, another maps English short
' month names to fixed strings.
Imports System.Globalization

Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The fills run in order inside one Try, so if one fails the later fills are skipped
            ' and only its message is shown.
            Me.hhhhTableAdapter.Fill(Me.clubDataSet76.hhhh)
            Me.CHECKINOUTTableAdapter.Fill(Me.clubDataSet78.CHECKINOUT)
            Me.DataTable1TableAdapter.Fill(Me.DataSet999999903.DataTable1)
            Me.ComboBox1.SelectedIndex = Me.ComboBox1.FindString("")
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Function ConvertDateCalendar(ByVal DateConv As Date, ByVal Calendar As String, ByVal DateLangCulture As String) As String
        Dim datt As DateTimeFormatInfo
        Dim calll As String
        Dim aaaStr As Date
        Dim ReturnDate As String

        DateLangCulture = Trim(DateLangCulture)
        If Calendar = "hijri" Then
            If DateLangCulture.Equals("en-EG") Then
                DateLangCulture = "ar-SA"
            End If
        End If

        ' Passing False ignores user overrides, and the returned format can be changed, so its
        ' calendar and separator can be set below.
        datt = New CultureInfo(DateLangCulture, False).DateTimeFormat
        calll = Calendar

        If calll = "hijri" Then
            datt.Calendar = New HijriCalendar()
        ElseIf calll = "Misri" Then
            datt.Calendar = New GregorianCalendar
        Else
            ' Any calendar name other than the two exact, case-sensitive matches gives an empty
            ' string.
            ReturnDate = ""
            Return ReturnDate
        End If

        datt.DateSeparator = "/"
        ' The time of day is dropped, so 15 March 2024 with "Misri" gives "15/03/2024".
        aaaStr = DateConv.Date
        ReturnDate = aaaStr.ToString("dd/MM/yyyy", datt) & ""
        Return ReturnDate
    End Function

    Public Function datenamearab(ByVal strDate As Date) As Object
        Dim mmm As String

        ' MonthName gives the month's short name in the current culture, e.g. "Mar".
        mmm = MonthName(Month(strDate), True)
        ' The cases are English names, so under another current culture none matches and the short
        ' name is returned unchanged.
        Select Case mmm
            Case "Mar"
                Return "ÂÐÇÑ"
            Case "May"
                Return "ãÇíæ"
            Case "Apr"
                Return "ÅÈÑíá"
            Case "Aug"
                Return "ÃÛÓØÓ"
            Case "Jul"
                Return "íæáíæ"
            Case "Sep"
                Return "ÓÈÊãÈÑ"
            Case "Dec"
                Return "Ïíæãíä"
            Case Else
                Return mmm
        End Select
    End Function
End Class
