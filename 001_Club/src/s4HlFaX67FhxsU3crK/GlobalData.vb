' Program-wide fields, each starting at zero or Nothing until assigned.
Imports Club
Namespace Global.s4HlFaX67FhxsU3crK
Module GlobalData
    Public ShortValue As Short
    Public IntegerValue As Integer
    Public ObjectValue As Object
End Module
End Namespace
