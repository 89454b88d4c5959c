Imports System.Threading
Imports System.Net.Sockets
''' <summary>
''' Runs the blocking TcpClient connect on a separate thread, so the caller waits at most the
''' timeout.
''' </summary>
Class TCPClientWithTimeout
    Protected hostname As String
    Protected port As Integer
    Protected timeout As TimeSpan
    Protected connection As TcpClient
    Protected connected As Boolean
    Protected exception As Exception

    Public Sub New(hostname As String, port As Integer, timeout As TimeSpan)
        Me.hostname = hostname
        Me.port = port
        Me.timeout = timeout
    End Sub

    Public Function Connect() As TcpClient
        connected = False
        exception = Nothing

        Dim connectThread = New Thread(New ThreadStart(AddressOf BeginConnect))
        ' Set as background, so a connect still pending does not keep the process alive.
        connectThread.IsBackground = True
        connectThread.Start()

        connectThread.Join(timeout)
        ' Success returns the client and a failure rethrows the connect error. Anything else
        ' raises TimeoutException naming host and port.
        If connected = True Then
            connectThread.Abort()
            Return connection
        End If

        If exception IsNot Nothing Then
            connectThread.Abort()
            Throw exception
        End If

        connectThread.Abort()
        Dim message = String.Format("TcpClient connection to {0}:{1} timed out", hostname, port)
        Throw New TimeoutException(message)
    End Function

    Protected Sub BeginConnect()
        Try
            connection = New TcpClient(hostname, port)
            connected = True
        Catch ex As Exception
            connected = False
            exception = ex
        End Try
    End Sub

End Class
