''' <summary>
''' Connect, read and disconnect over the network and over the serial link.
''' </summary>
Public Class LinkTests

    <Fact>
    Public Sub NetworkConnectReadsConfigAndDisconnects()
        ' The device starts with 10,5 = 2400 and 10,120 = 3, and a Config read is expected to show
        ' both unchanged.
        Using h As New Harness({"10,5=2400", "10,120=3"})
            h.ConnectNetwork()
            Assert.Equal(Color.LimeGreen, h.Dash.PEStatus.BackColor)
            Assert.True(h.Dash.UCConfig.CmdRead.Enabled)
            h.Click(h.Dash.UCConfig.CmdRead)
            Assert.Equal("2400", Harness.FindTagged(h.Dash.UCConfig, "10,5").Text)
            Assert.Equal("3", Harness.FindTagged(h.Dash.UCConfig, "10,120").Text)
            ' Connect pressed while connected disconnects: the status goes gray and group reads
            ' are disabled.
            h.Dash.CmdConnect.PerformClick()
            Assert.Equal("Disconnected", h.Dash.LblStatus.Text)
            Assert.Equal(Color.Gray, h.Dash.PEStatus.BackColor)
            Assert.False(h.Dash.UCConfig.CmdRead.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AValueWrittenReadsBackAfterTheProgramRestarts()
        Using h As New Harness()
            h.ConnectNetwork()
            h.Click(h.Dash.UCConfig.CmdRead)
            Harness.FindTagged(h.Dash.UCConfig, "10,5").Text = "2700"
            h.Click(h.Dash.UCConfig.CmdWrite)
            h.Dash.Close()
            ' A new FrmDash stands in for a restart. The device process keeps running, so it still
            ' holds 2700.
            h.Dash = New FrmDash()
            h.Dash.Show()
            h.ConnectNetwork()
            ' Before any read, the new window shows 1500 rather than the device's 2700.
            Assert.Equal("1500", Harness.FindTagged(h.Dash.UCConfig, "10,5").Text)
            ' This read is not waited on for "Finished"; the field is polled until it shows 2700.
            h.Click(h.Dash.UCConfig.CmdRead, False)
            Assert.True(Harness.WaitFor(Function() Harness.FindTagged(h.Dash.UCConfig, "10,5").Text = "2700"))
        End Using
    End Sub

    <Fact>
    Public Sub NetworkConnectFailsWhereNothingListensAndOnABadAddressOrPort()
        Using h As New Harness()
            h.Dash.NetworkToolStripMenuItem.PerformClick()
            h.Dash.txtIPAddress.Text = "127.0.0.1"
            ' FreePort's listener was just stopped, so nothing answers on that port.
            h.Dash.txtPort.Text = CStr(Harness.FreePort())
            h.Dash.CmdConnect.PerformClick()
            Assert.Equal("Connection failed", h.Dash.LblStatus.Text)
            Assert.Equal("Connect", h.Dash.CmdConnect.Text)

            h.Dash.txtIPAddress.Text = "127.0.0.x"
            h.Dash.txtPort.Text = CStr(h.Port)
            h.Dash.CmdConnect.PerformClick()
            ' The message box text is captured by the harness timer, which closes the box so
            ' PerformClick returns.
            Assert.Contains("Invalid IPAddress.", h.Messages)
            Assert.Equal("Connection failed", h.Dash.LblStatus.Text)

            h.Dash.txtIPAddress.Text = "127.0.0.1"
            h.Dash.txtPort.Text = "x"
            h.Dash.CmdConnect.PerformClick()
            Assert.Contains("Invalid port.", h.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub SerialConnectReadsConfigThroughTheDriver()
        ' Picks a name from /dev/ttyS70 to /dev/ttyS89, since Next(20) gives 0 to 19.
        Dim port As String = "/dev/ttyS" & (70 + New Random().Next(20))
        ' Harness starts socat, which links the pty at this name to the device's TCP port, and
        ' waits for the link to appear before the window lists ports.
        Using h As New Harness({"10,5=3300"}, port)
            h.Dash.SerialToolStripMenuItem.PerformClick()
            Assert.Contains(port, Enumerable.Range(0, h.Dash.CBEComPort.Properties.Items.Count).Select(Function(i) CStr(h.Dash.CBEComPort.Properties.Items(i))))
            h.Dash.CBEComPort.Text = port
            h.Dash.CmdConnect.PerformClick()
            Assert.Equal("Connected", h.Dash.LblStatus.Text)
            h.Click(h.Dash.UCConfig.CmdRead)
            Assert.Equal("3300", Harness.FindTagged(h.Dash.UCConfig, "10,5").Text)
            h.Click(h.Dash.UCConfig.CmdWrite)
            ' The line goes away: the driver sends nothing, and that must be reported.
            h.socat.Kill()
            h.socat.WaitForExit()
            ' No wait for "Finished" here; instead it waits up to 30 s for the status to show the
            ' read command being sent.
            h.Click(h.Dash.UCConfig.CmdRead, False)
            Assert.True(h.WaitStatus("sending read command", 30000))
            Assert.Contains("Error sending data", h.Messages)
            h.Dash.CmdConnect.PerformClick()
            Assert.Equal("Disconnected", h.Dash.LblStatus.Text)
        End Using
    End Sub
End Class
