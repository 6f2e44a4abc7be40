' Stands in for the OTSMS library's sms class (an SMS gateway client), with only the calls Club makes. It sends
' nothing: each message is written, one line a number, to OTSMS.outbox.txt in the program's folder, and a send
' answers 1 (sent) or 0 (no number or message, or no user or password where the call takes them).
Imports System.IO

Public Class sms

    Private Shared ReadOnly outboxLock As New Object()

    Private Shared ReadOnly Property OutboxPath As String
        Get
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "OTSMS.outbox.txt")
        End Get
    End Property

    ''' <summary>Writes the message to the outbox once per comma-separated number; 1 when written, else 0.</summary>
    Private Shared Function Outbox(ByVal user As String, ByVal password As String, ByVal numbers As String,
                                   ByVal sender As String, ByVal message As String, Optional ByVal needsLogin As Boolean = True) As Integer
        If needsLogin AndAlso (String.IsNullOrEmpty(user) OrElse String.IsNullOrEmpty(password)) Then Return 0
        If String.IsNullOrEmpty(message) Then Return 0
        Dim list As New List(Of String)
        For Each n As String In If(numbers, "").Split(","c, ";"c)
            If n.Trim() <> "" Then list.Add(n.Trim())
        Next
        If list.Count = 0 Then Return 0
        Dim flat As String = message.Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " ")
        SyncLock outboxLock
            Using w As New StreamWriter(OutboxPath, True, Text.Encoding.UTF8)
                For Each n As String In list
                    w.WriteLine(String.Join(vbTab, Date.Now.ToString("yyyy-MM-dd HH:mm:ss"), user, If(sender, ""), n, flat))
                Next
            End Using
        End SyncLock
        Return 1
    End Function

    Public Function SendSms(ByVal user As String, ByVal password As String, ByVal numbers As String, ByVal sender As String,
                            ByVal message As String, ByVal result As String) As Integer
        Return Outbox(user, password, numbers, sender, message)
    End Function

    Public Function Send(ByVal message As String, ByVal number As String) As Integer
        Return Outbox("", "", number, "", message, False)
    End Function

End Class
