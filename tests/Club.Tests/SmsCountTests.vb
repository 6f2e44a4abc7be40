'Job C2: the counting rules of SmsControl.
Public Class SmsCountTests

    <Fact>
    Public Sub CountsPartsByLanguage()
        Dim Sms As New SmsControl.SmsControl
        ' Per this test, 161 Latin characters take two parts and keep their full count.
        Sms.Message = New String("a"c, 161)
        Assert.Equal(2, Sms.SmsCount)
        Assert.Equal(161, Sms.CharCount)
        Sms.Message = New String("م"c, 71)
        Assert.Equal(2, Sms.SmsCount)
        ' 500 Arabic letters are expected to report 390 characters, not 500.
        Sms.Message = New String("م"c, 500)
        Assert.Equal(390, Sms.CharCount)
        ' One Arabic letter among Latin ones is enough for the text to count as Arabic.
        Assert.True(Sms.CheckIfCharIsArabic("abc ب"))
        Assert.False(Sms.CheckIfCharIsArabic("abc"))
    End Sub

End Class
