Partial Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents clubDataSet99999999 As club.clubDataSet55
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Button6 As System.Windows.Forms.Button
    Private WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Private WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Private WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents clubDataSet As club.clubDataSet

End Class
