' Runs a device dashboard form: it connects to or disconnects from a device over a serial port or
' a network socket, and turns the command buttons of every child panel on or off to match.
' readData takes each received message, stores its data points into the matching masterItems
' entries and then refreshes only the screens whose keys changed. When the message is a log read,
' readData also rebuilds event and interval rows from the stream and uses the packed date, time
' and scaling helpers at the bottom. Progress and status go back through Invoke to
' DownloadStatusUpdate and SetStatus. The isNetwork flag, set from the menu, decides which of
' serUtil or netUtil each Connect click works on.
Partial Public Class FrmDash
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Offset added to the 6-bit packed year field before taking it modulo 100 in getYear, so field
    ''' 10 gives (10+90) Mod 100 = 0, that is 2000, and field 35 gives 2025.
    ''' </summary>
    Const PACKED_FIRST_YEAR As Integer = 90


    ''' <summary>
    ''' Turns on every read/write/action button on the form and its child panels once a link is up
    ''' or a send has finished; disableButtons turns off exactly the same set, so a button added to
    ''' one list must be added to the other.
    ''' </summary>
    Private Sub enableButtons()
        CmdRead.Enabled = True
        CmdWrite.Enabled = True

        UCConfig.CmdRead.Enabled = True
        UCAdvConfig.CmdRead.Enabled = True
        UCConfig.CmdWrite.Enabled = True
        UCAdvConfig.CmdWrite.Enabled = True
        UCAdvConfig.CmdSyncDateTime.Enabled = True
        UcReg.CmdRead.Enabled = True
        UcComm.CmdRead.Enabled = True
        UcReg.CmdWrite.Enabled = True
        UcComm.CmdWrite.Enabled = True
        UcMeterMain.CmdRead.Enabled = True
        UcCountersMain.CmdWrite.Enabled = True
        UcCountersMain.CmdRead.Enabled = True
        UcCountersMain.CmdSetTotalOps.Enabled = True
        UcDiagnostics1.CmdRead.Enabled = True
        UcDiagnostics1.CmdWrite.Enabled = True
        UCFwdReverseDemand.CmdRead.Enabled = True
        UcAlerts1.CmdRead.Enabled = True
        UcPasswords1.cmdRead.Enabled = True
        UcPasswords1.cmdWrite.Enabled = True
        UcLogSetup1.CmdReadLogSetup.Enabled = True
        UcLogSetup1.CmdWriteLogSetup.Enabled = True
        UcLogs1.CmdRead.Enabled = True
        UcLogs1.CmdClearIntrvlLog.Enabled = True
        UcLogs1.CmdClearEvtLogs.Enabled = True
        UcLogs1.CmdDownloadLogs.Enabled = True
        UcLogs1.CMDRefresh.Enabled = True
        UcMaintenance1.CmdRead.Enabled = True
        UcMaintenance1.CmdWrite.Enabled = True
        UcMaintenance1.CmdClearData.Enabled = True
        UcPseudoManual1.CMDDragHandReset.Enabled = True
        UcPseudoManual1.CMDLower.Enabled = True
        UcPseudoManual1.CMDRaise.Enabled = True
        UcPseudoManual1.CmdRefreshMode.Enabled = True
        UcPseudoManual1.CmdWriteAutoInhib.Enabled = True
        UcPseudoManual1.CmdWriteRemoteLocal.Enabled = True
    End Sub
    ''' <summary>
    ''' Turns off the same buttons that enableButtons turns on, used while there is no open
    ''' connection.
    ''' </summary>
    Private Sub disableButtons()
        CmdRead.Enabled = False
        CmdWrite.Enabled = False

        UCConfig.CmdRead.Enabled = False
        UCAdvConfig.CmdRead.Enabled = False
        UCConfig.CmdWrite.Enabled = False
        UCAdvConfig.CmdWrite.Enabled = False
        UCAdvConfig.CmdSyncDateTime.Enabled = False
        UcReg.CmdRead.Enabled = False
        UcComm.CmdRead.Enabled = False
        UcReg.CmdWrite.Enabled = False
        UcComm.CmdWrite.Enabled = False
        UcDiagnostics1.CmdRead.Enabled = False
        UcDiagnostics1.CmdWrite.Enabled = False
        UcMeterMain.CmdRead.Enabled = False
        UcCountersMain.CmdRead.Enabled = False
        UcCountersMain.CmdWrite.Enabled = False
        UcCountersMain.CmdSetTotalOps.Enabled = False
        UCFwdReverseDemand.CmdRead.Enabled = False
        UcAlerts1.CmdRead.Enabled = False
        UcPasswords1.cmdRead.Enabled = False
        UcPasswords1.cmdWrite.Enabled = False
        UcLogSetup1.CmdReadLogSetup.Enabled = False
        UcLogSetup1.CmdWriteLogSetup.Enabled = False
        UcLogs1.CmdRead.Enabled = False
        UcLogs1.CmdClearIntrvlLog.Enabled = False
        UcLogs1.CmdClearEvtLogs.Enabled = False
        UcLogs1.CmdDownloadLogs.Enabled = False
        UcLogs1.CMDRefresh.Enabled = False
        UcMaintenance1.CmdRead.Enabled = False
        UcMaintenance1.CmdWrite.Enabled = False
        UcMaintenance1.CmdClearData.Enabled = False
        UcPseudoManual1.CMDDragHandReset.Enabled = False
        UcPseudoManual1.CMDLower.Enabled = False
        UcPseudoManual1.CMDRaise.Enabled = False
        UcPseudoManual1.CmdRefreshMode.Enabled = False
        UcPseudoManual1.CmdWriteAutoInhib.Enabled = False
        UcPseudoManual1.CmdWriteRemoteLocal.Enabled = False
    End Sub


    ''' <summary>
    ''' Toggles the connection for whichever transport isNetwork selects: when not connected it
    ''' tries to connect, and when connected it closes the link. Both branches keep the button
    ''' caption, status text and button states in step.
    ''' </summary>
    Private Sub CMDConnect_Click(sender As Object, e As EventArgs) Handles CmdConnect.Click
        If Not isNetwork Then
            If Not serUtil.Connected Then
                SetStatus("Connecting")
                ' The COM port name comes straight from the combo box text; a failed open leaves
                ' the form disconnected with buttons off.
                If serUtil.connectPort(CBEComPort.Text) Then
                    CmdConnect.Text = "Disconnect"
                    SetStatus("Connected")
                    enableButtons()
                Else
                    SetStatus("Disconnected")
                    disableButtons()

                End If

            Else
                SetStatus("Disconnecting")
                serUtil.closeConnection()
                disableButtons()

                ' The old utility is replaced with a fresh instance after closing, so the next
                ' connect starts from a new object rather than the closed one.
                serUtil = New SerialCommUtil(Me)
                CmdConnect.Text = "Connect"
                SetStatus("Disconnected")

            End If
        Else
            ' The parsed address is only a validity check; connectPort is later given the raw
            ' text, not this IPAddress.
            Try
                Dim ipAddress As System.Net.IPAddress = System.Net.IPAddress.Parse(txtIPAddress.Text)
            Catch ex As Exception
                MessageBox.Show("Invalid IPAddress.")
                ' A bad address only stops the click when nothing is connected; with an open link
                ' the code falls through to the disconnect branch, so the user can still
                ' disconnect whatever the address box holds.
                If Not netUtil.Connected Then Exit Sub
            End Try
            If Not netUtil.Connected Then
                ' txtPort must hold an integer; anything else is reported and no connection is tried.
                Dim port As Integer
                If Not Integer.TryParse(txtPort.Text, port) Then
                    MessageBox.Show("Invalid port.")
                    Exit Sub
                End If
                SetStatus("Connecting")
                If netUtil.connectPort(txtIPAddress.Text, port) Then
                    CmdConnect.Text = "Disconnect"
                    SetStatus("Connected")
                    enableButtons()
                Else
                    ' Unlike the serial branch this status is "Connection failed", which SetStatus
                    ' does not match, so the status panel keeps its previous colour.
                    SetStatus("Connection failed")
                    disableButtons()

                End If

            Else
                SetStatus("Disconnecting")
                netUtil.closeConnection()
                disableButtons()
                ' As with the serial link, a new NetworkCommUtil replaces the closed one so the
                ' next connect starts clean.
                netUtil = New NetworkCommUtil(Me)
                CmdConnect.Text = "Connect"
                SetStatus("Disconnected")
            End If
        End If
    End Sub


    ''' <summary>
    ''' Shows a status text and changes the indicator colour only for the exact words "connected" or
    ''' "disconnected", compared without regard to case; any other text, such as "Connecting" or
    ''' "Finished", leaves the colour as it was.
    ''' </summary>
    Private Sub SetStatus(ByVal status As String)
        Try
            ' Any status that contains "Data Sent" turns the buttons back on, so a completed send
            ' returns control to the user.
            If status.Contains("Data Sent") Then
                enableButtons()
            End If

            If status.ToLower() = "connected" Then
                PEStatus.BackColor = Color.LimeGreen
            ElseIf status.ToLower() = "disconnected" Then
                PEStatus.BackColor = Color.Gray
            End If
            Me.LblStatus.Text = status
        Catch ex As Exception
            MessageBox.Show("Error setting status " + ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the running count of downloaded log rows: "Event" updates the event count box,
    ''' "Interval" updates the interval count box, and any other type updates neither.
    ''' </summary>
    Private Sub DownloadStatusUpdate(ByVal statusType As String, ByVal statusCount As Integer)
        Select Case statusType
            Case "Event"
                UcLogs1.txtEventsDldQty.Text = CStr(statusCount)
            Case "Interval"
                UcLogs1.TxtIntervalsDldQty.Text = CStr(statusCount)
        End Select
        ' Zeroed on every call, whatever the type, so the panel's timeout counter restarts with
        ' each progress report.
        UcLogs1.downloadTimeoutTicks = 0
    End Sub
    '--------------------------------------------------------------------------------------------------------------------------
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closing the main form ends the session; no disconnect is done here.
        Me.Close()
    End Sub


    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim SelectedAbout As FrmAbout = New FrmAbout
        SelectedAbout.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only the flag and the visible tab change; an open serial link is not closed, and the next
    ''' Connect click works on netUtil.
    ''' </summary>
    Private Sub NetworkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NetworkToolStripMenuItem.Click
        isNetwork = True
        tcConnectionType.SelectedTab = TPNetwork
    End Sub

    ''' <summary>
    ''' Switches Connect back to the serial utility and tab, leaving any open network link
    ''' untouched.
    ''' </summary>
    Private Sub SerialToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SerialToolStripMenuItem.Click
        isNetwork = False
        tcConnectionType.SelectedTab = TPSerial
    End Sub

    '---------------------------------------------------------------------------------------

    Private Sub clearAll()
    End Sub

    ''' <summary>
    ''' Handles one received message: it decodes the bytes, copies each data point into every
    ''' masterItems entry with the same point index and point number, and collects a key for each
    ''' screen touched. After that it refreshes the controls for those keys. Log reads are also
    ''' turned into rows for the log tables.
    ''' </summary>
    Public Sub readData(ByVal msg As Byte())
        Try
            Dim updatedKeys As New List(Of String)
            Dim newMsgType As DNP_MSG_TYPE = DNP_MSG_TYPE.DNPFromBytes(msg)

            ' A message with no data section skips all parsing and the "Finished" status, but the
            ' control refresh below still runs with an empty key list.
            If Not newMsgType.data Is Nothing Then
                Dim dataPoints As List(Of DNP_Data_Struct) = DNP_MSG_TYPE.DataPointsFromDataBytes(newMsgType.data)
                For Each dp As DNP_Data_Struct In dataPoints
                    ' Every CSV item is checked against every point, so one point can update
                    ' several items that share the same index and number.
                    For Each cd As CSV_Data_Item In masterItems
                        Dim cDataValue As Integer = 0
                        cDataValue = dp.data
                        Dim temp_point_number As Integer = 0
                        Dim index As Integer = 0
                        Dim scaleFactor As Integer = 1
                        ' Non-numeric CSV fields fall back to index 0, point number 0 and scale 1.
                        If IsNumeric(cd.point_index) Then index = CInt(cd.point_index)

                        If IsNumeric(cd.point_number) Then temp_point_number = CInt(cd.point_number)
                        If IsNumeric(cd.scale_Factor) Then scaleFactor = CInt(cd.scale_Factor)
                        If dp.point_Index = index And dp.point_No = temp_point_number Then

                            ' updatedKeys holds each getMenuType result once, so
                            ' loadControlsFromMasterCSVData refreshes each screen once however
                            ' many of its points arrived.
                            If Not updatedKeys.Contains(getMenuType(CStr(dp.point_Index), CStr(dp.point_No))) Then
                                updatedKeys.Add(getMenuType(CStr(dp.point_Index), CStr(dp.point_No)))
                            End If
                            ' Scale 4444 stores the value as a signed 16-bit tap value, so 65526
                            ' becomes -10. Scale 55555 and every other scale store the raw integer
                            ' unchanged.
                            If scaleFactor = 55555 Then
                                cd.current_Values = CStr(cDataValue)
                            ElseIf scaleFactor = 4444 Then
                                cd.current_Values = TAPUnsignedToSigned(CStr(cDataValue))
                            Else
                                cd.current_Values = CStr(cDataValue)

                            End If
                        End If
                    Next
                Next
                If newMsgType.DNP_DATA_TYPE = MJEDATATYPE.READ_LOG Then
                    Try
                        ' These two records are kept outside the point loop and filled field by
                        ' field as points arrive in order. A new record is started only by point 7
                        ' (event) or point 42 (interval), so fields that arrive before that point
                        ' land on the previous record.
                        Dim tmpDNPEvent As New DNPEvent
                        Dim tmpDNPInterval As New DNPInterval
                        For Each dp As DNP_Data_Struct In dataPoints

                            ' Only points with index 11 carry log data; point numbers not listed
                            ' below are ignored.
                            If dp.point_Index = 11 Then

                                Select Case dp.point_No
                                    Case 7
                                        tmpDNPEvent = New DNPEvent
                                        tmpDNPEvent.EventID = CStr(CUInt(dp.data))
                                    Case 8
                                        tmpDNPEvent.DateStr = CStr(CUInt(dp.data))
                                    Case 9
                                        tmpDNPEvent.TimeStr = CStr(CUInt(dp.data))
                                    Case 10
                                        tmpDNPEvent.Cause = getCause(CStr(CUInt(dp.data)))
                                    Case 11
                                        tmpDNPEvent.Vld = getDecimalWithDivision(CStr(CUInt(dp.data)), 10)
                                    Case 12
                                        tmpDNPEvent.lld = getDecimalWithDivision(CStr(CUInt(dp.data)), 10)
                                    Case 13
                                        tmpDNPEvent.PF = GetNearestHundredPF(CStr(CUInt(dp.data)))
                                    Case 14
                                        tmpDNPEvent.KWld = getDecimalWithDivision(CStr(CUInt(dp.data)), 100)
                                    Case 15
                                        tmpDNPEvent.KVARld = getDecimalWithDivision(CStr(CUInt(dp.data)), 100)
                                    Case 16
                                        tmpDNPEvent.KVAld = getDecimalWithDivision(CStr(CUInt(dp.data)), 100)
                                    Case 17
                                        tmpDNPEvent.TAPPosition = TAPUnsignedToSigned(CStr(CUInt(dp.data)))
                                    Case 18
                                        tmpDNPEvent.Vsource = getDecimalWithDivision(CStr(CUInt(dp.data)), 10)
                                        ' Point 18 is the last event field and commits the row,
                                        ' but only when an EventID was set. The time is formatted
                                        ' before the date because getTime needs the raw packed
                                        ' date, whose bit 15 is the low bit of the seconds, and
                                        ' the next line replaces that value with text.
                                        If (tmpDNPEvent.EventID <> "") Then
                                            tmpDNPEvent.TimeStr = getTime(CInt(tmpDNPEvent.DateStr), CInt(tmpDNPEvent.TimeStr))
                                            tmpDNPEvent.DateStr = getDate(CInt(tmpDNPEvent.DateStr))
                                            UcLogs1.eventLogDT.Rows.Add(tmpDNPEvent.EventID, tmpDNPEvent.DateStr, tmpDNPEvent.TimeStr,
                                                                            tmpDNPEvent.Cause, tmpDNPEvent.Vld, tmpDNPEvent.lld,
                                                                            tmpDNPEvent.PF, tmpDNPEvent.KWld, tmpDNPEvent.KVARld, tmpDNPEvent.KVAld,
                                                                            tmpDNPEvent.TAPPosition, tmpDNPEvent.Vsource)
                                            ' Invoke marshals the progress update to the thread
                                            ' that owns the form, passing the event table's
                                            ' current row count.
                                            Invoke(updateDownloadStatusChanger, "Event", UcLogs1.eventLogDT.Rows.Count)
                                        End If
                                    Case 19
                                        ' Point 19 empties the event table, so a new download does
                                        ' not append to earlier rows.
                                        UcLogs1.eventLogDT.Rows.Clear()
                                    Case 20
                                    Case 42
                                        tmpDNPInterval = New DNPInterval
                                        tmpDNPInterval.EventID = CStr(CUInt(dp.data))
                                    Case 43
                                        tmpDNPInterval.IntervalDate = CStr(CUInt(dp.data))
                                    Case 44
                                        tmpDNPInterval.Time = CStr(CUInt(dp.data))
                                    Case 45
                                        tmpDNPInterval.Vld = getDecimalWithDivision(CStr(CUInt(dp.data)), 10)
                                    Case 46
                                        tmpDNPInterval.VldMax = getDecimalWithDivision(CStr(CUInt(dp.data)), 10)
                                    Case 47
                                        tmpDNPInterval.VldMin = getDecimalWithDivision(CStr(CUInt(dp.data)), 10)
                                    Case 48
                                        tmpDNPInterval.Vlddmd = getDecimalWithDivision(CStr(CUInt(dp.data)), 10)
                                    Case 49
                                        tmpDNPInterval.lld = getDecimalWithDivision(CStr(CUInt(dp.data)), 10)
                                    Case 50
                                        tmpDNPInterval.lldMax = getDecimalWithDivision(CStr(CUInt(dp.data)), 10)
                                    Case 51
                                        tmpDNPInterval.lldMin = getDecimalWithDivision(CStr(CUInt(dp.data)), 10)
                                    Case 52
                                        tmpDNPInterval.llddmd = getDecimalWithDivision(CStr(CUInt(dp.data)), 10)
                                    Case 53
                                        tmpDNPInterval.PF = GetNearestHundredPF(CStr(CUInt(dp.data)))
                                    Case 54
                                        tmpDNPInterval.PFKVAmax = GetNearestHundredPF(CStr(CUInt(dp.data)))
                                    Case 55
                                        tmpDNPInterval.PFKVAmin = GetNearestHundredPF(CStr(CUInt(dp.data)))
                                    Case 56
                                        tmpDNPInterval.KWld = getDecimalWithDivision(CStr(CUInt(dp.data)), 100)
                                    Case 57
                                        tmpDNPInterval.KWldmax = getDecimalWithDivision(CStr(CUInt(dp.data)), 100)
                                    Case 58
                                        tmpDNPInterval.KWldmin = getDecimalWithDivision(CStr(CUInt(dp.data)), 100)
                                    Case 59
                                        tmpDNPInterval.KWlddmd = getDecimalWithDivision(CStr(CUInt(dp.data)), 100)
                                    Case 60
                                        tmpDNPInterval.KVARld = getDecimalWithDivision(CStr(CUInt(dp.data)), 100)
                                    Case 61
                                        tmpDNPInterval.KVARldMax = getDecimalWithDivision(CStr(CUInt(dp.data)), 100)
                                    Case 62
                                        tmpDNPInterval.KVARldMin = getDecimalWithDivision(CStr(CUInt(dp.data)), 100)
                                    Case 63
                                        tmpDNPInterval.KVARlddmd = getDecimalWithDivision(CStr(CUInt(dp.data)), 100)
                                    Case 64
                                        tmpDNPInterval.KVAld = getDecimalWithDivision(CStr(CUInt(dp.data)), 100)
                                    Case 65
                                        tmpDNPInterval.KVAldmax = getDecimalWithDivision(CStr(CUInt(dp.data)), 100)
                                    Case 66
                                        tmpDNPInterval.KVAldmin = getDecimalWithDivision(CStr(CUInt(dp.data)), 100)
                                    Case 67
                                        tmpDNPInterval.KVAlddmd = getDecimalWithDivision(CStr(CUInt(dp.data)), 100)
                                    Case 68
                                        tmpDNPInterval.TapPosition = TAPUnsignedToSigned(CStr(CUInt(dp.data)))
                                    Case 69
                                        tmpDNPInterval.TapMax = TAPUnsignedToSigned(CStr(CUInt(dp.data)))
                                    Case 70
                                        tmpDNPInterval.TapMin = TAPUnsignedToSigned(CStr(CUInt(dp.data)))
                                    Case 71
                                        tmpDNPInterval.TotalOPSHi = CStr(CUInt(dp.data))
                                    Case 72
                                        tmpDNPInterval.TotalOPSLo = CStr(CUInt(dp.data))
                                    Case 73
                                        tmpDNPInterval.Vsrc = getDecimalWithDivision(CStr(CUInt(dp.data)), 10)
                                        ' Point 73 is the last interval field and commits the row
                                        ' when an EventID was set, again formatting the time from
                                        ' the still-raw packed date before replacing the date.
                                        If (tmpDNPInterval.EventID <> "") Then
                                            tmpDNPInterval.Time = getTime(CInt(tmpDNPInterval.IntervalDate), CInt(tmpDNPInterval.Time))
                                            tmpDNPInterval.IntervalDate = getDate(CInt(tmpDNPInterval.IntervalDate))
                                            UcLogs1.IntervalLogDT.Rows.Add(tmpDNPInterval.EventID, tmpDNPInterval.IntervalDate, tmpDNPInterval.Time, tmpDNPInterval.Vld,
                                                                           tmpDNPInterval.VldMax, tmpDNPInterval.VldMin, tmpDNPInterval.Vlddmd,
                                                                           tmpDNPInterval.lld, tmpDNPInterval.lldMax, tmpDNPInterval.lldMin, tmpDNPInterval.llddmd,
                                                                           tmpDNPInterval.PF, tmpDNPInterval.PFKVAmax, tmpDNPInterval.PFKVAmin,
                                                                           tmpDNPInterval.KWld, tmpDNPInterval.KWldmax, tmpDNPInterval.KWldmin,
                                                                           tmpDNPInterval.KWlddmd,
                                                                           tmpDNPInterval.KVARld, tmpDNPInterval.KVARldMax, tmpDNPInterval.KVARldMin,
                                                                           tmpDNPInterval.KVARlddmd,
                                                                           tmpDNPInterval.KVAld, tmpDNPInterval.KVAldmax, tmpDNPInterval.KVAldmin,
                                                                           tmpDNPInterval.KVAlddmd,
                                                                           tmpDNPInterval.TapPosition, tmpDNPInterval.TapMax, tmpDNPInterval.TapMin,
                                                                           tmpDNPInterval.TotalOPSHi, tmpDNPInterval.TotalOPSLo, tmpDNPInterval.Vsrc)

                                            Invoke(updateDownloadStatusChanger, "Interval", UcLogs1.IntervalLogDT.Rows.Count)
                                        End If
                                    Case 22
                                        ' Point 22 only writes a completion entry to the log file;
                                        ' the tables are left as they are.
                                        WriteLogFile("Download complete.")
                                End Select
                            End If
                        Next
                    Catch ex As Exception
                        ' A failure in log parsing is shown here, but the "Finished" status and
                        ' the control refresh below still run.
                        DevExpress.XtraEditors.XtraMessageBox.Show("Error reading log data: " & ex.ToString())
                    End Try

                End If
                Invoke(updateStatusChanger, "Finished")
            End If
            loadControlsFromMasterCSVData(Me, False, updatedKeys)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Maps a numeric cause code to its text in causeValues; a code past the end of the array is
    ''' returned as the number itself, so 250 shows as "250" if the array is shorter.
    ''' </summary>
    Private Function getCause(ByVal index As String) As String
        If CInt(index) < causeValues.Length Then
            Return causeValues(CInt(index))
        Else
            Return index
        End If
    End Function
    ''' <summary>
    ''' Divides a numeric string by divAmount using floating division, so "1234" with 10 gives
    ''' "123.4" and with 100 gives "12.34"; non-numeric input is returned unchanged.
    ''' </summary>
    Private Function getDecimalWithDivision(ByVal val As String, ByVal divAmount As Integer) As String
        If IsNumeric(val) Then
            Return CStr(CInt(val) / divAmount)
        Else
            Return val
        End If
    End Function
    ''' <summary>
    ''' Rounds a power-factor reading to two decimals: 954 becomes 95.4, rounds to 95, then 9500 /
    ''' 10000 = 0.95, which is returned as ".95" once the leading zero is removed. Math.Round rounds
    ''' to even by default, so 9545 gives 954.5, rounds to 954 and returns "9.54".
    ''' </summary>
    Private Function GetNearestHundredPF(ByVal inputStr As String) As String
        Dim pfValue As Long = CLng(inputStr)
        Dim nearestHundred As String = CStr(Math.Round((pfValue / 10.0), 0) * 100)
        Dim resultStr As String = CStr(CLng(nearestHundred) / 10000.0)
        resultStr = resultStr.Replace("0.", ".")
        Return resultStr
    End Function
    ''' <summary>
    ''' Reads a 16-bit two's-complement value from its unsigned form: 65535 gives -1, while 32767
    ''' and anything below it stay as they are.
    ''' </summary>
    Private Function TAPUnsignedToSigned(ByVal inputStr As String) As String
        'numbers above 32767 get converted to signed integers by subtracting 65536
        Dim num As Integer = CInt(inputStr)
        If num > &H7FFF Then
            Return CStr(num - &H10000)
        End If

        Return CStr(num)
    End Function
    ''' <summary>
    ''' Converts a negative tap value back to its 16-bit unsigned form, so -10 gives 65526.
    ''' </summary>
    Private Function TAPSignedtoUnsigned(ByVal inputStr As String) As String
        'numbers that are below 0 get converted to unsiged integers
        ' by adding 65536 to the absolute value
        Dim num As Integer = CInt(inputStr)
        Dim result As String = Nothing
        If num < 0 Then
            result = CStr(&H10000 - Math.Abs(num))
        Else
        End If
        Return result
    End Function

    ''' <summary>
    ''' Builds month/day/year text from a packed 16-bit date. The day is in bits 0-4, the month
    ''' starts at bit 5 and is limited by PACKED_MONTH_MASK, and the year is in bits 9-14. For
    ''' example 18023 has day 7 and a year field of 35, which gives year 2025.
    ''' </summary>
    Private Function getDate(ByVal bits As Integer) As String
        Dim mDate As String = ""
        mDate = getMonth(bits) + "/" + getDay(bits) + "/" + getYear(bits)
        Return mDate
    End Function
    Private Function getDay(ByVal bits As Integer) As String
        ' The low five bits give days 0-31.
        Return CStr((bits) And &H1F)
    End Function
    Private Function getMonth(ByVal bits As Integer) As String
        Return CStr((bits >> 5) And PACKED_MONTH_MASK)
    End Function
    Private Function getYear(ByVal bits As Integer) As String
        ' The six year bits are offset by PACKED_FIRST_YEAR and wrapped modulo 100 into 2000-2099:
        ' field 35 gives (35+90) Mod 100 = 25, that is 2025, and field 0 gives 2090.
        Return CStr(2000 + ((((bits >> 9) And &H3F) + PACKED_FIRST_YEAR) Mod 100))
    End Function


    ''' <summary>
    ''' Builds hour:minute:second text from a packed time word plus bit 15 of the packed date. Hours
    ''' and minutes are capped at 24 and 60, and the suffix is AM below hour 12, otherwise PM. For
    ''' example timeBits 27215 (13, 18, 15) with bit 15 of the date clear gives "13:18:30 PM".
    ''' </summary>
    Private Function getTime(ByVal dateBits As Integer, ByVal timeBits As Integer) As String
        Dim mTime As String = ""
        Dim hours As Integer = Math.Min(CInt(getHour(timeBits)), 24)
        mTime = CStr(hours) + ":" + CStr(Math.Min(CInt(getMinutes(timeBits)), 60)) + ":" + CStr(Math.Min(CInt(getSeconds(dateBits, timeBits)), 60)) + CStr(IIf(hours < 12, " AM", " PM"))
        Return mTime
    End Function
    Private Function getHour(ByVal bits As Integer) As String
        ' Hours are in bits 11-15, so 27215 >> 11 = 13.
        Return CStr((bits >> 11) And &H1F)
    End Function
    Private Function getMinutes(ByVal bits As Integer) As String
        ' Minutes are in bits 5-10: 27215 >> 5 = 850, and 850 And 63 = 18.
        Return CStr((bits >> 5) And &H3F)
    End Function
    Private Function getSeconds(ByVal dateBits As Integer, ByVal timeBits As Integer) As String
        ' The time word stores seconds halved in bits 0-4, so doubling restores the even part and
        ' bit 15 of the date adds the odd second: field 15 with that bit set gives 31.
        Dim mSeconds As String = CStr(((timeBits And &H1F) << 1) + ((dateBits >> &HF) And &H1))
        If mSeconds.Length > 2 Then
            mSeconds = mSeconds.Substring(0, 2)
        End If
        Return mSeconds
    End Function
End Class
