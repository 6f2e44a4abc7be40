' Stands in for Windows' calculator (Calc.exe), which frmClubMain's MENU1001 starts with Shell("Calc.exe").
' A small window that says what it stands in for.
Module Program

    Sub Main()
        Application.EnableVisualStyles()
        Dim FRM As New Form
        FRM.Text = "Calc.exe"
        FRM.RightToLeft = RightToLeft.Yes
        FRM.StartPosition = FormStartPosition.CenterScreen
        FRM.ClientSize = New Size(320, 80)
        Dim LBL As New Label
        LBL.Dock = DockStyle.Fill
        LBL.TextAlign = ContentAlignment.MiddleCenter
        LBL.Text = "الآلة الحاسبة" & vbCrLf & "(stand-in for Windows' Calc.exe)"
        FRM.Controls.Add(LBL)
        Application.Run(FRM)
    End Sub

End Module
