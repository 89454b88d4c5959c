Imports System.Reflection

''' <summary>
''' Auto refresh, saving and selecting the config file, About, and Exit.
''' </summary>
Public Class AppTests

    ''' <summary>
    ''' Device starts with points 1,2 = 1205, 9,1 = 3 and 3,4 = 1187, and the wait below expects
    ''' 120.5, 3 and 118.7 on screen: the meter and demand fields show the raw value divided by ten,
    ''' while the tap position shows it as stored.
    ''' </summary>
    <Fact>
    Public Sub AutoRefreshReadsCountersMeterAndDemandUntilUnticked()
        Using h As New Harness({"1,2=1205", "9,1=3", "3,4=1187"})
            h.ConnectNetwork()
            Dim common As UCCommonControls = h.Dash.UcCommonControls1
            common.CBERefreshRate.Text = "2"
            common.ChkAutoRefresh.Checked = True
            ' WaitFor calls DoEvents every 10 ms, so the refresh timer's ticks run while it polls.
            ' All three screens must match within 10 s.
            Assert.True(Harness.WaitFor(Function() h.Dash.UcMeterMain.txtVld.Text = "120.5" AndAlso h.Dash.UcCountersMain.TETapPosition.Text = "3" AndAlso
                                            Harness.FindTagged(h.Dash.UCFwdReverseDemand, "3,4").Text = "118.7", 10000))
            common.ChkAutoRefresh.Checked = False
            ' Unticking must drop the timer itself, not just stop it, so the field is expected to
            ' be Nothing.
            Assert.Null(common.refreshTimer)
            ' A tick under way finishes its three reads (about 2 s); no tick comes after it.
            Harness.Pump(3000)
            ' Clearing the field once the last tick has settled acts as a marker. Any later tick
            ' would put 120.5 back within the next 4.5 s.
            h.Dash.UcMeterMain.txtVld.Text = ""
            Harness.Pump(4500)
            Assert.Equal("", h.Dash.UcMeterMain.txtVld.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveConfigWritesScreenValuesAndSelectConfigFileLoadsThem()
        Using h As New Harness()
            ' A fresh GUID name keeps runs from reading each other's saved file.
            Dim saved As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".csv")
            Dim field As Control = Harness.FindTagged(h.Dash.UCConfig, "10,5")
            Dim combo As Control = Harness.FindTagged(h.Dash.UcComm, "2,40")
            field.Text = "2500"
            combo.Text = "9600"
            ' OnDialog fires once, on the next modal form that is not a message box (here the save
            ' dialog), and types the path and presses Save.
            h.OnDialog = Sub(f) Harness.AnswerFileDialog(f, saved)
            h.Dash.TSMISaveConfig.PerformClick()
            Dim lines As String() = File.ReadAllLines(saved)
            Assert.Equal("menu type,Point index,number,expected values,current values,scale factor,stringlookup", lines(0))
            ' Text field 10,5 is saved as menu type 1 with expected 0, current 2500 and scale 1.
            Assert.Contains("1,10,5,0,2500,1,", lines)
            ' In the lookup line, 8 is the number of choices, and the current value 3 is 9600's
            ' position in the list counting 1200 as 0 (1200=0, 2400=1, 4800=2, 9600=3).
            Assert.Contains("4,2,40,8,3,1,1200,2400,4800,9600,19200,38400,57600,115200", lines)

            ' Changing both fields after saving is what shows that loading restores 2500 and 9600.
            field.Text = "1500"
            combo.Text = "1200"
            h.OnDialog = Sub(f) Harness.AnswerFileDialog(f, saved)
            h.Dash.SelectConfigFileToolStripMenuItem.PerformClick()
            Assert.Equal("2500", field.Text)
            Assert.Equal("9600", combo.Text)
            ' Harness's timer collects every message box text, so an empty list means loading
            ' raised no errors.
            Assert.True(h.Messages.Count = 0, String.Join(vbLf, h.Messages))
        End Using
    End Sub

    <Fact>
    Public Sub AboutOpensAndItsOkCloses()
        Using h As New Harness()
            Dim about As Form = Nothing
            ' About is modal, so PerformClick only returns after this handler, run from the
            ' harness timer, presses its OK.
            h.OnDialog = Sub(f)
                             about = f
                             CType(f, FrmAbout).SimpleButton1.PerformClick()
                         End Sub
            h.Dash.AboutToolStripMenuItem.PerformClick()
            Assert.IsType(Of FrmAbout)(about)
            Assert.False(about.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindowAndEndsTheReaderThreads()
        Using h As New Harness()
            h.ConnectNetwork()
            Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
            ' The private fields are read by reflection before Exit, while the form still holds
            ' them.
            Dim serUtil As SerialCommUtil = GetType(FrmDash).GetField("serUtil", flags).GetValue(h.Dash)
            Dim netUtil As NetworkCommUtil = GetType(FrmDash).GetField("netUtil", flags).GetValue(h.Dash)
            Dim netThread As Threading.Thread = GetType(NetworkCommUtil).GetField("readThread", flags).GetValue(netUtil)
            Assert.True(netThread.IsAlive)
            h.Dash.ExitToolStripMenuItem.PerformClick()
            ' After Exit the window may be disposed or only hidden, so either passes.
            Assert.True(h.Dash.IsDisposed OrElse Not h.Dash.Visible)
            Assert.False(serUtil.readThread.IsAlive)
            Assert.False(netThread.IsAlive)
        End Using
    End Sub
End Class
