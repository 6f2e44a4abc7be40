'Stands in for the SMS gateway on the web that SmsControl calls (its Balance.php and its send address): a small
'HTTP server on 127.0.0.1 that keeps accounts and their credits, checks the login, takes SmsCount credits per number,
'records each message sent in a log file, and answers with the codes that SmsControl.GetMessageResult maps.
'Start: SmsGateway.exe [port, default 8081] [user:password:credits ...]; SmsControl.GatewayAddress = http://127.0.0.1:port/gw/
Imports System.IO
Imports System.Net
Imports System.Threading

Public Class Gateway

    'The letters SmsControl.CheckIfCharIsArabic looks for.
    Private Const ArabicLetters As String = "دجحخهعغفقثصضطكمنتالبيسشظزوةىلارؤءئإلإألأآلآ"

    Private ReadOnly Listener As New HttpListener
    Private ReadOnly Passwords As New Dictionary(Of String, String)
    Private ReadOnly Credits As New Dictionary(Of String, Integer)
    Private ReadOnly LogFile As String

    Public Sub New(ByVal Port As Integer, ByVal LogFile As String)
        Listener.Prefixes.Add("http://127.0.0.1:" & Port & "/")
        Me.LogFile = LogFile
    End Sub

    Public Sub AddAccount(ByVal UserName As String, ByVal Password As String, ByVal Credits As Integer)
        SyncLock Me.Credits
            Passwords(UserName) = Password
            Me.Credits(UserName) = Credits
        End SyncLock
    End Sub

    Public Sub Start()
        Listener.Start()
        Dim Worker As New Thread(AddressOf Serve)
        Worker.IsBackground = True
        Worker.Start()
    End Sub

    Public Sub [Stop]()
        Listener.Close()
    End Sub

    Private Sub Serve()
        Do
            Dim Context As HttpListenerContext
            Try
                Context = Listener.GetContext()
            Catch ex As Exception
                Exit Do 'stopped
            End Try
            Dim Body As Byte() = Text.Encoding.ASCII.GetBytes(Answer(Context.Request.RawUrl))
            Context.Response.ContentLength64 = Body.Length
            Context.Response.OutputStream.Write(Body, 0, Body.Length)
            Context.Response.Close()
        Loop
    End Sub

    'GET <base>Balance.php?userName=..&userPassword=..  or  GET <base>?userName=..&userPassword=..&numbers=..&userSender=..&msg=..&By=..
    Private Function Answer(ByVal RawUrl As String) As String
        Dim Parts As String() = RawUrl.Split(New Char() {"?"c}, 2)
        Dim Query As New Dictionary(Of String, String)
        If Parts.Length = 2 Then
            For Each Pair In Parts(1).Split("&"c)
                Dim KeyValue As String() = Pair.Split(New Char() {"="c}, 2)
                If KeyValue.Length = 2 Then Query(KeyValue(0)) = KeyValue(1)
            Next
        End If
        Dim UserName As String = Decode(Query, "userName")
        Dim Password As String = Decode(Query, "userPassword")

        SyncLock Credits
            If Not Passwords.ContainsKey(UserName) OrElse Passwords(UserName) <> Password Then Return "1020"
            If Parts(0).EndsWith("Balance.php") Then Return Credits(UserName).ToString

            Dim Numbers As String() = If(Query.ContainsKey("numbers"), Query("numbers"), "").Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
            Dim Message As String = Decode(Query, "msg")
            If Numbers.Length = 0 OrElse Message = "" Then Return "1010"
            Dim Count As Integer = SmsCount(Message)
            If Count = 0 Then Return "1140"
            If Credits(UserName) = 0 Then Return "1070"
            If Credits(UserName) < Count * Numbers.Length Then Return "1060"

            Credits(UserName) -= Count * Numbers.Length
            File.AppendAllText(LogFile, String.Join(vbTab, Now.ToString("s"), UserName, Decode(Query, "userSender"),
                String.Join(",", Numbers), Count, Message.Replace(vbCr, " ").Replace(vbLf, " ")) & Environment.NewLine)
            Return "1"
        End SyncLock
    End Function

    'A text value comes as the character codes (Windows-1256 for the message, Asc for the others) joined by "+"; read as Windows-1256,
    'as an Arabic SMS gateway does.
    Private Shared Function Decode(ByVal Query As Dictionary(Of String, String), ByVal Key As String) As String
        If Not Query.ContainsKey(Key) Then Return ""
        Dim Codes As String() = Query(Key).Split(New Char() {"+"c, " "c}, StringSplitOptions.RemoveEmptyEntries)
        Return Text.Encoding.GetEncoding(1256).GetString(Array.ConvertAll(Codes, Function(Code) CByte(Code)))
    End Function

    'The parts of a message, by SmsControl's SmsCount rules; 0 when it is too long.
    Private Shared Function SmsCount(ByVal Message As String) As Integer
        Dim Limits As Integer() = {160, 268, 376, 484, 592, 700}
        If Message.IndexOfAny(ArabicLetters.ToCharArray) >= 0 Then Limits = {70, 134, 198, 262, 326, 390}
        For Part As Integer = 0 To 5
            If Message.Length <= Limits(Part) Then Return Part + 1
        Next
        Return 0
    End Function

    Public Shared Sub Main(ByVal Args() As String)
        Dim Server As New Gateway(If(Args.Length > 0, CInt(Args(0)), 8081), "sent.log")
        For Each Account In Args.Skip(1)
            Dim Fields As String() = Account.Split(":"c)
            Server.AddAccount(Fields(0), Fields(1), CInt(Fields(2)))
        Next
        Server.Start()
        Console.WriteLine("SMS gateway stand-in at http://127.0.0.1:" & If(Args.Length > 0, Args(0), "8081") & "/gw/ (Ctrl+C stops it)")
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Class
