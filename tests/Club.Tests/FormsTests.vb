Imports System.Reflection
Imports Club

''' <summary>B: the Form classes joined where their own code opens them.</summary>
Public Class FormsTests

    <Fact>
    Public Sub Form1MenuAndKeysOpenTheirScreensInsideForm1()
        Dim main As New Form1
        Try
            main.Show()
            MenuItem(main, "تسجيلغيابToolStripMenuItem").PerformClick()
            Assert.IsType(Of Absenceregistration)(Assert.Single(main.MdiChildren))
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, {New KeyEventArgs(Keys.F7)})
            Assert.Contains(main.MdiChildren, Function(f) TypeOf f Is DataConnForm AndAlso f.Visible)
        Finally
            main.Dispose()
        End Try
    End Sub

    ' C_Form6 and delete_f bind their typed DataSets (clubDataSet43_, clubDataSet51) as the first commit writes them:
    ' a row added through the form's binding source is the typed row, and Registr takes one row a date.
    <Fact>
    Public Sub FormsBindTheFirstCommitsTypedTables()
        Using reports As New C_Form6, deletion As New delete_f
            Dim names = CType(GetType(C_Form6).GetProperty("datenameBindingSource", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(reports), BindingSource)
            CType(CType(names.AddNew(), DataRowView).Row, clubDataSet43_.datenameRow).ST_NAME = "طالب"
            names.EndEdit()
            Assert.Equal("طالب", CType(names.DataSource, clubDataSet43_).datename(0).ST_NAME)
            Dim registr = CType(CType(GetType(delete_f).GetProperty("RegistrBindingSource", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(deletion), BindingSource).DataSource, clubDataSet51).Registr
            registr.AddRegistrRow(#10/1/2017#, "7")
            Assert.Throws(Of ConstraintException)(Sub() registr.AddRegistrRow(#10/1/2017#, "8"))
            ' the set, written with its schema and read back by XmlSerializer, keeps the row in its typed Registr
            Dim xml As New Xml.Serialization.XmlSerializer(GetType(clubDataSet51)), text As New IO.StringWriter
            xml.Serialize(text, registr.DataSet)
            Assert.Equal("7", CType(xml.Deserialize(New IO.StringReader(text.ToString())), clubDataSet51).Registr(0).ST_NUM)
        End Using
    End Sub

    ' Form6 names the report's start month: under en-GB (the culture Form1 sets) a March date takes the "Mar" case.
    <Fact>
    Public Sub Form6NamesTheMonthOfTheDate()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Using reports As New Form6
                Assert.Equal("ÂÐÇÑ", CStr(reports.datenamearab(#3/5/2024#)))
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub
End Class
