' Renders local reports in the form's report viewers from typed datasets that are filtered by the
' text in txtFilter. Each report routine resets a viewer, binds one binding source as its data
' source, fills the matching table and then refreshes the viewer. The print handlers first preview
' on rv1 and then ask for confirmation. On OK they hand off to a5 or a7, which rebuild the same
' report on rv2, pass rv2.LocalReport to Export and then call Print. The file picker and the name
' handler only set the report text fields and the combo box.
Imports Microsoft.Reporting.WinForms

Partial Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Previews the DataTable1 report on rv1 and passes one report parameter, HotDesk, taken from
    ''' strSiteName.
    ''' </summary>
    Private Sub btnShow_Click(sender As Object, e As EventArgs)
        Dim ds As ReportDataSource
        Dim rp() As ReportParameter
        Dim HotDesk As String

        ' Reset returns the viewer to its defaults, dropping earlier data sources and report
        ' paths, so everything below must be set again on every click.
        Me.rv1.Reset()

        ds = New ReportDataSource()
        ds.Name = ""

        rv1.LocalReport.EnableExternalImages = True
        ds.Value = Me.DataTable1BindingSource

        rv1.LocalReport.DataSources.Add(ds)

        rv1.LocalReport.ReportPath = ""

        ' The binding source is attached before Fill, so the rows loaded here reach the report
        ' through that binding when RefreshReport runs.
        Me.DataTable1TableAdapter.Fill(Me.DataSet1.DataTable1, Me.txtFilter.Text)

        'create parameters here
        rp = New ReportParameter(0) {}
        HotDesk = strSiteName
        ' The array was declared with upper bound 0, so it holds exactly one parameter, and this
        ' line sets it.
        rp(0) = New ReportParameter("HotDesk", HotDesk)
        rv1.LocalReport.SetParameters(rp)

        Me.rv1.RefreshReport()

    End Sub

    Private Sub btnLoadReports_Click(sender As Object, e As EventArgs)
        Dim strReport As String
        Using dlg As New OpenFileDialog

            With dlg
                .ShowReadOnly = True
                .Multiselect = False
                .Filter = "XML Files (*.xml)|*.xml|RDLC Files (*.rdlc)|*.rdlc"
                ' FilterIndex is 1-based, so 2 preselects the RDLC entry rather than the XML one.
                .FilterIndex = 2

                If .ShowDialog() = DialogResult.OK Then

                    Me.txtReport.Text = Trim(.FileName)
                    Me.lblReport.Text = Me.txtReport.Text

                    ' Only the bare name goes to the combo box, so picking "Sales.rdlc" shows
                    ' "Sales" while txtReport keeps the full trimmed path.
                    strReport = IO.Path.GetFileNameWithoutExtension(.FileName)
                    Me.cmbReports.Text = strReport

                End If

            End With
        End Using
    End Sub

    Private Sub btnPrintPreview_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnReportPrint_Click(sender As Object, e As EventArgs)
        Dim strPath As String
        Me.cmbReports.Text = ""

        Try
            ' A non-empty report name replaces txtReport's text; otherwise the text falls back to
            ' the value kept in txtReport.Tag.
            If Me.txtReportName.Text <> "" Then

                strPath = "" & Me.txtReportName.Text
                Me.txtReport.Text = Trim(strPath)
                Me.txtReport.Refresh()
                Me.txtReport.BringToFront()
                Me.txtReport.Show()

            Else

                Me.txtReport.Text = Me.txtReport.Tag
                Me.txtReport.Refresh()

            End If

        Catch ex As Exception
            ' Any failure above also restores the text from Tag, so the box never keeps a half-set
            ' value.
            Me.txtReport.Text = Me.txtReport.Tag

        End Try

    End Sub

    Private Sub btnReportPrint_Click_1(sender As Object, e As EventArgs)
        Dim ds As ReportDataSource

        Me.rv1.Reset()

        ds = New ReportDataSource()
        ds.Name = ""
        ds.Value = Me.DataTable2BindingSource

        rv1.LocalReport.DataSources.Add(ds)

        rv1.LocalReport.ReportPath = ""

        Me.DataTable2TableAdapter.Fill(Me.DataSet2.DataTable2, Me.txtFilter.Text)

        Me.rv1.RefreshReport()

        ' MessageBox.Show returns a DialogResult, where OK is 1 and Cancel is 2; Button2 makes
        ' Cancel the default.
        Dim fistdt As Integer = MessageBox.Show("" & Me.txtName.Text & "", strMsgHeader, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If fistdt = 2 Then Exit Sub

        If fistdt = 1 Then
            a7()
        End If

    End Sub

    Private Sub ReportingServerToolStripMenuItem_Click(sender As Object, e As EventArgs)
        My.Forms.Form5.Show()
    End Sub

    ''' <summary>
    ''' Same preview flow as above but for DataTable3, with the report steps wrapped so that a
    ''' failure shows its message box.
    ''' </summary>
    Private Sub btnReportPrint_Click_2(sender As Object, e As EventArgs)
        Dim ds As ReportDataSource
        Dim fistdt As Integer

        Try
            Me.rv1.Reset()

            ds = New ReportDataSource()
            ds.Name = ""
            ds.Value = Me.DataTable3BindingSource

            rv1.LocalReport.DataSources.Add(ds)

            rv1.LocalReport.ReportPath = ""

            Me.DataTable3TableAdapter.Fill(Me.DataSet3.DataTable3, Me.txtFilter.Text)

            Me.rv1.RefreshReport()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try

        ' The confirmation runs even when the preview above failed and was caught, so OK still
        ' leads to a4.
        fistdt = MessageBox.Show("" & Me.txtName.Text & "", strMsgHeader, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If fistdt = 2 Then Exit Sub

        If fistdt = 1 Then
            a4()
        End If

    End Sub

    Private Sub btnReportPrint_Click_3(sender As Object, e As EventArgs)
        Dim ds As ReportDataSource
        Dim fistdt As Integer

        Try
            Me.rv1.Reset()

            ds = New ReportDataSource()
            ds.Name = ""
            ds.Value = Me.DataTable4BindingSource

            rv1.LocalReport.DataSources.Add(ds)

            rv1.LocalReport.ReportPath = ""

            Me.DataTable4TableAdapter.Fill(Me.DataSet4.DataTable4, Me.txtFilter.Text)

            Me.rv1.RefreshReport()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try

        fistdt = MessageBox.Show("" & Me.txtName.Text & "", strMsgHeader, MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If fistdt = 2 Then Exit Sub

        If fistdt = 1 Then
            a5()
        End If

    End Sub

    Private Sub ReportListToolStripMenuItem_Click(sender As Object, e As EventArgs)
        My.Forms.Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' Rebuilds the DataTable4 report on rv2 with the same filter before output, so the copy sent
    ''' out does not depend on what rv1 is showing.
    ''' </summary>
    Public Sub a5()
        Dim ds As ReportDataSource

        Try
            Me.rv2.Reset()

            ds = New ReportDataSource()
            ds.Name = ""
            ds.Value = Me.DataTable4BindingSource

            rv2.LocalReport.DataSources.Add(ds)

            rv2.LocalReport.ReportPath = ""

            Me.DataTable4TableAdapter.Fill(Me.DataSet4.DataTable4, Me.txtFilter.Text)

            Me.rv2.RefreshReport()

            ' Export gets rv2's LocalReport only after RefreshReport, and Print runs only once
            ' Export has returned without throwing.
            Export(rv2.LocalReport)
            Print()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try

    End Sub

    ''' <summary>
    ''' Same as a5 but for DataTable2; btnReportPrint_Click_1 calls it after the user confirms.
    ''' </summary>
    Public Sub a7()
        Dim ds As ReportDataSource

        Try
            Me.rv2.Reset()

            ds = New ReportDataSource()
            ds.Name = ""
            ds.Value = Me.DataTable2BindingSource

            rv2.LocalReport.DataSources.Add(ds)

            rv2.LocalReport.ReportPath = ""

            Me.DataTable2TableAdapter.Fill(Me.DataSet2.DataTable2, Me.txtFilter.Text)

            Me.rv2.RefreshReport()

            Export(rv2.LocalReport)
            Print()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try

    End Sub

End Class
