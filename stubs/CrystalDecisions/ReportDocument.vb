' Stands in for CrystalDecisions.CrystalReports.Engine (Crystal Reports' report classes ReportDocument and ReportClass):
' a report keeps the rows handed to it, its database logon and its record selection formula, and gives its viewer
' the rows that pass the formula. Of the formula language only {Table.Field} like 'text' is read (* and ? as wildcards).
Imports System.Text.RegularExpressions

Namespace CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private source As DataTable
        Private mFormula As String = ""
        Private logon As String() = {"", "", "", ""}

        Public Property RecordSelectionFormula As String
            Get
                Return mFormula
            End Get
            Set(ByVal value As String)
                mFormula = If(value, "")
            End Set
        End Property

        ' The server, database, user and password the report reads its tables with (a report handed its rows by
        ' SetDataSource keeps them unused, as Crystal Reports does).
        Public Sub SetDatabaseLogon(ByVal user As String, ByVal password As String, ByVal server As String, ByVal database As String)
            logon = New String() {server, database, user, password}
        End Sub

        Public Sub SetDataSource(ByVal table As DataTable)
            source = table
        End Sub

        ' Reads the report's data again; a report over a database overrides this to fetch its rows.
        Public Overridable Sub Refresh()
        End Sub

        ' The rows of the data source that pass RecordSelectionFormula, in their order.
        Public Function SelectedRows() As DataTable
            If source Is Nothing Then Return New DataTable
            If mFormula.Trim = "" Then Return source
            Dim m As Match = Regex.Match(mFormula, "^\s*\{(?:[^}.]+\.)?([^}]+)\}\s+like\s+'((?:[^']|'')*)'\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New NotSupportedException("Record selection formula not understood: " & mFormula)
            Dim column As String = m.Groups(1).Value
            Dim pattern As String = "^" & Regex.Escape(m.Groups(2).Value.Replace("''", "'")).Replace("\*", ".*").Replace("\?", ".") & "$"
            Dim result As DataTable = source.Clone()
            For Each row As DataRow In source.Rows
                If Regex.IsMatch(row(column).ToString, pattern, RegexOptions.IgnoreCase Or RegexOptions.Singleline) Then result.ImportRow(row)
            Next
            Return result
        End Function

    End Class

    ' The base of a report class made from a report file.
    Public Class ReportClass
        Inherits ReportDocument
    End Class

End Namespace
