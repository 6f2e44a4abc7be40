Imports System.IO
Imports System.Text
Imports System.Net
Imports System.ComponentModel

<System.ComponentModel.DefaultProperty("StartUpDirectory")> _
<System.ComponentModel.DefaultEvent("SendResult")> _
Public Class SmsControl
    Inherits System.ComponentModel.Component

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' SendError is raised when Send throws, with the message and stack trace, and when GetCredits
    ''' finds no connection.
    ''' </summary>
    Public Delegate Sub SendErrorEventHandler(ByVal sender As Object, ByVal ErrMsg As String)
    Public Event SendError As SendErrorEventHandler


    ''' <summary>
    ''' SendResult is raised for every validation stop in Send and for the gateway reply, after
    ''' GetMessageResult turns that reply into text.
    ''' </summary>
    Public Delegate Sub SendResultEventHandler(ByVal sender As Object, ByVal ResultMsg As String)
    Public Event SendResult As SendResultEventHandler

    Private _UserName As String
    Private _Password As String
    Private _SenderName As String
    Private _Message As String
    Private _TelNumbers As ToolBoxItemCollection = New ToolBoxItemCollection
    Private _By As String
    ''' <summary>
    ''' Send requests this address directly and GetCredits appends "Balance.php" to it, so it must
    ''' keep its trailing slash.
    ''' </summary>
    Private _GatewayAddress As String = "http://fennotor.net/gw/"

    <System.ComponentModel.Description("عنوان بوابة الرسائل")> _
    Public Property GatewayAddress() As String
        Get
            Return _GatewayAddress
        End Get
        Set(ByVal Value As String)
            _GatewayAddress = Value
        End Set
    End Property

    <System.ComponentModel.Description("ادخل اسم المستخدم")> _
    Public Property UserName() As String
        Get
            Return _UserName
        End Get
        Set(ByVal Value As String)
            _UserName = Value
        End Set
    End Property
    <System.ComponentModel.Description("ادخل كلمة المرور")> _
    Public Property Password() As String
        Get
            Return _Password
        End Get
        Set(ByVal Value As String)
            _Password = Value
        End Set
    End Property

    <System.ComponentModel.Description("تنبية : ادخل اسم المرسل 11 حرف بالإنجليزية أو 15 رقم")> _
    Public Property SenderName() As String
        Get
            Return _SenderName
        End Get
        Set(ByVal Value As String)
            _SenderName = Value
        End Set
    End Property

    <System.ComponentModel.Description("ادخل نص الرسالة مع مراعاة ان عدد حروف الرسالة يجب الا يذيد عن 390 حرف للغة العربية ولا يذيد عن 700 للغة الانجليزية")> _
    Public Property Message() As String
        Get
            Return _Message
        End Get

        Set(ByVal Value As String)
            ' A Nothing value is ignored, so the previous message stays in place.
            If Not Value Is Nothing Then

                ' The length cap depends on whether any Arabic letter appears anywhere in the
                ' text: Arabic text is cut to 390 characters and other text to 700. For example,
                ' 800 Latin characters keep only the first 700.
                If CheckIfCharIsArabic(Value.ToString) = False Then
                    If Value.ToString.Length <= 700 Then
                        _Message = Value
                    Else
                        _Message = Value.Substring(0, 700)
                    End If
                Else
                    If Value.ToString.Length <= 390 Then
                        _Message = Value
                    Else
                        _Message = Value.Substring(0, 390)
                    End If
                End If

            End If

        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property TelNumbers() As ToolBoxItemCollection
        Get
            Return _TelNumbers
        End Get
        Set(ByVal Value As ToolBoxItemCollection)
            _TelNumbers = Value
        End Set
    End Property

    <System.ComponentModel.Description("عدد حروف الرسالة")> _
<System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property CharCount() As Integer
        Get
            ' The count is taken after the setter has truncated the message.
            If Message Is Nothing Then Return 0
            Return Message.Length
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.Description("خاصية توضح للموقع مكان الارسال . يمكنك تركها خالية")> _
    Public Property By() As String
        Get
            Return _By
        End Get
        Set(ByVal Value As String)
            ' Only the exact lowercase "enjaz" is kept, and every other value, including Nothing,
            ' becomes "DLL". While the property has never been set, _By is Nothing and Send puts
            ' an empty By value in the query.
            If Not Value Is Nothing Then
                If Value = "enjaz" Then
                    _By = "enjaz"
                Else
                    _By = "DLL"
                End If
            Else
                _By = "DLL"
            End If
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.Description("عدد الرسائل")> _
    Public ReadOnly Property SmsCount() As Integer
        Get
            ' For non-Arabic text the first part holds 160 characters and each later part 108
            ' more; for Arabic text the first part holds 70 and each later part 64 more. For
            ' example, 300 Latin characters fall in 269–376 and give 3, and 100 Arabic characters
            ' fall in 71–134 and give 2. The setter caps of 700 and 390 keep the result at 6 or
            ' fewer.
            If Not Message Is Nothing Then
                If CheckIfCharIsArabic(Message) = False Then
                    If Message.Length <= 160 Then
                        Return 1
                    ElseIf Message.Length >= 161 And Message.Length <= 268 Then
                        Return 2
                    ElseIf Message.Length >= 269 And Message.Length <= 376 Then
                        Return 3
                    ElseIf Message.Length >= 377 And Message.Length <= 484 Then
                        Return 4
                    ElseIf Message.Length >= 485 And Message.Length <= 592 Then
                        Return 5
                    ElseIf Message.Length >= 593 And Message.Length <= 700 Then
                        Return 6
                    End If
                Else
                    If Message.Length <= 70 Then
                        Return 1
                    ElseIf Message.Length >= 71 And Message.Length <= 134 Then
                        Return 2
                    ElseIf Message.Length >= 135 And Message.Length <= 198 Then
                        Return 3
                    ElseIf Message.Length >= 199 And Message.Length <= 262 Then
                        Return 4
                    ElseIf Message.Length >= 263 And Message.Length <= 326 Then
                        Return 5
                    ElseIf Message.Length >= 327 And Message.Length <= 390 Then
                        Return 6
                    End If
                End If

            Else
                ' Without a message no parts are counted, so the balance check in Send needs zero
                ' credits.
                Return 0
            End If
        End Get
    End Property

    Public Sub Send()

        ' The checks run in order and stop at the first failure. They report through SendResult,
        ' not SendError; only exceptions reach SendError.
        Try

            ' VB string comparison treats Nothing as equal to "", so both an unset and an empty
            ' user name stop here; the same holds for Password below.
            If UserName = "" Then
                RaiseEvent SendResult(Me, Me.GetMessageResult("UserName"))
                Exit Sub
            End If

            If Password = "" Then
                RaiseEvent SendResult(Me, Me.GetMessageResult("Password"))
                Exit Sub
            End If

            ' SenderName is tested only for Nothing, so an empty name passes on.
            If SenderName Is Nothing Then
                RaiseEvent SendResult(Me, "Please Enter Sender Name .")
                Exit Sub
            End If

            ' Connectivity is tested against the gateway address before any request is made.
            Dim ChkInternet As ClsCheckInternetConnection = New ClsCheckInternetConnection(GatewayAddress)

            If ChkInternet.IsConnected = False Then
                RaiseEvent SendResult(Me, Me.GetMessageResult("NotConnected"))
                Exit Sub
            End If

            ' A single call accepts at most 50 numbers.
            If TelNumbers.Count > 50 Then
                RaiseEvent SendResult(Me, Me.GetMessageResult("maximumSmsCount"))
                Exit Sub
            End If

            ' GetCredits makes its own request to the gateway. The credit needed is parts per
            ' message times the count of numbers, so 3 parts sent to 2 numbers needs 6. A
            ' non-numeric balance reply throws inside GetCredits and lands in the Catch below.
            If Me.GetCredits < (Me.SmsCount * TelNumbers.Count) Then
                RaiseEvent SendResult(Me, Me.GetMessageResult("NoEnoughBalance"))
                Exit Sub
            End If

            Dim struname As String
            Dim strpassword As String
            Dim str As String
            Dim strnumber As String
            Dim strSenderName As String

            ' The credentials and sender name are sent as Asc character codes joined by "+", so
            ' "ab" becomes "97+98". Each string starts as Nothing, which compares equal to "" on
            ' the first pass.
            For Each c As Char In UserName.ToCharArray(0, UserName.Length)

                If struname = "" Then
                    struname = Asc(c)
                Else
                    struname = struname & "+" & Asc(c)
                End If

            Next

            For Each c As Char In Password.ToCharArray(0, Password.Length)

                If strpassword = "" Then
                    strpassword = Asc(c)
                Else
                    strpassword = strpassword & "+" & Asc(c)
                End If

            Next

            For Each c As Char In SenderName.ToCharArray(0, SenderName.Length)

                If strSenderName = "" Then
                    strSenderName = Asc(c)
                Else
                    strSenderName = strSenderName & "+" & Asc(c)
                End If

            Next

            If Not Message Is Nothing Then
                For Each c As Char In Message.ToCharArray(0, Message.Length)

                    If str = "" Then
                        ' Each message character is encoded with code page 1256 (Windows Arabic),
                        ' and only the first byte of each is sent, joined by "+" like the fields
                        ' above.
                        str = Encoding.GetEncoding(1256).GetBytes(c.ToString)(0)
                    Else
                        str = str & "+" & Encoding.GetEncoding(1256).GetBytes(c.ToString)(0)
                    End If

                Next
            End If

            ' The numbers are joined with commas in collection order.
            Dim sm As TelNumbersItem = New TelNumbersItem
            For Each sm In TelNumbers
                If strnumber = "" Then
                    strnumber = sm.TelNumber
                Else
                    strnumber = strnumber & "," & sm.TelNumber
                End If
            Next

            ' Every parameter goes into the query string of one GET request.
            Dim Address = GatewayAddress & "?userName=" & struname & "&userPassword=" & strpassword & "&numbers=" & strnumber & "&userSender=" & strSenderName & "&msg=" & str & "&By=" & By

            Dim objRequest As System.Net.WebRequest
            objRequest = System.Net.WebRequest.Create(Address)
            Dim objStreamReader As StreamReader
            Dim strResult As String
            ' The Using block disposes the response, and the trimmed body is the gateway's status
            ' code.
            Using objResponse As WebResponse = objRequest.GetResponse()
                objStreamReader = New StreamReader(objResponse.GetResponseStream())
                strResult = objStreamReader.ReadToEnd()
            End Using
            objStreamReader.Close()

            strResult = strResult.Trim()
            ' Known codes become readable text, and any other reply is passed through as it is.
            RaiseEvent SendResult(Me, Me.GetMessageResult(strResult))
        Catch ex As Exception
            ' Any exception from the steps above, including network failures, is reported with its
            ' stack trace.
            RaiseEvent SendError(Me, ex.Message & ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the balance read from the gateway's Balance.php page, with the credentials encoded
    ''' the same way as in Send. When there is no connection, it raises SendError and returns 0.
    ''' </summary>
    Public Function GetCredits() As Integer
        Dim ChkInternet As ClsCheckInternetConnection = New ClsCheckInternetConnection(GatewayAddress)

        If ChkInternet.IsConnected = False Then
            RaiseEvent SendError(Me, Me.GetMessageResult("NotConnected"))
            Return 0
        End If

        Dim struname As String
        Dim strpassword As String

        ' There is no empty check here, so UserName and Password must be set before this is
        ' called; a Nothing value throws on ToCharArray.
        For Each c As Char In UserName.ToCharArray(0, UserName.Length)

            If struname = "" Then
                struname = Asc(c)
            Else
                struname = struname & "+" & Asc(c)
            End If

        Next

        For Each c As Char In Password.ToCharArray(0, Password.Length)

            If strpassword = "" Then
                strpassword = Asc(c)
            Else
                strpassword = strpassword & "+" & Asc(c)
            End If

        Next

        Dim Address = GatewayAddress & "Balance.php?userName=" & struname & "&userPassword=" & strpassword

        Dim objRequest As System.Net.WebRequest
        objRequest = System.Net.WebRequest.Create(Address)

        Dim objStreamReader As StreamReader
        Dim strRes As String
        Using objResponse As WebResponse = objRequest.GetResponse()
            objStreamReader = New StreamReader(objResponse.GetResponseStream())
            strRes = objStreamReader.ReadToEnd()
        End Using
        objStreamReader.Close()
        strRes = strRes.Trim()

        ' CInt throws when the body is not a number.
        Return CInt(strRes)

    End Function

    ''' <summary>
    ''' Maps gateway status codes, where "1" means success, and the local keys that Send passes
    ''' ("UserName", "Password", "NotConnected", "maximumSmsCount", "NoEnoughBalance") to English
    ''' messages.
    ''' </summary>
    Public Function GetMessageResult(ByVal strNumber As String) As String
        Select Case strNumber
            Case "1"
                Return "SMS Sent Successfully."
            Case "1010"
                Return "Missing Data, Message content or Numbers."
            Case "1020"
                Return "Wrong Login Combination."
            Case "1030"
                Return "Same message with same destinations exist in queue, Wait 10 seconds befoure resending it."
            Case "1040"
                Return "Unrecognized Charset."
            Case "1050"
                Return "Msg Empty. Reason, message fileration remove message content."
            Case "1060"
                Return "Insufficient Credits to procces sending."
            Case "1070"
                Return "Your Credits is 0, Insufficient to procces sending."
            Case "1080"
                Return "Message Not Sent, Error Sending Message."
            Case "1090"
                Return "Repetition filter catch the message."
            Case "1100"
                Return "Sorry, Message Not Sent. Try later."
            Case "1110"
                Return "Sorry, Bad Originator (Sender Name) you used. Try another Originator."
            Case "1120"
                Return "Sorry,The country you are trying to send to is not covered by our network."
            Case "1130"
                Return "Sorry, Consult our network administrator regarding defiend netowrk for you account."
            Case "1140"
                Return "Sorry, You exceeded maximum messages parts. Try sending fewer parts."
            Case "NoEnoughBalance"
                Return "Sorry, Your Sms Count is bigger than Your Credits ."
            Case "UserName"
                Return "Please Enter User Name ."
            Case "Password"
                Return "Please Enter Password ."
            Case "NotConnected"
                Return "You are currently not connected to the internet."
            Case "maximumSmsCount"
                Return "Sorry, You Can't Send bigger than 50 Sms ."
            Case Else
                Return strNumber
        End Select
    End Function

    ''' <summary>
    ''' Returns True as soon as one character belongs to the listed Arabic letter set, and False for
    ''' Nothing or "". The Message setter and SmsCount both use this to choose their limits.
    ''' </summary>
    Public Function CheckIfCharIsArabic(ByVal strChar As String) As Boolean

        Try

            If strChar = "" = False Then
                Dim ArChar As String = "دجحخهعغفقثصضطكمنتالبيسشظزوةىلارؤءئإلإألأآلآ"

                For Each c As Char In strChar.ToCharArray(0, strChar.Length)

                    If ArChar.Contains(c.ToString) Then
                        Return True
                    End If

                Next

                Return False
            Else
                Return False
            End If

        Catch ex As Exception
            ' After the message box the function ends without a Return, so it yields False.
            MsgBox(ex.Message & ex.StackTrace)
        End Try

    End Function

End Class
