' Stand-in for the CAMTool program (not available here): sends a CSV motion profile (time,position per line)
' to FensaTra's CAMTool tab. Usage: CAMTool file.csv [host] [port]   (defaults 127.0.0.1 and 30303)
Module CAMTool
    Sub Main(ByVal args() As String)
        Dim host As String = If(args.Length > 1, args(1), "127.0.0.1")
        Dim port As Integer = If(args.Length > 2, CInt(args(2)), 30303)
        ' the lines go out as a Windows program writes them, CR LF after each
        Dim data = Text.Encoding.ASCII.GetBytes(String.Join(vbCrLf, IO.File.ReadAllLines(args(0))) & vbCrLf)
        Using client As New Net.Sockets.TcpClient(host, port)
            client.GetStream.Write(data, 0, data.Length)
        End Using
        Console.WriteLine("Sent {0} bytes to {1}:{2}", data.Length, host, port)
    End Sub
End Module
