' Shows printable club reports in a ReportViewer, chosen by caption from ComboBox1, and also
' offers a helper that formats a date as text in the Hijri or Gregorian calendar. On load, the
' form fills three typed datasets and preselects a default caption. Button6 then resets the
' viewer, binds the embedded report definition that matches the selected caption to a data source
' named "DataSet1", and fills tables or sets report parameters where that report needs them. Some
' reports take their date range from DateTimePicker1 and DateTimePicker2, so those pickers must be
' set before Button6 is pressed.
Imports SmsControl.otsms
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel.Design
Imports System.Data.SqlClient
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports System.Object

Public Class C_Form6
    ''' <summary>
    ''' Fills the tables behind the date2 and Reg_M binding sources, so later reports that use those
    ''' sources have rows even before Button6 refills them. FindStringExact returns -1 when no item
    ''' matches exactly, and assigning -1 clears the selection, so the default caption must match a
    ''' combo item character for character.
    ''' </summary>
    Private Sub C_Form6_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Reg_MTableAdapter.Fill(Me.clubDataSet45_.Reg_M)
        Me.date2TableAdapter.Fill(Me.clubDataSet44_.date2)
        Me.gggggggTableAdapter.Fill(Me.clubDataSet42_.ggggggg)
        ComboBox1.SelectedIndex = ComboBox1.FindStringExact("كشف حصر هويه الطلاب القدامى")
    End Sub

    ''' <summary>
    ''' Returns the date part of DateConv as "yyyy-M-d" plus two trailing spaces, computed in the
    ''' requested calendar. Month and day are not zero-padded, so month 3 and day 5 give "-3-5". Any
    ''' calendar name other than "HijriCalendar" or "GregorianCalendar" returns an empty string.
    ''' </summary>
    Public Function ConvertDateCalendar(DateConv As Date, Calendar As String, DateLangCulture As String) As String

        DateLangCulture = DateLangCulture.ToLower
        ' For the Hijri calendar, any culture name starting with "ar" is replaced by "ar-OM"
        ' before the culture is built. Other culture names are used as given after lower-casing.
        If (Calendar = "HijriCalendar") Then
            If (DateLangCulture.StartsWith("ar")) Then
                DateLangCulture = "ar-OM"
            End If

        End If
        ' Passing False ignores the user's Windows regional overrides, so the output depends only
        ' on the culture name.
        Dim culture As New System.Globalization.CultureInfo(DateLangCulture, False)

        Dim DateFormatInfo As System.Globalization.DateTimeFormatInfo
        Dim NewCalendar As String

        DateFormatInfo = culture.DateTimeFormat
        NewCalendar = Calendar

        If (NewCalendar = "HijriCalendar") Then
            ' The DateTimeFormatInfo.Calendar setter throws if the culture does not support the
            ' assigned calendar, and that exception is not caught here.
            DateFormatInfo.Calendar = New System.Globalization.HijriCalendar

        ElseIf (NewCalendar = "GregorianCalendar") Then
            DateFormatInfo.Calendar = New System.Globalization.GregorianCalendar

        Else
            ConvertDateCalendar = ""
            Exit Function
        End If

        ' The returned text uses the explicit "yyyy-M-d" format string below, so this short
        ' pattern does not shape the result.
        DateFormatInfo.ShortDatePattern = "d/M/yyyy"

        Dim DateConvDate As Date
        DateConvDate = DateConv.Date
        ConvertDateCalendar = DateConvDate.ToString("yyyy-M-d", DateFormatInfo) + "  "

    End Function
    ''' <summary>
    ''' Each branch compares the combo text with a fixed caption, so only an exact match produces a
    ''' report; an unmatched caption leaves the viewer as it was. Reset discards the previous report
    ''' definition and its data sources, so each branch re-adds "DataSet1" without earlier sources
    ''' piling up. The source name has to match the dataset name inside the .rdlc file.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        If "احصائيات المتغيبين بدون عذر" = ComboBox1.Text Then
            Try
                Me.ReportViewer1.Reset()
                Dim mDataSource As New ReportDataSource
                mDataSource.Name = "DataSet1"
                mDataSource.Value = Me.ST_DATABindingSource
                ' External images must be enabled for the report to load the logo from a file
                ' path. The logo path is passed as the "txtime" parameter and points to logo.png
                ' next to the executable.
                Me.ReportViewer1.LocalReport.EnableExternalImages = True
                Me.ReportViewer1.LocalReport.DataSources.Add(mDataSource)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.ST_DATAlirt.rdlc"

                Dim mParam(0) As ReportParameter
                mParam(0) = New ReportParameter("txtime", Application.StartupPath & "\logo.png")
                Me.ReportViewer1.LocalReport.SetParameters(mParam)

                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf "كشف حصر هويه الطلاب الجدد" = ComboBox1.Text Then
            Me.ReportViewer1.Reset()
            Dim mDataSource As New ReportDataSource
            mDataSource.Name = "DataSet1"
            mDataSource.Value = Me.ST_DATABindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(mDataSource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.mparrow.rdlc"
            ' The Fill takes DateTimePicker2 first and DateTimePicker1 second, so swapping these
            ' arguments changes the range the query receives. Because the data source is bound to
            ' the binding source before the fill, the report shows the freshly filled rows when it
            ' refreshes.
            Me.ST_DATATableAdapter.Fill(Me.clubDataSet41_.ST_DATA, DateTimePicker2.Value.Date, DateTimePicker1.Value.Date)
            Me.ReportViewer1.RefreshReport()

        ElseIf "كشف حصر هويه الطلاب القدامى" = ComboBox1.Text Then
            Me.ReportViewer1.Reset()
            Dim m_DataSource As New ReportDataSource
            m_DataSource.Name = "DataSet1"
            ' This source is added without a Value, so the report gets no rows from this form for
            ' "DataSet1".
            Me.ReportViewer1.LocalReport.DataSources.Add(m_DataSource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.family.rdlc"
            Me.ReportViewer1.RefreshReport()

        ElseIf "Report 4" = ComboBox1.Text Then
            Me.ReportViewer1.Reset()
            Dim mDataSource As New ReportDataSource
            mDataSource.Name = "DataSet1"
            Me.ReportViewer1.LocalReport.DataSources.Add(mDataSource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.Report4.rdlc"
            Me.ReportViewer1.RefreshReport()

        ElseIf "الجدول الامتحاني" = ComboBox1.Text Then
            Try
                Me.ReportViewer1.Reset()
                Dim mDataSource As New ReportDataSource
                mDataSource.Name = "DataSet1"
                mDataSource.Value = Me.classBindingSource
                Me.ReportViewer1.LocalReport.DataSources.Add(mDataSource)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.jadwel.rdlc"
                ' The table is refilled on each press, so the timetable report reflects the
                ' current database contents rather than data cached at load.
                Me.classTableAdapter.Fill(Me.clubDataSet47._class)
                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf "Report 6" = ComboBox1.Text Then
            Me.ReportViewer1.Reset()
            Dim mDataSource As New ReportDataSource
            mDataSource.Name = "DataSet1"
            mDataSource.Value = Me.date2BindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(mDataSource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.Report6.rdlc"
            ' This refill repeats the one done at load, so rows changed since the form opened
            ' appear in the report.
            Me.date2TableAdapter.Fill(Me.clubDataSet44_.date2)
            Me.ReportViewer1.RefreshReport()

        ElseIf "جلسات المهارات والقدرات مع الدكتور" = ComboBox1.Text Then
            Me.ReportViewer1.Reset()
            Dim mDataSource As New ReportDataSource
            mDataSource.Name = "DataSet1"
            mDataSource.Value = Me.Reg_MBindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(mDataSource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.msahwh.rdlc"
            Me.Reg_MTableAdapter.Fill(Me.clubDataSet45_.Reg_M)
            Me.ReportViewer1.RefreshReport()

        ElseIf "احصائيات الموثقين بتاريخ" = ComboBox1.Text Then
            Me.ReportViewer1.Reset()
            Dim mDataSource As New ReportDataSource
            mDataSource.Name = "DataSet1"
            Me.ReportViewer1.LocalReport.DataSources.Add(mDataSource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.mortqin.rdlc"
            ' CStr formats each picker's date with the current culture's short date pattern. The
            ' report therefore receives text, not a Date, in "txtime" and "txtime2", and any
            ' parsing inside the report depends on the machine's regional settings.
            Dim mDateParam As New ReportParameter("txtime", CStr(DateTimePicker1.Value.Date))
            Dim mDateParam2 As New ReportParameter("txtime2", CStr(DateTimePicker2.Value.Date))
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {mDateParam, mDateParam2})
            Me.ReportViewer1.RefreshReport()

        ElseIf "Report 9" = ComboBox1.Text Then
            Me.ReportViewer1.Reset()
            Dim mDataSource As New ReportDataSource
            mDataSource.Name = "DataSet1"
            Me.ReportViewer1.LocalReport.DataSources.Add(mDataSource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.Report9.rdlc"
            Me.ReportViewer1.RefreshReport()

        ElseIf "Report 10" = ComboBox1.Text Then
            Me.ReportViewer1.Reset()
            Dim mDataSource As New ReportDataSource
            mDataSource.Name = "DataSet1"
            Me.ReportViewer1.LocalReport.DataSources.Add(mDataSource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.Report10.rdlc"
            Me.ReportViewer1.RefreshReport()

        ElseIf "احصائيات الموثقين من تاريخ" = ComboBox1.Text Then
            Me.ReportViewer1.Reset()
            Dim m_DataSource As New ReportDataSource
            m_DataSource.Name = "DataSet1"
            Me.ReportViewer1.LocalReport.DataSources.Add(m_DataSource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.st_ta1kiad.rdlc"
            ' This uses the same parameter names and order as the earlier date-range branch, so
            ' the embedded report must declare both "txtime" and "txtime2", or SetParameters
            ' throws.
            Dim mDateParam As New ReportParameter("txtime", CStr(DateTimePicker1.Value.Date))
            Dim mDateParam2 As New ReportParameter("txtime2", CStr(DateTimePicker2.Value.Date))
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {mDateParam, mDateParam2})
            Me.ReportViewer1.RefreshReport()

        ElseIf "Report 12" = ComboBox1.Text Then
            Me.ReportViewer1.Reset()
            Dim mDataSource As New ReportDataSource
            mDataSource.Name = "DataSet1"
            Me.ReportViewer1.LocalReport.DataSources.Add(mDataSource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.Report12.rdlc"
            Me.ReportViewer1.RefreshReport()

        ElseIf "احصائيات بتاريخ الطلاب تراثكم" = ComboBox1.Text Then
            Try
                Me.ReportViewer1.Reset()
                Dim mDataSource As New ReportDataSource
                mDataSource.Name = "DataSet1"
                mDataSource.Value = Me.ST_DATABindingSource
                Me.ReportViewer1.LocalReport.EnableExternalImages = True
                Me.ReportViewer1.LocalReport.DataSources.Add(mDataSource)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.ST_DATAstud.rdlc"

                Dim mParam(0) As ReportParameter
                mParam(0) = New ReportParameter("txtime", Application.StartupPath & "\logo.png")
                Me.ReportViewer1.LocalReport.SetParameters(mParam)

                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                MsgBox(ex.Message)
                ' After the message is shown, the handler returns with the viewer already reset
                ' and possibly partly configured.
                Exit Sub
            End Try

        ElseIf "Report 14" = ComboBox1.Text Then
            Me.ReportViewer1.Reset()
            Dim mDataSource As New ReportDataSource
            mDataSource.Name = "DataSet1"
            Me.ReportViewer1.LocalReport.DataSources.Add(mDataSource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "club.Report14.rdlc"
            ' This report gets the two picker dates as text but no data source value. Whatever the
            ' report displays comes from these parameters and its own definition.
            Dim mDateParam As New ReportParameter("txtime", CStr(DateTimePicker1.Value.Date))
            Dim mDateParam2 As New ReportParameter("txtime2", CStr(DateTimePicker2.Value.Date))
            Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {mDateParam, mDateParam2})
            Me.ReportViewer1.RefreshReport()

        End If
    End Sub

    ''' <summary>
    ''' This handler for clicks on the first tab page runs no code.
    ''' </summary>
    Private Sub TabPage1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub
End Class
