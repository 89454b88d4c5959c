' Drives a serial device through native calls to SerialportDLL.dll and parses its replies on a
' background thread. SerialCommUtil starts a ReadSerialData loop in its constructor, opens and
' handshakes the port in connectPort, writes with retries in WriteToPort, and stops the loop
' before closing the port. The reader pulls one byte at a time, takes the first byte as the packet
' length and hands finished packets to FrmDash through BeginInvoke. The two classes share state
' only through the reader's public fields portConnected, isWriting, waitingOnReply and _continue,
' which the writer side sets directly.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Threading
Public Class ReadSerialData
    ''' <summary>
    ''' Read on every pass of the loop; closeConnection clears it and then joins the thread.
    ''' </summary>
    Public _continue As Boolean
    Public Sub New(ByVal [Continue] As Boolean, ByVal portConnected As Boolean, comPort As FileStream, wait_for_response As UInt32, serDR As FrmDash)
        _continue = [Continue]
        Me.portConnected = portConnected
        Me.comPort = comPort
        Me.wait_for_response = wait_for_response
        serDataReader = serDR
    End Sub
    ''' <summary>
    ''' While true the loop skips reading and leaves incoming bytes with the native port;
    ''' connectPort and WriteToPort raise it around their own exchanges.
    ''' </summary>
    Public isWriting As Boolean = False
    Public portConnected As Boolean = False
    Public comPort As FileStream = Nothing
    Public wait_for_response As UInt32 = 0

    Public serDataReader As FrmDash
    ''' <summary>
    ''' Set by WriteToPort before it sends; only a three-byte packet completed while this is true is
    ''' reported as a write reply, and that report clears it.
    ''' </summary>
    Public waitingOnReply As Boolean = False

    ''' <summary>
    ''' A packet starts with its own total length. Example: bytes 5, a, b, c, d arrive; 5 is kept as
    ''' response, each byte raises numBytesRead, and at 5 the five-byte array goes to
    ''' updateReadChanger. A three-byte packet instead passes only its middle byte to
    ''' writeCompleteChanger, or is dropped when no reply is awaited.
    ''' </summary>
    Public Sub Read()
        Try
            Dim response As Byte = 0
            Dim numBytesRead As Byte = 0
            Dim newByte As Boolean = True
            Dim mybytes = New Queue(Of Byte)
            Dim counter As Byte = 0

            While (_continue)
                Try

                    ' There is no delay here, so the loop spins until connectPort sets
                    ' portConnected on this object.
                    If Not portConnected Then
                        Continue While
                    End If

                    If Not isWriting Then
                        If portConnected Then
                            If newByte Then 'this is the first byte, since it is unknown how many bytes will be sent from the device.
                                mybytes.Clear()
                                Dim b As Integer = 0
                                Dim MyByteArray As Byte() = New Byte(9) {}
                                Dim intMyByteLength As UInt32 = 1
                                Dim returnValue As Integer
                                ' Requests one byte into a ten-byte buffer; a positive return is
                                ' taken as a byte received.
                                returnValue = Recvdata(MyByteArray, intMyByteLength)

                                If returnValue > 0 Then
                                    b = MyByteArray(0)
                                End If

                                ' b stays 0 when nothing was read, and a received zero byte also
                                ' equals Nothing, so both lead to the one-second sleep.
                                If Not b = Nothing Then
                                    numBytesRead += 1
                                    response = b
                                    ' Such a byte is discarded and the next byte read is tried as
                                    ' the length.
                                    If response < 3 Then
                                        'this byte should not be less than three. if it is, then wait for second byte to arise.
                                        numBytesRead = 0
                                        Continue While
                                    End If
                                    newByte = False 'this is not a new byte, we now know the length of the message.
                                    mybytes.Enqueue(response)
                                Else
                                    Thread.Sleep(1000)
                                    Continue While
                                End If
                            Else
                                Dim bfirstByte As Byte = 0
                                Dim MyByteArray As Byte() = New Byte(9) {}
                                Dim intMyByteLength As UInt32 = 1
                                Dim returnValue As Integer
                                returnValue = Recvdata(MyByteArray, intMyByteLength)

                                If returnValue > 0 Then
                                    bfirstByte = MyByteArray(0)
                                End If

                                ' Each empty read mid-packet waits one second; on the sixth in a
                                ' row the partial packet is abandoned and framing restarts at a
                                ' length byte, so about six seconds of silence.
                                If returnValue = 0 Then
                                    counter += 1
                                    If counter > 5 Then
                                        counter = 0
                                        newByte = True
                                        wait_for_response = 0
                                        response = 0
                                        numBytesRead = 0
                                    End If
                                    Thread.Sleep(1000)
                                    Continue While
                                End If
                                counter = 0

                                mybytes.Enqueue(bfirstByte)
                                numBytesRead += 1

                                ' numBytesRead counts the length byte too, so equality with the
                                ' expected total means the packet is complete.
                                If response = numBytesRead Then
                                    newByte = True
                                    ' set the array to the correct size. this is to send the array to the frmDash so it can analyze the bytes of data and do its thing
                                    Try

                                        If mybytes.ToArray().Length = 3 Then

                                            If waitingOnReply Then
                                                ' BeginInvoke queues the call on the form's UI
                                                ' thread and returns at once, so the reader never
                                                ' waits on the form.
                                                serDataReader.BeginInvoke(serDataReader.writeCompleteChanger, mybytes.ToArray()(1))
                                                waitingOnReply = False
                                            End If

                                        Else
                                            serDataReader.BeginInvoke(serDataReader.updateReadChanger, mybytes.ToArray())
                                        End If
                                    Catch ex As Exception
                                        MessageBox.Show("Error invoking delegate: " & ex.Message.ToString())
                                    End Try

                                    numBytesRead = 0
                                    response = 0
                                End If
                            End If
                        Else
                            Dim gotit As Byte
                            Dim MyByteArray As Byte() = New Byte(9) {}
                            Dim intMyByteLength As UInt32 = 1
                            Dim returnValue As Integer
                            returnValue = Recvdata(MyByteArray, intMyByteLength)

                            If returnValue > 0 Then
                                gotit = MyByteArray(0)
                                portConnected = True
                                Continue While
                            End If
                        End If
                    End If
                Catch ex2 As System.IndexOutOfRangeException
                    ' Any failure in a pass drops the partial packet and restarts framing; the
                    ' loop keeps running.
                    numBytesRead = 0
                    newByte = True

                Catch ex As Exception
                    'this error occurred because there is no data to read on the stream, or the stream is closed, either way, we catch it here and wait for the next loop to try again.
                    numBytesRead = 0
                    newByte = True


                End Try
            End While
        Catch ex As Exception
            ' Reached only for an exception outside the per-pass handler, which ends the reader
            ' thread.
            MessageBox.Show(ex.Message.ToString())

        End Try
    End Sub

    ''' <summary>
    ''' Same native entry point as SerialCommUtil.Recvdata; the code treats a return above zero as
    ''' data received and zero as none.
    ''' </summary>
    <DllImport("SerialportDLL.dll", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function Recvdata(ByVal data_recv As Byte(), ByVal length As UInt32) As Integer
    End Function
End Class

''' <summary>
''' Construct once, call connectPort, write with WriteToPort, then closeConnection to stop the
''' reader and close the port.
''' </summary>
Public Class SerialCommUtil

    Private portConnected As Boolean = False
    Private myDash As FrmDash
    Public rd As ReadSerialData
    Public readThread As Thread
    Private comPort As FileStream = Nothing
    Public wait_for_response As UInt32 = 0

    ''' <summary>
    ''' The reader starts at once with copies of portConnected False and comPort Nothing, so it
    ''' idles until connectPort marks rd connected.
    ''' </summary>
    Public Sub New(dash As FrmDash)
        myDash = dash
        rd = New ReadSerialData(True, portConnected, comPort, wait_for_response, dash)
        readThread = New Thread(New ThreadStart(AddressOf rd.Read))
        readThread.Start()
    End Sub
    Public Const FILE_ATTRIBUTE_NORMAL As Short = &H80
    Public Const INVALID_HANDLE_VALUE As Short = -1
    Public Const GENERIC_READ As UInt32 = &H80000000UI
    Public Const GENERIC_WRITE As UInt32 = &H40000000
    Public Const CREATE_NEW As UInt32 = 1
    Public Const CREATE_ALWAYS As UInt32 = 2
    Public Const OPEN_EXISTING As UInt32 = 3

    ''' <summary>
    ''' Returns True only when the port opened and answered the fixed six-byte packet after a
    ''' two-second wait; "COM3", for example, is opened as \\.\COM3.
    ''' </summary>
    Public Function connectPort(portNum As String) As Boolean
        Dim returnValue As Integer
        returnValue = init_serialport("\\.\" & portNum)
        If (returnValue = 1) Then
            ' A return of 1 is failure: the Win32 last error kept by SetLastError becomes an
            ' exception, so callers get a throw rather than False.
            Marshal.ThrowExceptionForHR(Marshal.GetHRForLastWin32Error())
        Else

            Dim MyByteStatus As Byte() = New Byte(5) {}
            MyByteStatus(0) = 6
            MyByteStatus(1) = 8
            MyByteStatus(2) = 14
            MyByteStatus(3) = 0
            MyByteStatus(4) = 0
            MyByteStatus(5) = 228


            Dim b_write_return As Boolean = True
            returnValue = senddata(MyByteStatus, 6)
            Thread.Sleep(2000)
            Dim MyByteArray1 As Byte() = New Byte(9) {}
            Dim intMyByteLength1 As UInt32 = 3
            ' Asks for up to three reply bytes; any positive count counts as an answer, and the
            ' bytes are not checked.
            returnValue = Recvdata(MyByteArray1, intMyByteLength1)

            If returnValue > 0 Then
                portConnected = True
                myDash.BeginInvoke(myDash.updateStatusChanger, "Port open")
                wait_for_response = 1
                ' The reader is marked connected but held paused for three seconds, then released
                ' to start framing.
                rd.isWriting = True
                rd.portConnected = True
                Thread.Sleep(3000)
                rd.isWriting = False
            Else
                portConnected = False
            End If
        End If

        Return portConnected
    End Function

    ''' <summary>
    ''' The flag is cleared and the thread joined before the native port closes, so no read is
    ''' running when it closes; Join can wait out the reader's current one-second sleep.
    ''' </summary>
    Public Sub closeConnection()

        If rd IsNot Nothing Then
            rd._continue = False
        End If
        If readThread IsNot Nothing Then
            readThread.Join()
        End If

        closeserialport()
    End Sub

    Public Function Connected() As Boolean
        Return portConnected
    End Function

    ''' <summary>
    ''' Blocks the caller for the send retries plus two seconds; status text reaches the form
    ''' through BeginInvoke and a failed send shows a message box.
    ''' </summary>
    Public Sub WriteToPort(Buff As Byte(), waitingOnReply As Boolean, displayMessage As String)

        myDash.BeginInvoke(myDash.updateStatusChanger, "Writing data...")

        ' Set before sending so a three-byte reply that arrives right away is routed to
        ' writeCompleteChanger.
        rd.waitingOnReply = waitingOnReply

        ' Up to five attempts, i from 4 down to 0, 100 ms apart. An exception from senddata, or
        ' fewer bytes sent than asked, causes a retry, and i below zero means all five failed.
        Dim i As Integer = 4
        While i >= 0
            Try
                If senddata(Buff, Buff.Length) < Buff.Length Then Throw New IOException("Error sending data")
            Catch ex As Exception
                myDash.BeginInvoke(myDash.updateStatusChanger, "Attempting to send data again.")
                Thread.Sleep(100)
                i = i - 1
                Continue While
            End Try
            Exit While
        End While

        If (i < 0) Then
            MessageBox.Show("Error sending data")
        End If

        ' The reader is paused for two seconds after every write, and the caller is blocked for
        ' that long. writeData may already hold the reader paused for all its packets.
        Dim wasWriting As Boolean = rd.isWriting
        rd.isWriting = True
        Thread.Sleep(2000)
        rd.isWriting = wasWriting

        myDash.BeginInvoke(myDash.updateStatusChanger, displayMessage)
    End Sub

    <DllImport("SerialportDLL.dll", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.Cdecl, SetLastError:=True)>
    Public Shared Function init_serialport(port As String) As Integer
    End Function
    <DllImport("SerialportDLL.dll", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function senddata(data_send As Byte(), length As Integer) As Integer
    End Function
    <DllImport("SerialportDLL.dll", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function Recvdata(data_recv As Byte(), length As UInt32) As Integer
    End Function
    <DllImport("SerialportDLL.dll", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function closeserialport() As Integer
    End Function

End Class
