''' <summary>
''' Runs the CamTool receive path over a real loopback socket on port 30303: a CSV profile that is
''' sent must arrive byte for byte in the connection's DataQueue, and a client that has closed must
''' be removed from the monitor's list. The test itself starts the accept, completes it and starts
''' reading, in that order, and its polling loop stands in for the program's monitor.
''' </summary>
Public Class CamToolTests
    <Fact>
    Public Sub SentProfileArrivesAndClosedClientIsDropped()
        ' The listener as btnCamtoolConnect_Click starts it; accept as ListenForClient/DoAcceptClient do.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Any, 30303)
        listener.Start()
        Dim monitor As New MonitorInfo(listener, New List(Of ConnectionInfo))
        Try
            Dim accept = listener.BeginAcceptTcpClient(Nothing, New ConnectionInfo(monitor))
            Dim csv As String = "0,0" & vbCrLf & "0.1,5" & vbCrLf & "0.2,10" & vbCrLf
            Using client As New Net.Sockets.TcpClient("127.0.0.1", 30303)
                ' The accept completes only once the client constructor has connected; the wait
                ' gives up after five seconds.
                Assert.True(accept.AsyncWaitHandle.WaitOne(5000))
                Dim c As ConnectionInfo = accept.AsyncState
                monitor.Connections.Add(c)
                c.AcceptClient(accept)
                c.AwaitData()
                Dim bytes = Text.Encoding.ASCII.GetBytes(csv)
                ' Leaving the Using block closes the client, and that close is what later makes
                ' its server side read as not connected.
                client.GetStream.Write(bytes, 0, bytes.Length)
            End Using
            ' Poll as DoMonitorConnections does: take the queued bytes of connected clients, drop the others.
            Dim received As New List(Of Byte)
            Dim b As Byte
            Dim dropped As Integer
            Dim until = Now.AddSeconds(5)
            ' The loop ends once the closed connection is dropped, or after five seconds, so a
            ' close that is never seen fails the asserts instead of hanging the test.
            While monitor.Connections.Count > 0 AndAlso Now < until
                For Each c In monitor.Connections.ToArray
                    If c.Client.Connected Then
                        While c.DataQueue.TryDequeue(b)
                            received.Add(b)
                        End While
                    Else
                        monitor.Connections.Remove(c)
                        dropped += 1
                    End If
                Next
                Threading.Thread.Sleep(1)
            End While
            Assert.Equal(csv, Text.Encoding.ASCII.GetString(received.ToArray))
            Assert.Equal(1, dropped)
            Assert.Empty(monitor.Connections)
        Finally
            listener.Stop()
        End Try
    End Sub
End Class
