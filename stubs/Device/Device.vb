' Stands in for the regulator control device. It serves the device's wire format on a loopback
' TCP port (serial clients reach it through socat, see start.sh), keeps a table of point values,
' stores writes, answers reads, carries out the tap commands, and keeps an event log and an
' interval log that it sends on a log request.
'
'   mono Device.exe [port] [values.csv]     (port defaults to 49153)
'
' Message (both directions): byte 0 = total length counting itself and the checksum; byte 1 =
' command (READ &HA, WRITE &HB, CONNECT &H8); byte 2 = data type; then point records; last byte =
' checksum, so that all bytes add up to 0 modulo 256. A WRITE carries 4-byte records (index,
' number, value high, value low), a READ 2-byte records (index, number); every reply to a READ
' carries 4-byte records, at most 60 per message. CONNECT and WRITE are answered with the 3-byte
' confirmation {3, status 0, 253}.
'
' Where the log records take their values from (points as the Meter, Demand and Counters panels
' show them; raw values are copied, so the scaling is the panel's: volts and amps in tenths,
' kW/kVAR/kVA in hundredths, PF in thousandths):
'   event    11,11 Vload 1,2   11,12 Iload 1,1   11,13 PF 1,11   11,14 kW 1,10   11,15 kVAR 1,9
'            11,16 kVA 1,8     11,17 tap 9,1     11,18 Vsource 1,4
'   interval 45-48 V     1,2  max 8,74  min 8,71  fwd demand 3,4
'            49-52 I     1,1  max 8,110 min 8,107 fwd demand 3,0
'            53-55 PF    1,11, PF at kVA max 3,12, PF at kVA min 3,13
'            56-59 kW    1,10 max 8,140 min 8,137 fwd demand 3,3
'            60-63 kVAR  1,9  max 8,152 min 8,149 fwd demand 3,2
'            64-67 kVA   1,8  max 8,128 min 8,125 fwd demand 3,1
'            68-70 tap 9,1, tap max 8,170, tap min 8,167
'            71-72 total ops high word 9,4, low word 9,3   73 Vsource 1,4
' Date and time of a record are the PC clock at stamping, packed as the program unpacks them.
Module DeviceMain
    Const CMD_READ As Byte = &HA
    Const CMD_WRITE As Byte = &HB
    Const CMD_CONNECT As Byte = &H8
    Const DT_TAP_OPER As Byte = &H8
    Const DT_READ_LOG As Byte = &H16
    Const DT_METERING As Byte = &H20
    Const MAX_POINTS As Integer = 60

    ' Causes are indexes into the program's list of event causes.
    Const CAUSE_RAISE As UShort = 3, CAUSE_LOWER As UShort = 4, CAUSE_REG_CONFIG As UShort = 17
    Const CAUSE_SYS_CONFIG As UShort = 18, CAUSE_DMD_CONFIG As UShort = 19, CAUSE_PASSWORD As UShort = 21
    Const CAUSE_COMM_CFG As UShort = 23, CAUSE_AUTO_INHIB As UShort = 27, CAUSE_REMOTE_LOCAL As UShort = 40

    ReadOnly EventFields As Integer()() = {P(1, 2), P(1, 1), P(1, 11), P(1, 10), P(1, 9), P(1, 8), P(9, 1), P(1, 4)}
    ReadOnly IntervalFields As Integer()() = {
        P(1, 2), P(8, 74), P(8, 71), P(3, 4), P(1, 1), P(8, 110), P(8, 107), P(3, 0),
        P(1, 11), P(3, 12), P(3, 13), P(1, 10), P(8, 140), P(8, 137), P(3, 3),
        P(1, 9), P(8, 152), P(8, 149), P(3, 2), P(1, 8), P(8, 128), P(8, 125), P(3, 1),
        P(9, 1), P(8, 170), P(8, 167), P(9, 4), P(9, 3), P(1, 4)}

    ReadOnly Gate As New Object()
    ReadOnly Values As New Dictionary(Of Integer, UShort)
    ReadOnly Events As New List(Of UShort())      ' values of points 11,7 to 11,18
    ReadOnly Intervals As New List(Of UShort())   ' values of points 11,42 to 11,73
    Dim lastEventId As Integer, lastIntervalId As Integer

    Function P(index As Integer, number As Integer) As Integer()
        Return {index, number}
    End Function

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 49153)
        If args.Length > 1 Then LoadValues(args(1))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Device listening on 127.0.0.1:" & port)
        Console.Out.Flush()
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Serve(client))
            t.IsBackground = True
            t.Start()
        Loop
    End Sub

    ' A file in Master.csv's format: the "current values" column, where numeric, sets the point.
    Sub LoadValues(path As String)
        For Each line As String In File.ReadAllLines(path).Skip(1)
            Dim f As String() = line.Split(","c)
            Dim index, number As Integer, value As Double
            If f.Length >= 5 AndAlso Integer.TryParse(f(1), index) AndAlso Integer.TryParse(f(2), number) AndAlso
               Double.TryParse(f(4), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, value) Then
                SetValue(index, number, Word(CInt(Math.Round(value))))
            End If
        Next
    End Sub

    Sub Serve(client As TcpClient)
        Dim who As String = client.Client.RemoteEndPoint.ToString()
        Console.WriteLine("Client " & who & " connected")
        Try
            Using stream As NetworkStream = client.GetStream()
                Do
                    Dim first As Integer = stream.ReadByte()
                    If first < 0 Then Exit Do
                    If first < 3 Then
                        Console.Error.WriteLine("Skipped byte " & first & " (not a message length)")
                        Continue Do
                    End If
                    Dim msg(first - 1) As Byte
                    msg(0) = CByte(first)
                    If Not ReadFully(stream, msg, 1) Then Exit Do
                    Dim replies As List(Of Byte())
                    Try
                        replies = Handle(msg)
                    Catch ex As Exception
                        Console.Error.WriteLine("Error in message " & BitConverter.ToString(msg) & ": " & ex.Message)
                        Continue Do
                    End Try
                    For Each r As Byte() In replies
                        stream.Write(r, 0, r.Length)
                    Next
                    stream.Flush()
                Loop
            End Using
        Catch ex As Exception
            Console.Error.WriteLine("Client " & who & ": " & ex.Message)
        Finally
            client.Close()
        End Try
        Console.WriteLine("Client " & who & " disconnected")
    End Sub

    Function ReadFully(stream As Stream, buffer As Byte(), offset As Integer) As Boolean
        While offset < buffer.Length
            Dim n As Integer = stream.Read(buffer, offset, buffer.Length - offset)
            If n <= 0 Then Return False
            offset += n
        End While
        Return True
    End Function

    ' Works out the replies to one whole message.
    Function Handle(msg As Byte()) As List(Of Byte())
        Dim replies As New List(Of Byte())
        If msg.Sum(Function(b) CInt(b)) Mod 256 <> 0 Then
            Console.Error.WriteLine("Bad checksum in " & BitConverter.ToString(msg) & " (handled anyway)")
        End If
        Dim command As Byte = msg(1)
        Dim dataType As Byte = If(msg.Length > 3, msg(2), CByte(0))
        Dim body As Byte() = If(msg.Length > 4, msg.Skip(3).Take(msg.Length - 4).ToArray(), New Byte() {})
        SyncLock Gate
            Select Case command
                Case CMD_CONNECT
                    replies.Add(Confirmation(0))
                Case CMD_WRITE
                    For i As Integer = 0 To body.Length - 4 Step 4
                        SetValue(body(i), body(i + 1), CUShort(body(i + 2) * 256 + body(i + 3)))
                    Next
                    If body.Length >= 4 Then StampEvent(WriteCause(dataType, body(0), body(1)))
                    replies.Add(Confirmation(0))
                Case CMD_READ
                    If dataType = DT_READ_LOG Then Return LogReplies()
                    Dim asked As New List(Of Integer())
                    For i As Integer = 0 To body.Length - 2 Step 2
                        asked.Add(P(body(i), body(i + 1)))
                    Next
                    ' A command is a read of its one point alone; a refresh of the whole menu only reads.
                    If dataType = DT_TAP_OPER AndAlso asked.Count = 1 Then TapCommand(asked(0)(0), asked(0)(1))
                    If dataType = DT_METERING Then StampInterval()
                    Dim pts As List(Of UShort()) = asked.Select(Function(a) Rec(a(0), a(1), GetValue(a(0), a(1)))).ToList()
                    Dim start As Integer = 0
                    Do
                        replies.Add(Message(CMD_READ, dataType, pts.Skip(start).Take(MAX_POINTS)))
                        start += MAX_POINTS
                    Loop While start < pts.Count
                Case Else
                    Console.Error.WriteLine("Unknown command " & command & " in " & BitConverter.ToString(msg))
            End Select
        End SyncLock
        Return replies
    End Function

    ' The cause stamped for a write, by its data type (menus 5, 6 and 11 send their own number).
    Function WriteCause(dataType As Byte, index As Integer, number As Integer) As UShort
        Select Case dataType
            Case &H6 : Return CAUSE_REG_CONFIG
            Case &H8 ' pseudo-manual writes: Auto Inhibit 1,59 and Remote/Local 1,61
                If index = 1 AndAlso number = 59 Then Return CAUSE_AUTO_INHIB
                If index = 1 AndAlso number = 61 Then Return CAUSE_REMOTE_LOCAL
                Return CAUSE_SYS_CONFIG
            Case &HB : Return CAUSE_PASSWORD
            Case &H11 : Return CAUSE_COMM_CFG
            Case &H21 : Return CAUSE_DMD_CONFIG
            Case Else : Return CAUSE_SYS_CONFIG ' 4, 5 (advanced config, clock, log setup), 7, 9, &H10, &H23
        End Select
    End Function

    ' Read of one point with data type TAP_OPER_COMMAND. A step past the tap max/min (8,170/8,167)
    ' widens them, as drag hands do.
    Sub TapCommand(index As Integer, number As Integer)
        If index <> 1 Then Return
        Select Case number
            Case 57, 58
                Dim stepBy As Integer = If(number = 57, 1, -1)
                Dim tap As Integer = Signed(GetValue(9, 1)) + stepBy
                SetValue(9, 1, Word(tap))
                If tap > Signed(GetValue(8, 170)) Then SetValue(8, 170, Word(tap))
                If tap < Signed(GetValue(8, 167)) Then SetValue(8, 167, Word(tap))
                StampEvent(If(number = 57, CAUSE_RAISE, CAUSE_LOWER))
            Case 60 ' drag-hand reset
                SetValue(8, 167, GetValue(9, 1))
                SetValue(8, 170, GetValue(9, 1))
            Case 43
                Events.Clear()
                lastEventId = 0
            Case 44
                Intervals.Clear()
                lastIntervalId = 0
        End Select
    End Sub

    ' A log request: 11,19 first, then one message per event and per interval record, 11,22 last.
    Function LogReplies() As List(Of Byte())
        Dim replies As New List(Of Byte())
        replies.Add(Message(CMD_READ, DT_READ_LOG, {Rec(11, 19, 0)}))
        For Each e As UShort() In Events
            replies.Add(Message(CMD_READ, DT_READ_LOG, e.Select(Function(v, i) Rec(11, 7 + i, v))))
        Next
        For Each r As UShort() In Intervals
            replies.Add(Message(CMD_READ, DT_READ_LOG, r.Select(Function(v, i) Rec(11, 42 + i, v))))
        Next
        replies.Add(Message(CMD_READ, DT_READ_LOG, {Rec(11, 22, 0)}))
        Return replies
    End Function

    Sub StampEvent(cause As UShort)
        lastEventId += 1
        Dim r As New List(Of UShort) From {Word(lastEventId)}
        r.AddRange(Clock())
        r.Add(cause)
        r.AddRange(EventFields.Select(Function(f) GetValue(f(0), f(1))))
        Events.Add(r.ToArray())
    End Sub

    Sub StampInterval()
        lastIntervalId += 1
        Dim r As New List(Of UShort) From {Word(lastIntervalId)}
        r.AddRange(Clock())
        r.AddRange(IntervalFields.Select(Function(f) GetValue(f(0), f(1))))
        Intervals.Add(r.ToArray())
    End Sub

    ' Date word: day bits 0-4, month bits 5-8, year field bits 9-14 (year = 2000 + (field + 90)
    ' mod 100), odd second in bit 15. Time word: hour bits 11-15, minutes bits 5-10, seconds / 2
    ' bits 0-4.
    Function Clock() As UShort()
        Dim now As DateTime = DateTime.Now
        Dim yearField As Integer = ((now.Year - 2000 + 10) Mod 100) And &H3F
        Dim dateWord As Integer = now.Day Or (now.Month << 5) Or (yearField << 9) Or ((now.Second And 1) << 15)
        Dim timeWord As Integer = (now.Hour << 11) Or (now.Minute << 5) Or (now.Second >> 1)
        Return {Word(dateWord), Word(timeWord)}
    End Function

    Function GetValue(index As Integer, number As Integer) As UShort
        If index = 11 AndAlso number = 4 Then Return Word(Events.Count)
        If index = 11 AndAlso number = 40 Then Return Word(Intervals.Count)
        Dim v As UShort
        Values.TryGetValue(index * 256 + number, v)
        Return v
    End Function

    Sub SetValue(index As Integer, number As Integer, value As UShort)
        Values(index * 256 + number) = value
    End Sub

    ' Tap positions are signed 16-bit words read the program's way: above 32767 they are negative.
    Function Signed(v As UShort) As Integer
        Return If(v > &H7FFF, CInt(v) - &H10000, CInt(v))
    End Function

    Function Word(v As Integer) As UShort
        Return CUShort(v And &HFFFF)
    End Function

    Function Rec(index As Integer, number As Integer, value As UShort) As UShort()
        Return {CUShort(index), CUShort(number), value}
    End Function

    Function Message(command As Byte, dataType As Byte, records As IEnumerable(Of UShort())) As Byte()
        Dim m As New List(Of Byte) From {0, command, dataType}
        For Each r As UShort() In records
            m.AddRange({CByte(r(0)), CByte(r(1)), CByte(r(2) >> 8), CByte(r(2) And &HFF)})
        Next
        m(0) = CByte(m.Count + 1)
        m.Add(Checksum(m))
        Return m.ToArray()
    End Function

    Function Confirmation(status As Byte) As Byte()
        Dim m As New List(Of Byte) From {3, status}
        m.Add(Checksum(m))
        Return m.ToArray()
    End Function

    Function Checksum(bytes As IEnumerable(Of Byte)) As Byte
        Return CByte((256 - bytes.Sum(Function(b) CInt(b)) Mod 256) Mod 256)
    End Function
End Module
