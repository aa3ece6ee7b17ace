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
    Private _DataQueue As New ByteQueue
    Public ReadOnly Property DataQueue() As ByteQueue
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
            _DataQueue.Enqueue(_Buffer, count)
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

    ''' <summary>
    ''' A byte queue that takes each read whole, so the monitor, which empties it while Count is above 0,
    ''' never splits a read's lines.
    ''' </summary>
    Public Class ByteQueue
        Private _Bytes As New Queue(Of Byte)

        Public ReadOnly Property Count() As Integer
            Get
                SyncLock _Bytes
                    Return _Bytes.Count
                End SyncLock
            End Get
        End Property

        Public Sub Enqueue(ByVal bytes() As Byte, ByVal count As Integer)
            SyncLock _Bytes
                For i As Integer = 0 To count - 1
                    _Bytes.Enqueue(bytes(i))
                Next
            End SyncLock
        End Sub

        Public Function TryDequeue(ByRef b As Byte) As Boolean
            SyncLock _Bytes
                If _Bytes.Count = 0 Then Return False
                b = _Bytes.Dequeue()
                Return True
            End SyncLock
        End Function
    End Class

End Class
