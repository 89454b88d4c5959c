' Opens a TcpClient within a time limit by running the blocking constructor on a background thread
' and waiting on it for the timeout. Connect returns the new connection, rethrows the error from
' the attempt, or throws TimeoutException when neither arrived in time.
Imports System.Threading
Imports System.Net.Sockets
Class TCPClientWithTimeout
    Protected hostname As String
    Protected port As Integer
    Protected timeout As TimeSpan
    Protected connection As TcpClient
    Protected connected As Boolean
    Protected exception As Exception
    Private ReadOnly sync As New Object()
    Private currentThread As Thread

    Public Sub New(hostname As String, port As Integer, timeout As TimeSpan)
        Me.hostname = hostname
        Me.port = port
        Me.timeout = timeout
    End Sub

    Public Function Connect() As TcpClient
        Dim connectThread = New Thread(New ThreadStart(AddressOf BeginConnect))
        SyncLock sync
            connected = False
            exception = Nothing
            ' currentThread marks the attempt allowed to publish results; BeginConnect stores its
            ' client or error only while it still matches.
            currentThread = connectThread
        End SyncLock
        connectThread.IsBackground = True
        connectThread.Start()

        connectThread.Join(timeout)
        SyncLock sync
            ' From here a late attempt no longer matches, so BeginConnect closes its client in
            ' Finally instead of handing it over.
            currentThread = Nothing
        End SyncLock
        If connected = True Then
            connectThread.Abort()
            Return connection
        End If

        If exception IsNot Nothing Then
            connectThread.Abort()
            Throw exception
        End If

        Dim message = String.Format("TcpClient connection to {0}:{1} timed out", hostname, port)
        Throw New TimeoutException(message)
    End Function

    Protected Sub BeginConnect()
        Dim client As TcpClient = Nothing
        Try
            client = New TcpClient(hostname, port)
            SyncLock sync
                If currentThread Is Thread.CurrentThread Then
                    connection = client
                    connected = True
                    client = Nothing
                End If
            End SyncLock
        Catch ex As Exception
            SyncLock sync
                If currentThread Is Thread.CurrentThread Then
                    connected = False
                    exception = ex
                End If
            End SyncLock
        Finally
            If client IsNot Nothing Then client.Close()
        End Try
    End Sub

End Class
