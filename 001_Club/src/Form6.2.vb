' Loads one of many local reports into ReportViewer1 from a single click handler, picking the
' report by the text in TextBox2 through one long If/ElseIf chain where only the first matching
' branch runs. Each branch follows the same order of steps: reset the viewer, bind a new data
' source named DataSet33 to one BindingSource, set the embedded report resource, fill the matching
' dataset table through its TableAdapter, optionally pass report parameters, then refresh. Most
' branches filter rows by the StartDate and EndDate pickers, while the ST_DATA branches filter by
' ComboBox1.SelectedValue and the number typed in TextBox1. Some branches catch exceptions and
' show them with MsgBox; the rest let them escape the handler.
Partial Public Class Form6
    Inherits Form

    ''' <summary>
    ''' Compares TextBox2.Text with each branch's string using plain String equality, so the text
    ''' must match exactly, including spaces and digits. With no Else at the end, text that matches
    ''' no branch does nothing and the viewer keeps whatever it last showed.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)

        If TextBox2.Text = "" Then
            ' The Try covers every step, so a bad TextBox1 value or a failed Fill ends in the
            ' Catch instead of escaping the click handler.
            Try
                ' Reset returns the viewer to its default state and drops the previous report's
                ' data sources, parameters and settings. It must come first: otherwise
                ' DataSources.Add would pile a second DataSet33 onto the old one, and parameters
                ' from a different report definition could remain.
                Me.ReportViewer1.Reset()
                Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
                ' LocalReport matches data to the report's datasets by name, so this string must
                ' equal the dataset name in the report definition. Every branch uses the same
                ' name, so each report it loads has to declare a dataset called DataSet33, or
                ' rendering reports a missing data source.
                reportDataSource261.Name = "DataSet33"
                reportDataSource261.Value = Me.ST_DATABindingSource
                ' Lets the report show images stored outside the report, such as file paths. It is
                ' set after Reset because Reset restores the default, which is false.
                Me.ReportViewer1.LocalReport.EnableExternalImages = True
                Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
                ' Rows are filtered by the combo box's selected value and by the integer in
                ' TextBox1. CInt raises an exception on empty or non-numeric text such as "12a",
                ' and rounds halves to even, so "2.5" becomes 2 and "3.5" becomes 4. The exception
                ' lands in the Catch below before any parameter is set.
                Me.ST_DATATableAdapter.Fill(Me.ClubDataSet3.ST_DATA, Me.ComboBox1.SelectedValue, CInt(Me.TextBox1.Text))
                ' An array with upper bound 0, so it holds exactly one element: the single
                ' parameter this report takes.
                Dim reportParameter36 As Microsoft.Reporting.WinForms.ReportParameter() = New Microsoft.Reporting.WinForms.ReportParameter(0) {}
                ' The & concatenation turns whatever DateGregToHijri returns into a String, which
                ' is the type ReportParameter needs for its value.
                Dim datFin1 As String = DateGregToHijri() & ""
                reportParameter36(0) = New Microsoft.Reporting.WinForms.ReportParameter("Param2", datFin1)
                ' SetParameters needs the report definition to be loaded, and it raises an
                ' exception for a name the definition does not declare. Here that exception is
                ' caught below.
                Me.ReportViewer1.LocalReport.SetParameters(reportParameter36)
                ' RefreshReport renders with the rows filled and the parameters set above, so it
                ' must stay the last step.
                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                ' ex.Message is not passed on here, so the user sees no detail of the failure,
                ' unlike the Catch blocks further down.
                MsgBox("")
            End Try

        ElseIf TextBox2.Text = "" Then
            ' This branch has no Try, so a database or report error escapes the click handler. It
            ' sends no report parameters, only the date range used by Fill.
            Me.ReportViewer1.Reset()
            Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
            reportDataSource261.Name = "DataSet33"
            reportDataSource261.Value = Me.Report1BindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
            ' .Date drops the time of day, so a picker set to 14:30 on some day passes midnight of
            ' that day. Both bounds therefore reach the query as whole days.
            Me.Report1TableAdapter.Fill(Me.Report1DataSet.Report1, StartDate.Value.Date, EndDate.Value.Date)
            Me.ReportViewer1.RefreshReport()

        ElseIf TextBox2.Text = "ا ترحيل3" Then
            ' Same steps as the Report1 branch, bound to DataTable1BindingSource, but inside a Try
            ' that shows the exception message.
            Try
                Me.ReportViewer1.Reset()
                Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
                reportDataSource261.Name = "DataSet33"
                reportDataSource261.Value = Me.DataTable1BindingSource
                Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
                ' The pickers' Date values go straight to the adapter as typed dates, so how they
                ' are formatted has no effect on the filter.
                Me.DataTable1TableAdapter.Fill(Me.DataSet999999903.DataTable1, StartDate.Value.Date, EndDate.Value.Date)
                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf TextBox2.Text = "ا ترحيل4" Then
            ' This branch sends one report parameter, Param2, built from the start date by
            ' datenamearab. The end date only limits the query and is not shown to the report as a
            ' parameter.
            Me.ReportViewer1.Reset()
            Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
            reportDataSource261.Name = "DataSet33"
            reportDataSource261.Value = Me.AllBindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
            ' CStr turns whatever datenamearab returns into a String. If datenamearab throws,
            ' nothing here catches it.
            Dim datFin1 As String = CStr(datenamearab(StartDate.Value.Date))
            Dim reportParameter1 As New Microsoft.Reporting.WinForms.ReportParameter("Param2", datFin1)
            ' Here parameters are set before Fill. Either order works as long as both come before
            ' RefreshReport, since rendering happens only at the refresh.
            Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameter1})
            ' Fills the all table of ClubDataSet35 for the chosen range, after the parameter is
            ' already set.
            Me.AllTableAdapter.Fill(Me.ClubDataSet35.all, StartDate.Value.Date, EndDate.Value.Date)
            Me.ReportViewer1.RefreshReport()

        ElseIf TextBox2.Text = "" Then
            ' Binds Report1 as an earlier branch does, but also sends Param2 from datenamearab.
            ' That earlier branch sends no parameter.
            Me.ReportViewer1.Reset()
            Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
            reportDataSource261.Name = "DataSet33"
            reportDataSource261.Value = Me.Report1BindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
            Dim datFin1 As String = CStr(datenamearab(StartDate.Value.Date))
            Dim reportParameter1 As New Microsoft.Reporting.WinForms.ReportParameter("Param2", datFin1)
            Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameter1})
            Me.Report1TableAdapter.Fill(Me.Report1DataSet.Report1, StartDate.Value.Date, EndDate.Value.Date)
            Me.ReportViewer1.RefreshReport()

        ElseIf TextBox2.Text = "" Then
            ' Report2 is filled with no arguments, so its adapter applies no date or key filter
            ' here, and the report gets no parameters.
            Me.ReportViewer1.Reset()
            Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
            reportDataSource261.Name = "DataSet33"
            reportDataSource261.Value = Me.Report2BindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
            ' Because this Fill takes no arguments, the pickers and text boxes have no effect on
            ' this report.
            Me.Report2TableAdapter.Fill(Me.Report2DataSet.Report2)
            Me.ReportViewer1.RefreshReport()

        ElseIf TextBox2.Text = "" Then
            ' Report3 is filled without arguments and gets no parameters, like the Report2 branch.
            Me.ReportViewer1.Reset()
            Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
            reportDataSource261.Name = "DataSet33"
            reportDataSource261.Value = Me.Report3BindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
            Me.Report3TableAdapter.Fill(Me.Report3DataSet.Report3)
            Me.ReportViewer1.RefreshReport()

        ElseIf TextBox2.Text = "" Then
            ' Uses the same binding source, adapter and dataset table as the Report3 branch above.
            Me.ReportViewer1.Reset()
            Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
            reportDataSource261.Name = "DataSet33"
            reportDataSource261.Value = Me.Report3BindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
            Me.Report3TableAdapter.Fill(Me.Report3DataSet.Report3)
            Me.ReportViewer1.RefreshReport()

        ElseIf TextBox2.Text = "" Then
            ' The Date2 branch uses both dates twice: as text parameters for the report and as
            ' typed filters for the Fill.
            Me.ReportViewer1.Reset()
            Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
            reportDataSource261.Name = "DataSet33"
            reportDataSource261.Value = Me.Date2BindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
            Dim dateFrom As Date = StartDate.Value.Date
            Dim dateTo As Date = EndDate.Value.Date
            ' CStr on a Date uses the current culture's short date format and leaves out the time
            ' when it is midnight. .Date guarantees midnight here, so the parameter shows only the
            ' day.
            Dim reportParameter1 As New Microsoft.Reporting.WinForms.ReportParameter("Param2", CStr(dateFrom))
            ' Carries the end date in the same text form as Param2.
            Dim reportParameter2 As New Microsoft.Reporting.WinForms.ReportParameter("", CStr(dateTo))
            ' Both parameters go in one call, and each must be declared in the report definition.
            ' This branch has no Try, so a mismatch escapes the handler.
            Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameter1, reportParameter2})
            ' Fill gets the Date values, not their strings, so the query is not affected by
            ' culture formatting.
            Me.Date2TableAdapter.Fill(Me.ClubDataSet21.date2, dateFrom, dateTo)
            Me.ReportViewer1.RefreshReport()

        ElseIf TextBox2.Text = "" Then
            ' Report4 uses the same two-date pattern as Date2, wrapped in a Try that shows the
            ' exception message.
            Try
                Me.ReportViewer1.Reset()
                Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
                reportDataSource261.Name = "DataSet33"
                reportDataSource261.Value = Me.Report4BindingSource
                Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
                Dim dateFrom As Date = StartDate.Value.Date
                Dim dateTo As Date = EndDate.Value.Date
                Dim reportParameter1 As New Microsoft.Reporting.WinForms.ReportParameter("Param2", CStr(dateFrom))
                Dim reportParameter2 As New Microsoft.Reporting.WinForms.ReportParameter("", CStr(dateTo))
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameter1, reportParameter2})
                ' Filters Report4 by the same whole-day bounds that were shown to the report as
                ' text.
                Me.Report4TableAdapter.Fill(Me.Report4DataSet.Report4, dateFrom, dateTo)
                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf TextBox2.Text = "ا ترحيل 1" Then
            ' Fills the Mokalfat table of ClubDataSet46 with the two-date pattern, inside a Try.
            Try
                Me.ReportViewer1.Reset()
                Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
                reportDataSource261.Name = "DataSet33"
                reportDataSource261.Value = Me.MokalfatBindingSource
                Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
                Dim dateFrom As Date = StartDate.Value.Date
                Dim dateTo As Date = EndDate.Value.Date
                Dim reportParameter1 As New Microsoft.Reporting.WinForms.ReportParameter("Param2", CStr(dateFrom))
                Dim reportParameter2 As New Microsoft.Reporting.WinForms.ReportParameter("", CStr(dateTo))
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameter1, reportParameter2})
                ' Runs after SetParameters, so if a parameter name is rejected this Fill never
                ' runs and the Catch shows the message.
                Me.MokalfatTableAdapter.Fill(Me.ClubDataSet46.Mokalfat, dateFrom, dateTo)
                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf TextBox2.Text = "" Then
            ' Report5 uses the same two-date pattern with error handling.
            Try
                Me.ReportViewer1.Reset()
                Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
                reportDataSource261.Name = "DataSet33"
                reportDataSource261.Value = Me.Report5BindingSource
                Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
                Dim dateFrom As Date = StartDate.Value.Date
                Dim dateTo As Date = EndDate.Value.Date
                Dim reportParameter1 As New Microsoft.Reporting.WinForms.ReportParameter("Param2", CStr(dateFrom))
                Dim reportParameter2 As New Microsoft.Reporting.WinForms.ReportParameter("", CStr(dateTo))
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameter1, reportParameter2})
                ' Fills Report5 for the chosen range before the refresh renders it.
                Me.Report5TableAdapter.Fill(Me.Report5DataSet.Report5, dateFrom, dateTo)
                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf TextBox2.Text = "ا ترحيل6" Then
            ' Fills the datename table of ClubDataSet49 and passes both dates as text parameters,
            ' inside a Try.
            Try
                Me.ReportViewer1.Reset()
                Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
                reportDataSource261.Name = "DataSet33"
                reportDataSource261.Value = Me.DatenameBindingSource
                Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
                Dim dateFrom As Date = StartDate.Value.Date
                Dim dateTo As Date = EndDate.Value.Date
                Dim reportParameter1 As New Microsoft.Reporting.WinForms.ReportParameter("Param2", CStr(dateFrom))
                Dim reportParameter2 As New Microsoft.Reporting.WinForms.ReportParameter("", CStr(dateTo))
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameter1, reportParameter2})
                ' The query receives the typed dates; the report receives their culture-formatted
                ' text.
                Me.DatenameTableAdapter.Fill(Me.ClubDataSet49.datename, dateFrom, dateTo)
                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf TextBox2.Text = "" Then
            ' The sms branch passes one parameter from datenamearab on the start date and fills by
            ' the full date range, inside a Try.
            Try
                Me.ReportViewer1.Reset()
                Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
                reportDataSource261.Name = "DataSet33"
                reportDataSource261.Value = Me.SmsBindingSource
                Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
                Dim datFin1 As String = CStr(datenamearab(StartDate.Value.Date))
                Dim reportParameter1 As New Microsoft.Reporting.WinForms.ReportParameter("Param2", datFin1)
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameter1})
                ' Reads the picker values again instead of using local variables; the result is
                ' the same, since both calls return the date part.
                Me.SmsTableAdapter.Fill(Me.ClubDataSet24.sms, StartDate.Value.Date, EndDate.Value.Date)
                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf TextBox2.Text = "ا ترحل5" Then
            ' Registr1 follows the same single-parameter pattern as the sms branch, inside a Try.
            Try
                Me.ReportViewer1.Reset()
                Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
                reportDataSource261.Name = "DataSet33"
                reportDataSource261.Value = Me.Registr1BindingSource
                Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
                Dim datFin1 As String = CStr(datenamearab(StartDate.Value.Date))
                Dim reportParameter1 As New Microsoft.Reporting.WinForms.ReportParameter("Param2", datFin1)
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameter1})
                ' Fills Registr1 of ClubDataSet25 for the chosen range.
                Me.Registr1TableAdapter.Fill(Me.ClubDataSet25.Registr1, StartDate.Value.Date, EndDate.Value.Date)
                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf TextBox2.Text = "" Then
            ' Reg_M uses the two-date pattern without a Try, so errors escape the handler.
            Me.ReportViewer1.Reset()
            Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
            reportDataSource261.Name = "DataSet33"
            reportDataSource261.Value = Me.Reg_MBindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
            Dim dateFrom As Date = StartDate.Value.Date
            Dim dateTo As Date = EndDate.Value.Date
            Dim reportParameter1 As New Microsoft.Reporting.WinForms.ReportParameter("Param2", CStr(dateFrom))
            Dim reportParameter2 As New Microsoft.Reporting.WinForms.ReportParameter("", CStr(dateTo))
            Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameter1, reportParameter2})
            ' Fills Reg_M of ClubDataSet29 with the same bounds that were sent as text parameters.
            Me.Reg_MTableAdapter.Fill(Me.ClubDataSet29.Reg_M, dateFrom, dateTo)
            Me.ReportViewer1.RefreshReport()

        ElseIf TextBox2.Text = "" Then
            ' The XXX table of ClubDataSet55 uses the two-date pattern, also without a Try.
            Me.ReportViewer1.Reset()
            Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
            reportDataSource261.Name = "DataSet33"
            reportDataSource261.Value = Me.XXXBindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
            Dim dateFrom As Date = StartDate.Value.Date
            Dim dateTo As Date = EndDate.Value.Date
            Dim reportParameter1 As New Microsoft.Reporting.WinForms.ReportParameter("Param2", CStr(dateFrom))
            Dim reportParameter2 As New Microsoft.Reporting.WinForms.ReportParameter("", CStr(dateTo))
            Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameter1, reportParameter2})
            ' Fills XXX for the range; an exception here escapes the click handler.
            Me.XXXTableAdapter.Fill(Me.ClubDataSet55.XXX, dateFrom, dateTo)
            Me.ReportViewer1.RefreshReport()

        ElseIf TextBox2.Text = "" Then
            ' Repeats the first branch's ST_DATA steps: it enables external images, filters by
            ' combo box and number, and sets one Param2 from DateGregToHijri.
            Try
                Me.ReportViewer1.Reset()
                Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
                reportDataSource261.Name = "DataSet33"
                reportDataSource261.Value = Me.ST_DATABindingSource
                Me.ReportViewer1.LocalReport.EnableExternalImages = True
                Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
                ' As in the first branch, CInt fails on non-numeric TextBox1 text and the Catch
                ' below shows no detail.
                Me.ST_DATATableAdapter.Fill(Me.ClubDataSet3.ST_DATA, Me.ComboBox1.SelectedValue, CInt(Me.TextBox1.Text))
                Dim reportParameter36 As Microsoft.Reporting.WinForms.ReportParameter() = New Microsoft.Reporting.WinForms.ReportParameter(0) {}
                Dim datFin1 As String = DateGregToHijri() & ""
                reportParameter36(0) = New Microsoft.Reporting.WinForms.ReportParameter("Param2", datFin1)
                Me.ReportViewer1.LocalReport.SetParameters(reportParameter36)
                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                MsgBox("")
            End Try

        ElseIf TextBox2.Text = "" Then
            ' Another copy of the ST_DATA steps with the same binding, filter and parameter.
            Try
                Me.ReportViewer1.Reset()
                Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
                reportDataSource261.Name = "DataSet33"
                reportDataSource261.Value = Me.ST_DATABindingSource
                Me.ReportViewer1.LocalReport.EnableExternalImages = True
                Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
                Me.ST_DATATableAdapter.Fill(Me.ClubDataSet3.ST_DATA, Me.ComboBox1.SelectedValue, CInt(Me.TextBox1.Text))
                Dim reportParameter36 As Microsoft.Reporting.WinForms.ReportParameter() = New Microsoft.Reporting.WinForms.ReportParameter(0) {}
                Dim datFin1 As String = DateGregToHijri() & ""
                reportParameter36(0) = New Microsoft.Reporting.WinForms.ReportParameter("Param2", datFin1)
                Me.ReportViewer1.LocalReport.SetParameters(reportParameter36)
                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                MsgBox("")
            End Try

        ElseIf TextBox2.Text = "" Then
            ' Same ST_DATA setup again; the order of Reset, image setting, Add, Fill,
            ' SetParameters and Refresh matches the first branch.
            Try
                Me.ReportViewer1.Reset()
                Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
                reportDataSource261.Name = "DataSet33"
                reportDataSource261.Value = Me.ST_DATABindingSource
                Me.ReportViewer1.LocalReport.EnableExternalImages = True
                Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
                Me.ST_DATATableAdapter.Fill(Me.ClubDataSet3.ST_DATA, Me.ComboBox1.SelectedValue, CInt(Me.TextBox1.Text))
                Dim reportParameter36 As Microsoft.Reporting.WinForms.ReportParameter() = New Microsoft.Reporting.WinForms.ReportParameter(0) {}
                Dim datFin1 As String = DateGregToHijri() & ""
                reportParameter36(0) = New Microsoft.Reporting.WinForms.ReportParameter("Param2", datFin1)
                Me.ReportViewer1.LocalReport.SetParameters(reportParameter36)
                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                MsgBox("")
            End Try

        ElseIf TextBox2.Text = "" Then
            ' Same ST_DATA steps once more, with the same Catch that shows no detail.
            Try
                Me.ReportViewer1.Reset()
                Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
                reportDataSource261.Name = "DataSet33"
                reportDataSource261.Value = Me.ST_DATABindingSource
                Me.ReportViewer1.LocalReport.EnableExternalImages = True
                Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
                Me.ST_DATATableAdapter.Fill(Me.ClubDataSet3.ST_DATA, Me.ComboBox1.SelectedValue, CInt(Me.TextBox1.Text))
                Dim reportParameter36 As Microsoft.Reporting.WinForms.ReportParameter() = New Microsoft.Reporting.WinForms.ReportParameter(0) {}
                Dim datFin1 As String = DateGregToHijri() & ""
                reportParameter36(0) = New Microsoft.Reporting.WinForms.ReportParameter("Param2", datFin1)
                Me.ReportViewer1.LocalReport.SetParameters(reportParameter36)
                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                MsgBox("")
            End Try

        ElseIf TextBox2.Text = "" Then
            ' Report6 uses the two-date pattern, inside a Try that shows the message.
            Try
                Me.ReportViewer1.Reset()
                Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
                reportDataSource261.Name = "DataSet33"
                reportDataSource261.Value = Me.Report6BindingSource
                Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
                Dim dateFrom As Date = StartDate.Value.Date
                Dim dateTo As Date = EndDate.Value.Date
                Dim reportParameter1 As New Microsoft.Reporting.WinForms.ReportParameter("Param2", CStr(dateFrom))
                Dim reportParameter2 As New Microsoft.Reporting.WinForms.ReportParameter("", CStr(dateTo))
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameter1, reportParameter2})
                ' Fills Report6 for the range after both text parameters are set.
                Me.Report6TableAdapter.Fill(Me.Report6DataSet.Report6, dateFrom, dateTo)
                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf TextBox2.Text = "" Then
            ' Report7 uses the two-date pattern with error handling; it is the last branch before
            ' End If.
            Try
                Me.ReportViewer1.Reset()
                Dim reportDataSource261 As New Microsoft.Reporting.WinForms.ReportDataSource()
                reportDataSource261.Name = "DataSet33"
                reportDataSource261.Value = Me.Report7BindingSource
                Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource261)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = ""
                Dim dateFrom As Date = StartDate.Value.Date
                Dim dateTo As Date = EndDate.Value.Date
                Dim reportParameter1 As New Microsoft.Reporting.WinForms.ReportParameter("Param2", CStr(dateFrom))
                Dim reportParameter2 As New Microsoft.Reporting.WinForms.ReportParameter("", CStr(dateTo))
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {reportParameter1, reportParameter2})
                ' Fills Report7 for the chosen whole-day range.
                Me.Report7TableAdapter.Fill(Me.Report7DataSet.Report7, dateFrom, dateTo)
                Me.ReportViewer1.RefreshReport()
            Catch ex As Exception
                ' Shows the failure text. Control then leaves the handler, so the viewer may keep
                ' a partly set up report.
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

End Class
