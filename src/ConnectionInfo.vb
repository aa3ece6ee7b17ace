''' <summary>
''' One client accepted by a MonitorInfo's listener; what it sends is read asynchronously into DataQueue.
''' </summary>
Public Class ConnectionInfo
    Private _Monitor As MonitorInfo
    Private _Buffer(8191) As Byte

    ' field holding the accepted client
    Private _Client As System.Net.Sockets.TcpClient
    Public ReadOnly Property Client() As System.Net.Sockets.TcpClient
        Get
            Return _Client
        End Get
    End Property

    ' field holding the received bytes until the monitor takes them
    Private _DataQueue As New System.Collections.Concurrent.ConcurrentQueue(Of Byte)
    Public ReadOnly Property DataQueue() As System.Collections.Concurrent.ConcurrentQueue(Of Byte)
        Get
            Return _DataQueue
        End Get
    End Property

    Public Sub New(ByVal monitor As MonitorInfo)
        _Monitor = monitor
    End Sub

    Public Sub AcceptClient(ByVal result As IAsyncResult)
        _Client = _Monitor.Listener.EndAcceptTcpClient(result)
    End Sub

    Public Sub AwaitData()
        _Client.GetStream.BeginRead(_Buffer, 0, _Buffer.Length, AddressOf DoReadData, Nothing)
    End Sub

    Private Sub DoReadData(ByVal result As IAsyncResult)
        Try
            Dim count As Integer = _Client.GetStream.EndRead(result)
            For i As Integer = 0 To count - 1
                _DataQueue.Enqueue(_Buffer(i))
            Next
            If count > 0 Then
                AwaitData()
                Return
            End If
        Catch ex As Exception
        End Try
        ' the client has gone (or was closed): let the monitor take what is left, then close so Connected turns False
        While _DataQueue.Count > 0 AndAlso Not _Monitor.Cancel
            Threading.Thread.Sleep(1)
        End While
        _Client.Close()
    End Sub

End Class
