''' <summary>
''' The device messages as FrmDash builds and reads them (DNP_MSG_TYPE, readData).
''' </summary>
Public Class MessageTests

    ''' <summary>
    ''' Builds a reply the way readData takes it: length, READ, data type, then for each point its
    ''' index, number and value as a big-endian 16-bit word; for 9, 1, 32767 the point bytes are 9,
    ''' 1, 127, 255.
    ''' </summary>
    Private Shared Function Reply(dataType As MJEDATATYPE, ParamArray points As Integer()) As Byte()
        Dim m As New List(Of Byte) From {0, COMMANDTYPE.READ, dataType}
        For i As Integer = 0 To points.Length - 1 Step 3
            m.AddRange({CByte(points(i)), CByte(points(i + 1)), CByte(points(i + 2) >> 8), CByte(points(i + 2) And &HFF)})
        Next
        ' The length byte counts every byte, including the checksum appended next, so 3 header
        ' bytes plus one point gives 8.
        m(0) = CByte(m.Count + 1)
        ' Mod binds tighter than minus, so this is (256 - sum Mod 256) Mod 256; a sum of 300 gives
        ' 212, and a sum already divisible by 256 gives 0 rather than 256.
        m.Add(CByte((256 - m.Sum(Function(b) CInt(b)) Mod 256) Mod 256))
        Return m.ToArray()
    End Function

    <Fact>
    Public Sub WritePacketOfAPanelParsesBackToItsPoints()
        Using h As New Harness()
            Harness.FindTagged(h.Dash.UCConfig, "10,5").Text = "2400"
            Harness.FindTagged(h.Dash.UCConfig, "10,120").Text = "7"
            Dim expected As New List(Of DNP_Data_Struct)
            h.Dash.loadValuesfromControls(h.Dash, expected, "1", False)
            Dim packet As Byte() = DNP_MSG_TYPE.createOutgoingPacket("1", h.Dash, COMMANDTYPE.WRITE)
            Assert.Equal(packet.Length, CInt(packet(0)))
            Assert.Equal(0, packet.Sum(Function(b) CInt(b)) Mod 256)
            Dim parsed As DNP_MSG_TYPE = DNP_MSG_TYPE.DNPFromBytes(packet)
            Assert.Equal(MJEDATATYPE.CONFIG_SETTING, parsed.DNP_DATA_TYPE)
            ' Parsing the written packet must give back exactly the points loadValuesfromControls
            ' read from the panel.
            Assert.Equal(expected, DNP_MSG_TYPE.DataPointsFromDataBytes(parsed.data))
            Assert.Contains(New DNP_Data_Struct(10, 5, 2400), expected)
            ' A negative value of a scaled point is sent as the 16-bit word of value times scale.
            h.Dash.UcReg.TEFwdCompR.Text = "-2.5"
            Dim regulator As New List(Of DNP_Data_Struct)
            h.Dash.loadValuesfromControls(h.Dash.UcReg, regulator, "3", False)
            ' -2.5 at a scale of 10 is -25, sent as 65536 - 25 = 65511.
            Assert.Contains(New DNP_Data_Struct(2, 22, 65511), regulator)
        End Using
    End Sub

    <Fact>
    Public Sub ReadPacketsAskForTheMenuTheOnePointOrTheLogs()
        Using h As New Harness()
            Dim menu As Byte() = DNP_MSG_TYPE.createOutgoingPacket("3", h.Dash, COMMANDTYPE.READ)
            ' A menu read carries only point addresses: 3 header bytes, 2 bytes (index, number)
            ' for each menu point, and 1 checksum byte.
            Assert.Equal(4 + 2 * h.Dash.masterItems.Where(Function(i) i.menu_type = "3").Count(), menu.Length)
            Assert.Equal(MJEDATATYPE.REGULATOR_SETTING, CType(menu(2), MJEDATATYPE))
            ' A braced point string reads that one point alone, here index 1 and number 58, in a
            ' six-byte packet.
            Assert.Equal(New Byte() {6, COMMANDTYPE.READ, MJEDATATYPE.TAP_OPER_COMMAND, 1, 58, 173},
                         DNP_MSG_TYPE.createOutgoingPacket("{14,1,58}", h.Dash, COMMANDTYPE.READ))
            Dim logs As Byte() = DNP_MSG_TYPE.createOutgoingPacket("600", h.Dash, COMMANDTYPE.READ)
            Assert.Equal(New Byte() {4, COMMANDTYPE.READ, MJEDATATYPE.READ_LOG}, logs.Take(3).ToArray())
            ' A log read has no point bytes, so the parsed data stays Nothing.
            Assert.Null(DNP_MSG_TYPE.DNPFromBytes(logs).data)
            ' Sync Date/Time sends the six clock points alone.
            h.Dash.UCAdvConfig.txtPCDate.Text = "12/15/2026"
            h.Dash.UCAdvConfig.txtPCTime.Text = "13:05:09"
            Dim sync As DNP_MSG_TYPE = DNP_MSG_TYPE.DNPFromBytes(DNP_MSG_TYPE.createOutgoingPacket("500", h.Dash, COMMANDTYPE.WRITE))
            Assert.Equal(MJEDATATYPE.ADV_CONFIG_SETTING, sync.DNP_DATA_TYPE)
            ' The points hold seconds 9, minutes 5, hour 13, day 15, month 12 and year 2026 from
            ' the text boxes; sorting the strings makes the check independent of packet order.
            Assert.Equal({"10,231=9", "10,232=5", "10,233=13", "10,234=15", "10,235=12", "10,236=2026"},
                         DNP_MSG_TYPE.DataPointsFromDataBytes(sync.data).Select(Function(p) p.point_Index & "," & p.point_No & "=" & p.data).OrderBy(Function(s) s).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ReplyForTwoPointsUpdatesTheirControls()
        Using h As New Harness()
            ' 1205 at point 1,2 shows as 120.5, and 65535 at point 9,1 shows as -1, so that word
            ' is read as signed; 32767 is the largest value that stays positive.
            h.Dash.readData(Reply(MJEDATATYPE.METERING_DATA_NOTIFY, 1, 2, 1205, 9, 1, 65535))
            Assert.Equal("120.5", h.Dash.UcMeterMain.txtVld.Text)
            Assert.Equal("-1", h.Dash.UcCountersMain.TETapPosition.Text)
            h.Dash.readData(Reply(MJEDATATYPE.METERING_DATA_NOTIFY, 9, 1, 32767))
            Assert.Equal("32767", h.Dash.UcCountersMain.TETapPosition.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LogReplyWithOneEventAddsADecodedRow()
        Using h As New Harness()
            h.Dash.readData(Reply(MJEDATATYPE.READ_LOG, 11, 19, 0))
            ' Points 11,7 to 11,18 fill one row: 5 is the number, 11,8 and 11,9 give the date and
            ' time, 3 gives Tap RaiseN, and the scaled words give 120.5, 8.7, .95, 123.45, 2.5,
            ' 99.99, -1 (from 65535) and 119 (from 1190).
            h.Dash.readData(Reply(MJEDATATYPE.READ_LOG, 11, 7, 5, 11, 8, 6703 Or &H8000, 11, 9, 29655, 11, 10, 3, 11, 11, 1205, 11, 12, 87,
                                  11, 13, 954, 11, 14, 12345, 11, 15, 250, 11, 16, 9999, 11, 17, 65535, 11, 18, 1190))
            Dim row As DataRow = h.Dash.UcLogs1.eventLogDT.Rows.Cast(Of DataRow)().Single()
            Assert.Equal({"5", "1/15/2003", "14:30:47 PM", "Tap RaiseN", "120.5", "8.7", ".95", "123.45", "2.5", "99.99", "-1", "119"}, row.ItemArray.Select(Function(o) CStr(o)).ToArray())
            Assert.Equal("1", h.Dash.UcLogs1.txtEventsDldQty.Text)
        End Using
    End Sub
End Class
