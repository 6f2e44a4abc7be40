Imports System.IO
Imports System.Net
Imports System.Net.Sockets

'Jobs C1-C3: SmsControl's Send and GetCredits against the stand-in gateway (stubs/SmsGateway) on a free port.
Public Class SmsControlTests
    Implements IDisposable

    ''' <summary>
    ''' Field initializers run in declaration order, so Port and LogFile already hold their values
    ''' when the gateway is constructed with them.
    ''' </summary>
    Private ReadOnly Port As Integer = FreePort()
    ''' <summary>
    ''' The gateway appends one line per sent message to this file: the number, a tab, the part
    ''' count, a tab, then the text.
    ''' </summary>
    Private ReadOnly LogFile As String = Path.GetTempFileName()
    Private ReadOnly Server As New SmsGateway.Gateway(Port, LogFile)
    ''' <summary>
    ''' Gathers, in order, each SendResult message and an "Error" entry for each SendError.
    ''' </summary>
    Private ReadOnly Results As New List(Of String)

    Public Sub New()
        ' The account has 3 credits: one single-part message leaves 2, and four numbers ask for
        ' more than it has.
        Server.AddAccount("club", "secret", 3)
        Server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Stop()
        File.Delete(LogFile)
    End Sub

    ''' <summary>
    ''' Binding port 0 lets the system choose an unused port. The listener is stopped at once so the
    ''' gateway can bind that port, or so nothing answers on it, as RefusesBeforeSending needs.
    ''' </summary>
    Private Shared Function FreePort() As Integer
        Dim Listener As New TcpListener(IPAddress.Loopback, 0)
        Listener.Start()
        FreePort = CType(Listener.LocalEndpoint, IPEndPoint).Port
        Listener.Stop()
    End Function

    ''' <summary>
    ''' Builds a control aimed at this test's gateway with the password "secret", so the user name
    ''' and the numbers alone decide what happens; both events feed Results.
    ''' </summary>
    Private Function NewSms(ByVal UserName As String, ByVal ParamArray Numbers() As String) As SmsControl.SmsControl
        Dim Sms As New SmsControl.SmsControl
        Sms.GatewayAddress = "http://127.0.0.1:" & Port & "/gw/"
        Sms.UserName = UserName
        Sms.Password = "secret"
        Sms.SenderName = "Club"
        Sms.Message = "Hello"
        Sms.TelNumbers.AddRange(Numbers)
        AddHandler Sms.SendResult, Sub(s, Msg) Results.Add(Msg)
        AddHandler Sms.SendError, Sub(s, Msg) Results.Add("Error")
        Return Sms
    End Function

    ''' <summary>
    ''' The culture is changed for the one Send call only and restored in Finally even when Send
    ''' throws.
    ''' </summary>
    Private Shared Sub SendUnder(ByVal Culture As String, ByVal Sms As SmsControl.SmsControl)
        Dim Saved As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(Culture)
        Try
            Sms.Send()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Saved
        End Try
    End Sub

    'C3 (the README example's calls) and C1/C2: sent, credits taken, message recorded.
    <Fact>
    Public Sub SendsOneMessage()
        ' Console output is captured so the test can compare the exact lines written: the result
        ' message, then the credit count.
        Dim Output As New StringWriter, Saved As TextWriter = Console.Out
        Console.SetOut(Output)
        Dim Sms As New SmsControl.SmsControl
        Sms.GatewayAddress = "http://127.0.0.1:" & Port & "/gw/"
        Sms.UserName = "club"
        Sms.Password = "secret"
        Sms.SenderName = "Club"
        Sms.Message = "Hello from the club"
        Sms.TelNumbers.Add("0500000001")
        AddHandler Sms.SendResult, Sub(sender, ResultMsg) Console.WriteLine(ResultMsg)
        Sms.Send()
        ' 3 credits minus 1 for a single one-part message gives the "2" expected below.
        Console.WriteLine(Sms.GetCredits())
        Console.SetOut(Saved)
        Assert.Equal("SMS Sent Successfully." & Environment.NewLine & "2" & Environment.NewLine, Output.ToString)
        Assert.Contains("0500000001" & vbTab & "1" & vbTab & "Hello from the club", File.ReadAllText(LogFile))
    End Sub

    'Arabic under an Arabic culture (code page 1256, as on the club's machines): sent whole, 71 letters are 2 parts.
    <Fact>
    Public Sub SendsArabicMessage()
        Dim Sms = NewSms("club", "0500000001")
        Sms.Message = "مرحبا بكم في النادي، موعد التدريب القادم يوم السبت الساعة الخامسة مساءً"
        SendUnder("ar-EG", Sms)
        Assert.Equal({"SMS Sent Successfully."}, Results)
        ' The log shows the whole text in one line with a part count of 2, not two split pieces.
        Assert.Contains("0500000001" & vbTab & "2" & vbTab & Sms.Message, File.ReadAllText(LogFile))
    End Sub

    'The same letters under a culture whose code page has none of them (en-US, 1252) still arrive as Arabic.
    <Fact>
    Public Sub SendsArabicUnderOtherCulture()
        Dim Sms = NewSms("club", "0500000001")
        Sms.Message = "مرحبا بكم"
        SendUnder("en-US", Sms)
        ' The text is logged unchanged, with 1 part for its 9 characters.
        Assert.Contains("0500000001" & vbTab & "1" & vbTab & "مرحبا بكم", File.ReadAllText(LogFile))
    End Sub

    <Fact>
    Public Sub WrongLogin()
        Dim Sms = NewSms("club", "0500000001")
        Sms.Password = "wrong"
        Sms.Send()
        ' A wrong password produces only the login message through SendResult, with no SendError.
        Assert.Equal({"Wrong Login Combination."}, Results)
    End Sub

    <Fact>
    Public Sub NotEnoughCredit()
        ' Four numbers at one part each need 4 credits against 3, so the whole send is refused and
        ' nothing is logged.
        NewSms("club", "1", "2", "3", "4").Send()
        Assert.Equal({"Sorry, Your Sms Count is bigger than Your Credits ."}, Results)
        Assert.Equal("", File.ReadAllText(LogFile))
    End Sub

    'The pre-checks: no user name, over 50 numbers, gateway unreachable (Send and GetCredits).
    <Fact>
    Public Sub RefusesBeforeSending()
        NewSms("", "1").Send()
        ' The numbers 1 to 51 make 51 entries, one over the limit of 50.
        NewSms("club", Enumerable.Range(1, 51).Select(Function(n) n.ToString).ToArray).Send()
        Dim Sms = NewSms("club", "1")
        ' A fresh free port has no listener, so the gateway cannot be reached.
        Sms.GatewayAddress = "http://127.0.0.1:" & FreePort() & "/gw/"
        Sms.Send()
        Assert.Equal(0, Sms.GetCredits())
        ' The three refusal messages come in the order of the calls above; the final "Error" is
        ' the only SendError raised across all of them.
        Assert.Equal({"Please Enter User Name .", "Sorry, You Can't Send bigger than 50 Sms .",
                      "You are currently not connected to the internet.", "Error"}, Results)
        ' None of the refused sends reached this gateway, so its log is still empty.
        Assert.Equal("", File.ReadAllText(LogFile))
    End Sub

End Class
