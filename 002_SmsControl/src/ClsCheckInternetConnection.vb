Imports System.Net.Sockets

'Checks that the SMS gateway can be reached: a TCP connection to the host and port of its address.
Public Class ClsCheckInternetConnection

    Private _Address As String

    Public Sub New(ByVal Address As String)
        _Address = Address
    End Sub

    Public ReadOnly Property IsConnected() As Boolean
        Get
            Try
                Dim GatewayUri As New Uri(_Address)
                Using Client As New TcpClient
                    Dim Result As IAsyncResult = Client.BeginConnect(GatewayUri.Host, GatewayUri.Port, Nothing, Nothing)
                    If Not Result.AsyncWaitHandle.WaitOne(5000) Then Return False
                    Client.EndConnect(Result)
                    Return True
                End Using
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

End Class
