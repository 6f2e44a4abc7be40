' Stands in for Windows' rundll32.exe, which frmClubMain's TBUTTON2 starts as
' "rundll32.exe shell32.dll,Control_RunDLL timedate.cpl" (the date and time applet).
' A small window that says what it stands in for and shows the command line and the date and time.
Module Program

    Sub Main()
        Application.EnableVisualStyles()
        Dim FRM As New Form
        FRM.Text = "rundll32.exe " & Command()
        FRM.RightToLeft = RightToLeft.Yes
        FRM.StartPosition = FormStartPosition.CenterScreen
        FRM.ClientSize = New Size(420, 100)
        Dim LBL As New Label
        LBL.Dock = DockStyle.Fill
        LBL.TextAlign = ContentAlignment.MiddleCenter
        LBL.Text = "التاريخ و الوقت: " & Now.ToString("dd/MM/yyyy HH:mm:ss") & vbCrLf & "(stand-in for Windows' rundll32.exe " & Command() & ")"
        FRM.Controls.Add(LBL)
        Application.Run(FRM)
    End Sub

End Module
