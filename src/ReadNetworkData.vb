Imports System.IO
Imports System.Threading
Imports System.Net.Sockets
''' <summary>
''' Reads the same length-prefixed messages from a NetworkStream: the first byte is the total
''' length, counting itself.
''' </summary>
Class ReadNetworkData

    Public _continue As Boolean
    Public Sub New([Continue] As Boolean, portConnected As Boolean, netPort As NetworkStream, mainFrm As FrmDash)
        _continue = [Continue]
        Me.portConnected = portConnected
        Me.netPort = netPort
        Me.mainFrm = mainFrm
    End Sub
    Public portConnected As Boolean = False
    Public netPort As NetworkStream = Nothing
    Public wait_for_response As UInt32 = 0
    Public mainFrm As FrmDash
    Public waitingOnReply As Boolean = False
    Public Sub Read()
        Try
            Dim response As Byte = 0

            Dim numBytesRead As Byte = 0
            Dim newByte As Boolean = True
            Dim myqueue = New Queue(Of Byte)
            Dim counter As Byte = 0

            While (_continue)
                Try
                    ' Waits without reading until a stream is assigned.
                    If netPort Is Nothing Then
                        Continue While
                    End If

                    If portConnected Then
                        If newByte Then 'this is the first byte, since it is unknown how many bytes will be sent from the device.
                            myqueue.Clear()

                            ' ReadByte blocks until a byte arrives. It returns -1 once the remote
                            ' side has closed the stream.
                            Dim b As Integer = netPort.ReadByte()

                            If Not b = -1 Then
                                numBytesRead += 1
                                response = CByte(b)

                                ' A length below 3 is skipped, and the next byte is read as a new
                                ' length.
                                If response < 3 Then
                                    'this byte should not be less than three. if it is, then wait for second byte to arise.
                                    numBytesRead = 0
                                    Continue While
                                End If

                                newByte = False 'this is not a new byte, we now know the length of the message.
                                myqueue.Enqueue(response)

                            Else
                                Thread.Sleep(1000)
                                Continue While
                            End If
                        Else
                            Dim bfirstByte As Integer = netPort.ReadByte()
                            If bfirstByte = -1 Then
                                ' After six end-of-stream reads in a row, about six seconds, the
                                ' partial message is dropped and framing restarts at the next
                                ' byte.
                                counter += 1
                                If counter > 5 Then
                                    counter = 0
                                    newByte = True
                                    response = 0
                                    numBytesRead = 0
                                End If
                                Thread.Sleep(1000)
                                Continue While

                            End If
                            counter = 0
                            myqueue.Enqueue(CByte(bfirstByte))
                            numBytesRead += 1

                            ' The message is complete when the count, including the length byte,
                            ' equals the length. For a first byte of 4, that is after three more
                            ' bytes.
                            If response = numBytesRead Then
                                newByte = True

                                ' set the array to the correct size. this is to send the array to the frmDash so it can analyze the bytes of data and do its thing
                                Try

                                    ' Three-byte messages are write confirmations. The middle byte
                                    ' is passed on only when a reply is awaited.
                                    If myqueue.ToArray().Length = 3 Then

                                        If waitingOnReply Then
                                            mainFrm.BeginInvoke(mainFrm.writeCompleteChanger, myqueue.ToArray()(1))
                                            waitingOnReply = False
                                        End If

                                    Else
                                        mainFrm.BeginInvoke(mainFrm.updateReadChanger, myqueue.ToArray())
                                    End If
                                Catch ex As Exception
                                    MessageBox.Show("Error invoking delegate: " & ex.Message.ToString())

                                End Try

                                numBytesRead = 0
                                response = 0
                            End If
                        End If
                    Else

                        ' This byte only marks the link as live. It is discarded and never taken
                        ' as a length.
                        Dim gotit As Integer = netPort.ReadByte()

                        If Not gotit = -1 Then
                            portConnected = True
                            Continue While
                        End If
                    End If

                Catch ex2 As System.IndexOutOfRangeException
                    ' A read error drops any partial message, and framing restarts at the next
                    ' byte.
                    numBytesRead = 0
                    newByte = True
                Catch ex As Exception
                    'this error occurred because there is no data to read on the stream, or the stream is closed, either way, we catch it here and wait for the next loop to try again.

                    numBytesRead = 0
                    newByte = True


                End Try
            End While

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
