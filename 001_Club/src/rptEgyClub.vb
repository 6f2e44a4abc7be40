''' <summary>
''' The members' report (الاعضاء) that frmClub4 prints: the members of TCLUB4, read through the club's connection
''' when the viewer refreshes it, under the headings of the members' screen.
''' </summary>
Public Class rptEgyClub
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Sub Refresh()
        Dim CN As New SqlClient.SqlConnection(constring4)
        Dim DA As New SqlClient.SqlDataAdapter("SELECT D1, D2, D3, D4, D5, D6, D7, D8, D9, D10, D11, D12, D13, D14, D15 FROM TCLUB4 ORDER BY D1", CN)
        Dim TABLE As New DataTable("TCLUB4")
        DA.Fill(TABLE)
        Dim HEADINGS() As String = {"كود", "المستوى", "الاسم", "العنوان", "المجموعة", "تاريخ الميلاد", "المدرسة", "البريد الالكتروني", _
                                    "التليفون", "الجوال", "عمل الاب", "عمل الام", "تليفون المنزل", "جوال الاب", "البيان"}
        For I As Integer = 0 To HEADINGS.Length - 1
            TABLE.Columns(I).Caption = HEADINGS(I)
        Next
        SetDataSource(TABLE)
    End Sub

End Class
