Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

''' <summary>
''' Log download to a CSV file, clearing the logs, and the download time-out. The folder
''' dialog of Download is left out: the tests set the folder and run what the button runs after it.
''' </summary>
Public Class LogTests

    ''' <summary>
    ''' Sets the folder the dialog would have returned, then runs the same steps as the button: the
    ''' read handler with the download button as sender, then DisableLogs, so the button is expected
    ''' disabled until the download ends.
    ''' </summary>
    Private Shared Sub StartDownload(h As Harness, folder As String)
        h.Dash.UcLogs1.SelectedLogFileLoc = folder
        h.Dash.CmdRead_Click(h.Dash.UcLogs1.CmdDownloadLogs, EventArgs.Empty)
        h.Dash.UcLogs1.DisableLogs()
    End Sub

    <Fact>
    Public Sub DownloadWritesEventsAndIntervalsThenClearsEmptyTheLogs()
        ' The seeded points 1,2=1205 and 1,11=954 reappear in the downloaded event row as 120.5
        ' and .95.
        Using h As New Harness({"1,2=1205", "1,11=954"})
            h.ConnectNetwork()
            ' One raise followed by a meter read leaves one event and one interval for the refresh
            ' to count.
            h.Click(h.Dash.UcPseudoManual1.CMDRaise)
            h.Click(h.Dash.UcMeterMain.CmdRead)
            h.Click(h.Dash.UcLogs1.CMDRefresh)
            Assert.Equal("1", h.Dash.UcLogs1.txtEventsAvail.Text)
            Assert.Equal("1", h.Dash.UcLogs1.txtIntervalsAvail.Text)

            ' A fresh folder for each run keeps the Single() on the file pattern below from seeing
            ' files of earlier runs.
            Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
            Directory.CreateDirectory(folder)
            StartDownload(h, folder)
            Assert.False(h.Dash.UcLogs1.CmdDownloadLogs.Enabled)
            ' The download finishes in the background, and the button is expected back once the
            ' completion message is posted.
            Assert.True(Harness.WaitFor(Function() h.Messages.Contains("Download complete.")))
            Assert.True(h.Dash.UcLogs1.CmdDownloadLogs.Enabled)
            Dim lines As String() = File.ReadAllLines(Directory.GetFiles(folder, "Mj5_*_log.csv").Single())
            ' The CSV has a fixed layout, with the event row at index 5 and the interval row at
            ' index 9.
            Dim eventRow As String = lines(5)
            Assert.Matches("^1,\d+/\d+/20\d\d,\d+:\d+:\d+ [AP]M,Tap RaiseN,120.5,0,.95,0,0,0,1,0$", eventRow)
            Assert.StartsWith("1,", lines(9))
            Assert.Contains(",120.5,", lines(9))

            h.Click(h.Dash.UcLogs1.CmdClearEvtLogs)
            h.Click(h.Dash.UcLogs1.CmdClearIntrvlLog)
            h.Click(h.Dash.UcLogs1.CMDRefresh)
            Assert.Equal("0", h.Dash.UcLogs1.txtEventsAvail.Text)
            Assert.Equal("0", h.Dash.UcLogs1.txtIntervalsAvail.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DownloadTimesOutWhenTheDeviceDoesNotAnswer()
        ' A device that confirms the connection and then stays silent.
        Dim silent As New TcpListener(IPAddress.Loopback, 0)
        ' Port 0 lets the system choose a free port, which is read back from LocalEndpoint when
        ' connecting.
        silent.Start()
        Dim quiet As New Thread(Sub()
                                    Using c As TcpClient = silent.AcceptTcpClient()
                                        Dim buffer(255) As Byte
                                        c.GetStream().Read(buffer, 0, 6)
                                        ' The fake device answers the 6-byte request with {3, 0,
                                        ' 253}, whose bytes sum to 256, or 0 mod 256 as the
                                        ' checksum needs, and then only drains input without
                                        ' replying.
                                        c.GetStream().Write({3, 0, 253}, 0, 3)
                                        While c.GetStream().Read(buffer, 0, buffer.Length) > 0
                                        End While
                                    End Using
                                End Sub)
        quiet.IsBackground = True
        quiet.Start()
        Using h As New Harness()
            h.ConnectNetwork(CType(silent.LocalEndpoint, IPEndPoint).Port)
            StartDownload(h, Path.GetTempPath())
            ' The time-out counts seconds; start near its end rather than wait the whole 30 s.
            h.Dash.UcLogs1.downloadTimeoutTicks = 28
            ' Checked at once so that the later message is shown to come from the time-out.
            Assert.False(h.Messages.Contains("Log download timed out."))
            ' 8000 ms covers the two seconds left after starting at 28, with margin.
            Assert.True(Harness.WaitFor(Function() h.Messages.Contains("Log download timed out."), 8000))
            Assert.True(h.Dash.UcLogs1.CmdDownloadLogs.Enabled)
        End Using
        silent.Stop()
    End Sub
End Class
