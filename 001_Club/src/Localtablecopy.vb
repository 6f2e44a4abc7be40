''' <summary>
''' The database that Form1's import menu clears before the import screen opens (Form1.7.vb). Its USERINFO
''' table is the one clubDataSet82's USERINFO adapter reads, through clubConnectionString.
''' </summary>
Module Localtablecopy
    Public database_USER_PSS As String = My.Settings.clubConnectionString
End Module
