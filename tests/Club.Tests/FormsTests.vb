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
End Class
