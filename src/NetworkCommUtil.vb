Imports System.Net.Sockets
Imports System.Threading
''' <summary>
''' Owns the TCP client and the reader thread for one network connection.
''' </summary>
Public Class NetworkCommUtil

    Private portConnected As Boolean = False
    Private myDash As FrmDash
    Private client As TcpClient
    Private rd As ReadNetworkData
    Private readThread As Thread

    Public Sub New(dash As FrmDash)
        myDash = dash
    End Sub

    ''' <summary>
    ''' Sends the same connect packet as SerialCommUtil.connectPort and waits for the device's
    ''' 3-byte answer. A refused, timed-out or unanswered connection returns False.
    ''' </summary>
    Public Function connectPort(ip As String, port As Integer) As Boolean
        Try
            client = New TCPClientWithTimeout(ip, port, TimeSpan.FromSeconds(5)).Connect()
            Dim stream As NetworkStream = client.GetStream()
            Dim connectPacket As Byte() = {6, 8, 14, 0, 0, 228}
            stream.Write(connectPacket, 0, connectPacket.Length)
            stream.ReadTimeout = 5000
            Dim answer(2) As Byte
            Dim count As Integer = 0
            While count < answer.Length
                Dim n As Integer = stream.Read(answer, count, answer.Length - count)
                If n = 0 Then
                    Throw New IO.IOException("Connection closed by the device.")
                End If
                count += n
            End While
            stream.ReadTimeout = Timeout.Infinite

            rd = New ReadNetworkData(True, True, stream, myDash)
            readThread = New Thread(New ThreadStart(AddressOf rd.Read))
            readThread.Start()
            portConnected = True
        Catch ex As Exception
            closeConnection()
        End Try
        Return portConnected
    End Function

    ''' <summary>
    ''' Stops the reader, closes the client so a blocked read returns, then waits for the reader.
    ''' </summary>
    Public Sub closeConnection()
        If rd IsNot Nothing Then
            rd._continue = False
        End If
        If client IsNot Nothing Then
            client.Close()
        End If
        If readThread IsNot Nothing Then
            readThread.Join()
        End If
        portConnected = False
    End Sub

    Public Function Connected() As Boolean
        Return portConnected
    End Function

    Public Sub WriteToPort(buff As Byte(), waitingOnReply As Boolean, displayMessage As String)
        myDash.BeginInvoke(myDash.updateStatusChanger, "Writing data...")
        ' Set before sending, so a confirmation that arrives right away is passed on.
        rd.waitingOnReply = waitingOnReply
        client.GetStream().Write(buff, 0, buff.Length)
        myDash.BeginInvoke(myDash.updateStatusChanger, displayMessage)
    End Sub
End Class
