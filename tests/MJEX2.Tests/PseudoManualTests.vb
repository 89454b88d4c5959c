''' <summary>
''' The pseudo-manual tap commands, seen on the Counters panel.
''' </summary>
Public Class PseudoManualTests

    <Fact>
    Public Sub RaiseLowerAndDragHandResetMoveTheTap()
        Using h As New Harness()
            h.ConnectNetwork()
            Dim pm As UCPseudoManual = h.Dash.UcPseudoManual1
            h.Click(pm.CMDRaise)
            h.Click(pm.CMDRaise)
            h.Click(pm.CMDLower)
            h.Click(pm.CMDLower)
            h.Click(pm.CMDLower)
            ' After two raises and three lowers the tap sits at -1, while the two counters hold 2
            ' and -1, the highest and lowest positions reached; a read is needed before the panel
            ' shows them.
            h.Click(h.Dash.UcCountersMain.CmdRead)
            Assert.Equal("-1", h.Dash.UcCountersMain.TETapPosition.Text)
            Assert.Equal("2", h.Dash.UcCountersMain.TextEdit12.Text)
            Assert.Equal("-1", h.Dash.UcCountersMain.TextEdit13.Text)
            ' Drag-hand reset sets both counters to the current position, -1.
            h.Click(pm.CMDDragHandReset)
            h.Click(h.Dash.UcCountersMain.CmdRead)
            Assert.Equal("-1", h.Dash.UcCountersMain.TextEdit12.Text)
            Assert.Equal("-1", h.Dash.UcCountersMain.TextEdit13.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AutoInhibitAndRemoteLocalWriteOnlyTheirPoint()
        Using h As New Harness()
            h.ConnectNetwork()
            Dim pm As UCPseudoManual = h.Dash.UcPseudoManual1
            pm.CBEAutoInhib.Text = "On"
            pm.CBERemoteLocal.Text = "Local"
            Dim packet As Byte() = DNP_MSG_TYPE.createOutgoingPacket(CStr(pm.CmdWriteRemoteLocal.Tag), h.Dash, COMMANDTYPE.WRITE)
            ' Only point 1,61 is written: the 8 bytes are 3 header bytes, one point and the
            ' checksum, with Local sent as the word 0, 1.
            Assert.Equal(New Byte() {8, COMMANDTYPE.WRITE, MJEDATATYPE.TAP_OPER_COMMAND, 1, 61, 0, 1}, packet.Take(7).ToArray())
            h.Click(pm.CmdWriteAutoInhib)
            h.Click(pm.CmdWriteRemoteLocal)
            ' The combos are changed without writing, so a refresh that shows On and Local again
            ' shows that the earlier writes were kept.
            pm.CBEAutoInhib.Text = "Off"
            pm.CBERemoteLocal.Text = "Remote"
            h.Click(pm.CmdRefreshMode)
            Assert.Equal("On", pm.CBEAutoInhib.Text)
            Assert.Equal("Local", pm.CBERemoteLocal.Text)
        End Using
    End Sub
End Class
