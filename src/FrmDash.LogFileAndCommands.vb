' Exports the device's event and interval logs to a CSV file and sends read or write command
' packets to the device on a background thread. WriteLogFile writes a header block, then the event
' rows, then the interval rows, using clean to turn empty cells into empty text and getOPS to
' rebuild the operations count from two columns. Both tables are cleared only after the file is
' written. The button handlers set the shared fields selectedWriteType and currCommandType and
' then start a thread running writeData, which reads those fields, so they must be set before the
' thread starts.
Imports System.IO.Ports

Imports System.IO
Imports System.Threading
Imports DevExpress.XtraEditors

Partial Public Class FrmDash
    Inherits DevExpress.XtraEditors.XtraForm

    Private Const PACKED_MONTH_MASK As Integer = &HF


    ''' <summary>
    ''' The message is shown only after a successful export; any exception shows the error text
    ''' instead.
    ''' </summary>
    Public Sub WriteLogFile(ByVal message As String)
        Try
            ' The name follows Mj5_<weekday, 3 letters>_<short month>_<day>_<year>_<long
            ' time>_log.csv. The leading backslash joins it to SelectedLogFileLoc. The time format
            ' follows the PC culture, so it may contain colons and spaces.
            UcLogs1.currentFileName = "\Mj5_" & DateTime.Today.DayOfWeek.ToString.Substring(0, 3) & "_" & MonthName(DateTime.Today.Month, True) & "_" & DateTime.Today.Day & "_" & DateTime.Today.Year & "_" & DateTime.Now.ToLongTimeString & "_log.csv"
            ' Colons are not allowed in Windows file names, so they and the spaces are turned into
            ' underscores before the file is created.
            UcLogs1.currentFileName = UcLogs1.currentFileName.Replace(":", "_")
            UcLogs1.currentFileName = UcLogs1.currentFileName.Replace(" ", "_")

            ' The array has 5 rows and 12 columns (indexes 0..4 and 0..11). Cells left unset are
            ' Nothing, which clean writes as empty, so every header row still has exactly 12
            ' fields.
            Dim arr2D(4, 12 - 1) As String

            ' Despite its label, this cell holds the generated file name, not a date.
            arr2D(0, 0) = "Current PC Date:" & UcLogs1.currentFileName
            arr2D(1, 0) = "Panel Date:"
            ' The panel date and time here are read from the PC clock at export time.
            arr2D(1, 1) = DateTime.Now.ToString("MM/dd/yyyy")
            arr2D(1, 2) = "Panel Time:"
            arr2D(1, 3) = DateTime.Now.ToString("H:mm:ss")

            arr2D(2, 0) = "Auto Adjust Time/Date Enabled"
            arr2D(3, 0) = "Event Log"
            arr2D(4, 0) = "ID"
            arr2D(4, 1) = "Date"
            arr2D(4, 2) = "Time"
            arr2D(4, 3) = "Cause"
            arr2D(4, 4) = "Vload"
            arr2D(4, 5) = "lload"
            arr2D(4, 6) = "PF"
            arr2D(4, 7) = "KWld"
            arr2D(4, 8) = "KVAR"
            arr2D(4, 9) = "KVA"
            arr2D(4, 10) = "Tap Position"
            arr2D(4, 11) = "Vsrc"


            'Write the header line.

            Dim tw = New StreamWriter(UcLogs1.SelectedLogFileLoc & UcLogs1.currentFileName)

            ' write into the file:
            For i = 0 To arr2D.GetLength(0) - 1

                ' Each array row becomes one CSV line of 12 fields with 11 commas.
                tw.WriteLine(clean(arr2D(i, 0)) & "," & clean(arr2D(i, 1)) & "," & clean(arr2D(i, 2)) & "," & clean(arr2D(i, 3)) & "," & clean(arr2D(i, 4)) & "," & clean(arr2D(i, 5)) & "," & clean(arr2D(i, 6)) & "," & clean(arr2D(i, 7)) & "," & clean(arr2D(i, 8)) & "," & clean(arr2D(i, 9)) & "," & clean(arr2D(i, 10)) & "," & clean(arr2D(i, 11)))
            Next

            ' Only columns 0..11 of each event row are written. A table with fewer columns throws
            ' here, and the outer Catch reports the error.
            For i = 0 To UcLogs1.eventLogDT.Rows.Count - 1
                tw.WriteLine(clean(UcLogs1.eventLogDT.Rows(i)(0)) & "," & clean(UcLogs1.eventLogDT.Rows(i)(1)) & "," & clean(UcLogs1.eventLogDT.Rows(i)(2)) & "," & clean(UcLogs1.eventLogDT.Rows(i)(3)) & "," & clean(UcLogs1.eventLogDT.Rows(i)(4)) & "," & clean(UcLogs1.eventLogDT.Rows(i)(5)) & "," & clean(UcLogs1.eventLogDT.Rows(i)(6)) & "," & clean(UcLogs1.eventLogDT.Rows(i)(7)) & "," & clean(UcLogs1.eventLogDT.Rows(i)(8)) & "," & clean(UcLogs1.eventLogDT.Rows(i)(9)) & "," & clean(UcLogs1.eventLogDT.Rows(i)(10)) & "," & clean(UcLogs1.eventLogDT.Rows(i)(11)))
            Next

            ' A line of empty fields separates the event section from the interval section.
            tw.WriteLine(",,,,,,,,,,,,,")
            tw.WriteLine("Interval LOG,,,,,,,,,,,,,")

            ' The array has 32 slots, but only indexes 0..30 are filled and written, so the
            ' interval header has 31 columns.
            Dim header(31) As String

            header(0) = "ID"
            header(1) = "Date"
            header(2) = "Time"
            header(3) = "VL"
            header(4) = "VLmax"
            header(5) = "VLmin"
            header(6) = "VLdmd"
            header(7) = "ILd"
            header(8) = "ILmax"
            header(9) = "ILmin"
            header(10) = "ILdmd"
            header(11) = "PF"
            header(12) = "PF@KVAmax"
            header(13) = "PF@KVAmin"
            header(14) = "KW"
            header(15) = "KWmax"
            header(16) = "KWmin"
            header(17) = "KWdmd"
            header(18) = "KVAR"
            header(19) = "KVARmax"
            header(20) = "KVARmin"
            header(21) = "KVARdmd"
            header(22) = "KVA"
            header(23) = "KVAmax"
            header(24) = "KVAmin"
            header(25) = "KVAdmd"
            header(26) = "Tap"
            header(27) = "Tapmax"
            header(28) = "Tapmin"
            header(29) = "Ops"
            header(30) = "Vsrc"

            tw.WriteLine(clean(header(0)) & "," & clean(header(1)) & "," & clean(header(2)) & "," & clean(header(3)) & "," & clean(header(4)) & "," & clean(header(5)) & "," & clean(header(6)) & "," & clean(header(7)) & "," & clean(header(8)) & "," & clean(header(9)) & "," & clean(header(10)) & "," & clean(header(11)) & "," & clean(header(12)) & "," & clean(header(13)) & "," & clean(header(14)) & "," & clean(header(15)) & "," & clean(header(16)) & "," & clean(header(17)) & "," & clean(header(18)) & "," & clean(header(19)) & "," & clean(header(20)) & "," & clean(header(21)) & "," & clean(header(22)) & "," & clean(header(23)) & "," & clean(header(24)) & "," & clean(header(25)) & "," & clean(header(26)) & "," & clean(header(27)) & "," & clean(header(28)) & "," & clean(header(29)) & "," & clean(header(30)))

            ' Columns 0..28 are written directly and columns 29 and 30 are skipped. In their place
            ' the Ops value is built from the TotalOPSHi and TotalOPSLo columns, and then column
            ' 31 is written under Vsrc, so each line lines up with the 31 header columns.
            For i = 0 To UcLogs1.IntervalLogDT.Rows.Count - 1
                tw.WriteLine(clean(UcLogs1.IntervalLogDT.Rows(i)(0)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(1)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(2)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(3)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(4)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(5)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(6)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(7)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(8)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(9)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(10)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(11)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(12)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(13)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(14)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(15)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(16)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(17)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(18)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(19)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(20)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(21)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(22)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(23)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(24)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(25)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(26)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(27)) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(28)) _
                    & "," & clean(getOPS(CStr(UcLogs1.IntervalLogDT.Rows(i)("TotalOPSHi")), CStr(UcLogs1.IntervalLogDT.Rows(i)("TotalOPSLo")))) _
                    & "," & clean(UcLogs1.IntervalLogDT.Rows(i)(31)))
            Next

            ' Closing flushes the buffered lines to disk before the source tables are cleared
            ' below.
            tw.Close() ' close the file
            tw.Dispose()

            ' Clear out this data.  It would be nice to have a function in the logs user-control to do this.
            UcLogs1.eventLogDT.Rows.Clear()
            ' Clearing happens only after every line is written. If an earlier step throws,
            ' control jumps to the Catch and the rows are kept.
            UcLogs1.IntervalLogDT.Rows.Clear()
            UcLogs1.EnableLogs()

            XtraMessageBox.Show(message)
        Catch ex As Exception
            XtraMessageBox.Show("Error writing log file: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Joins two halves into one count as hi * 65536 + lo. For example, high "2" and low "100" give
    ''' 2 * 65536 + 100 = 131172. Text that does not parse, negative values, or a product beyond the
    ''' UInt32 range throw; the error is shown and "0" is returned.
    ''' </summary>
    Private Function getOPS(ByVal highValue As String, ByVal lowValue As String) As String
        Dim ret As String = "0"
        Try
            Dim hi As UInt32 = CType(highValue, Integer)
            Dim lo As UInt32 = CType(lowValue, Integer)

            Dim highTemp As UInt32 = CType(hi * 65536, UInt32)

            ret = CType(highTemp + lo, String)
        Catch ex As Exception
            XtraMessageBox.Show("Error in getOPS: high=" & highValue & ",low=" & lowValue)
        End Try
        Return ret
    End Function

    ''' <summary>
    ''' DBNull and Nothing both become an empty string. Any other value goes through VB string
    ''' conversion, so numbers and dates appear in their default text form.
    ''' </summary>
    Private Function clean(ByVal text As Object) As String
        Dim ret As String = ""

        If text Is DBNull.Value Then
            text = ""
        End If

        If Not text Is Nothing Then
            ret = CType(text, String)
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Puts "Finished" on the status display, whatever result code is passed.
    ''' </summary>
    Private Sub writeCompleted(ByVal result As Integer)

        SetStatus("Finished")

    End Sub


    ''' <summary>
    ''' The button's Tag chooses the packet group. Both shared fields are assigned before the thread
    ''' starts because writeData reads them on that thread.
    ''' </summary>
    Public Sub CmdWrite_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdWrite.Click
        selectedWriteType = CStr(CType(sender, SimpleButton).Tag)
        currCommandType = COMMANDTYPE.WRITE
        Dim thrd As New System.Threading.Thread(AddressOf writeData)

        thrd.Start()

    End Sub

    Public Sub CmdRead_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdRead.Click
        writeRead(CStr(CType(sender, SimpleButton).Tag))
    End Sub

    ''' <summary>
    ''' Lets code start a read for a given tag without a button click. It follows the same steps as
    ''' a write, with the command type set to READ.
    ''' </summary>
    Public Sub writeRead(ByVal tagID As String)
        selectedWriteType = tagID
        currCommandType = COMMANDTYPE.READ

        Dim thrd As New System.Threading.Thread(AddressOf writeData)

        thrd.Start()
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so status updates go through Invoke to the form's thread. isWriting
    ''' stays set while the packets are handed to the transport.
    ''' </summary>
    Private Sub writeData()
        Try
            serUtil.rd.isWriting = True

            Invoke(updateStatusChanger, "Gathering data")
            Dim packetList As New List(Of Byte())
            ' Tag "0" sends the full set of 11 packets in this fixed order: 1, 2, 3, 4, 5, 8, 9,
            ' 10, 7, 11, 12. Any other tag sends a single packet built from that tag.
            If selectedWriteType = "0" Then
                packetList.Add(DNP_MSG_TYPE.createOutgoingPacket("1", Me, currCommandType))
                packetList.Add(DNP_MSG_TYPE.createOutgoingPacket("2", Me, currCommandType))
                packetList.Add(DNP_MSG_TYPE.createOutgoingPacket("3", Me, currCommandType))
                packetList.Add(DNP_MSG_TYPE.createOutgoingPacket("4", Me, currCommandType))
                packetList.Add(DNP_MSG_TYPE.createOutgoingPacket("5", Me, currCommandType))
                packetList.Add(DNP_MSG_TYPE.createOutgoingPacket("8", Me, currCommandType))
                packetList.Add(DNP_MSG_TYPE.createOutgoingPacket("9", Me, currCommandType))
                packetList.Add(DNP_MSG_TYPE.createOutgoingPacket("10", Me, currCommandType))
                packetList.Add(DNP_MSG_TYPE.createOutgoingPacket("7", Me, currCommandType))
                packetList.Add(DNP_MSG_TYPE.createOutgoingPacket("11", Me, currCommandType))
                packetList.Add(DNP_MSG_TYPE.createOutgoingPacket("12", Me, currCommandType))
            ElseIf selectedWriteType = "600" Then
                packetList.Add(DNP_MSG_TYPE.createOutgoingPacket("600", Me, currCommandType))
            ElseIf selectedWriteType = "500" Then
                packetList.Add(DNP_MSG_TYPE.createOutgoingPacket("500", Me, currCommandType))
            Else
                packetList.Add(DNP_MSG_TYPE.createOutgoingPacket(selectedWriteType, Me, currCommandType))
            End If
            Dim packetCount As Integer = packetList.Count

            ' The second argument is True only for the final packet. With 11 packets only index 10
            ' is flagged, and with a single packet that one is flagged.
            For i = 0 To packetCount - 1
                ' isNetwork chooses the network link over the serial port for every packet in the
                ' batch.
                If Not isNetwork Then
                    serUtil.WriteToPort(packetList(i), i = packetList.Count - 1, "")
                Else
                    netUtil.WriteToPort(packetList(i), i = packetList.Count - 1, "")
                End If

            Next
            serUtil.rd.isWriting = False
            ' The status text reflects the command type set by the handler that started this
            ' thread.
            If currCommandType = COMMANDTYPE.READ Then
                Invoke(updateStatusChanger, "sending read command")
            Else
                Invoke(updateStatusChanger, "sending data")
            End If


        Catch ex As Exception
            MsgBox("Error sending all data: " & ex.ToString)
        End Try
    End Sub

End Class
