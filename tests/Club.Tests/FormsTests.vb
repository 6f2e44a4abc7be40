Imports Club

''' <summary>B: the Form classes joined where their own code opens them.</summary>
Public Class FormsTests

    <Fact>
    Public Sub Form1AttendanceMenuOpensItsScreenInsideForm1()
        Dim main As New Form1
        Try
            main.Show()
            MenuItem(main, "تسجيلغيابToolStripMenuItem").PerformClick()
            Dim screen As Form = Assert.Single(main.MdiChildren)
            Assert.IsType(Of Absenceregistration)(screen)
            Assert.True(screen.Visible)
        Finally
            main.Dispose()
        End Try
    End Sub
End Class
