Imports System.Net.Sockets
''' <summary>
''' Pairs a TCP listener with the connection list passed in; the list is held by reference, so
''' additions made through either holder are seen by both.
''' </summary>
Public Class MonitorInfo
    '-------------------Cancel Connection Listening------------------------
    Private _Cancel As Boolean
    Public Property Cancel() As Boolean
        Get
            Return _Cancel
        End Get
        Set(ByVal Value As Boolean)
            _Cancel = Value
        End Set
    End Property
    ' field holding a list of send-clients
    Private _Connections As List(Of ConnectionInfo)
    Public ReadOnly Property Connections() As List(Of ConnectionInfo)
        Get
            Return _Connections
        End Get
    End Property

    ' field holding the reference of the listener
    Private _Listener As TcpListener
    Public ReadOnly Property Listener() As TcpListener
        Get
            Return _Listener
        End Get
    End Property

    ' constructor assigning the listener and the connection list
    Public Sub New(ByVal tcpListener As TcpListener, ByVal connectionInfoList As List(Of ConnectionInfo))
        _Listener = tcpListener
        _Connections = connectionInfoList
    End Sub

End Class
