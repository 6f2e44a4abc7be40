' Part of Form6 that turns a date into year-month-day text.
Partial Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The fixed en-US culture keeps the Gregorian calendar whatever the machine's regional
    ''' settings are.
    ''' </summary>
    Public Function change(ByVal ss As Date)
        Return ss.ToString("yyyy-MM-dd", New Globalization.CultureInfo("en-US"))
    End Function

    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub
End Class
