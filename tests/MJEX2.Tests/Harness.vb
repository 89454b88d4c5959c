Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

''' <summary>
''' One test's world: the device stand-in on a free loopback port and the main window shown (so
''' Load runs), with the window's messages pumped while a test waits. Message boxes the program
''' shows are closed from a timer tick (the modal loop still runs timers) and their texts kept.
''' </summary>
Public Class Harness
    Implements IDisposable

    Public Dash As FrmDash
    Public Device As Process
    Public Port As Integer
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Statuses As New List(Of String)
    ''' <summary>
    ''' Runs once on the next modal dialog that is not a message box (About).
    ''' </summary>
    Public OnDialog As Action(Of Form)
    Private ReadOnly closedBoxes As New HashSet(Of Form)
    Private WithEvents boxTimer As New System.Windows.Forms.Timer With {.Interval = 100}

    Public socat As Process

    ''' <summary>
    ''' deviceValues: points the device starts with, "index,number=value" each. serialPort: a
    ''' /dev/ttyS... name that socat links to the device before the window lists the ports.
    ''' </summary>
    Public Sub New(Optional deviceValues As String() = Nothing, Optional serialPort As String = Nothing)
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        Port = FreePort()
        Device = StartDevice(Port, If(deviceValues Is Nothing, Nothing, ValuesFile(deviceValues)))
        If serialPort IsNot Nothing Then
            socat = Process.Start("socat", "pty,link=" & serialPort & ",raw,echo=0 tcp:127.0.0.1:" & Port)
            Assert.True(WaitFor(Function() File.Exists(serialPort), 5000), "no " & serialPort)
        End If
        boxTimer.Start()
        Dash = New FrmDash()
        AddHandler Dash.LblStatus.TextChanged, Sub() Statuses.Add(Dash.LblStatus.Text)
        Dash.Show()
        Pump(100)
    End Sub

    Public Shared Function FreePort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim p As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return p
    End Function

    ''' <summary>
    ''' A file in Master.csv's format whose current values set the given points.
    ''' </summary>
    Public Shared Function ValuesFile(points As String()) As String
        Dim name As String = Path.GetTempFileName()
        File.WriteAllLines(name, {"menu type,Point index,number,expected values,current values,scale factor,stringlookup"}.Concat(
            points.Select(Function(p) "0," & p.Split("="c)(0) & ",0," & p.Split("="c)(1) & ",1,")))
        Return name
    End Function

    Public Shared Function FindTagged(parent As Control, tag As String) As Control
        For Each c As Control In parent.Controls
            If CStr(c.Tag) = tag Then Return c
            Dim found As Control = FindTagged(c, tag)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Public Shared Function StartDevice(port As Integer, values As String) As Process
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Device.exe")
        Dim info As New ProcessStartInfo("mono", """" & exe & """ " & port & If(values Is Nothing, "", " """ & values & """"))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Dim p As Process = Process.Start(info)
        p.StandardOutput.ReadLine()
        Return p
    End Function

    Public Shared Sub Pump(ms As Integer)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    Public Shared Function WaitFor(condition As Func(Of Boolean), Optional timeoutMs As Integer = 15000) As Boolean
        Dim sw As Stopwatch = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < timeoutMs
            Application.DoEvents()
            If condition() Then Return True
            Thread.Sleep(10)
        End While
        Return condition()
    End Function

    ''' <summary>
    ''' Waits until the status has shown text since the last mark.
    ''' </summary>
    Public Function WaitStatus(text As String, Optional timeoutMs As Integer = 15000) As Boolean
        Return WaitFor(Function() Statuses.Contains(text), timeoutMs)
    End Function

    ''' <summary>
    ''' Connection Type > Network, the device's port, Connect.
    ''' </summary>
    Public Sub ConnectNetwork(Optional toPort As Integer = 0)
        Dash.NetworkToolStripMenuItem.PerformClick()
        Dash.txtIPAddress.Text = "127.0.0.1"
        Dash.txtPort.Text = CStr(If(toPort = 0, Port, toPort))
        Dash.CmdConnect.PerformClick()
        Assert.Equal("Connected", Dash.LblStatus.Text)
    End Sub

    ''' <summary>
    ''' Selects the tab that holds the button (a hidden button does not click), clicks it, and
    ''' waits for the status to pass through "Finished".
    ''' </summary>
    Public Sub Click(button As Control, Optional waitFinished As Boolean = True)
        Dim page As Control = button
        While page IsNot Nothing AndAlso Not TypeOf page Is DevExpress.XtraTab.XtraTabPage
            page = page.Parent
        End While
        If page IsNot Nothing Then Dash.TCMain.SelectedTabPage = CType(page, DevExpress.XtraTab.XtraTabPage)
        Pump(20)
        Statuses.Clear()
        CType(button, Button).PerformClick()
        If waitFinished Then Assert.True(WaitStatus("Finished"), "no Finished after " & button.Name & ": " & String.Join(" | ", Statuses))
    End Sub

    ''' <summary>
    ''' Answers an open or save file dialog: types the file name and presses its Save or Open button.
    ''' </summary>
    Public Shared Sub AnswerFileDialog(dialog As Form, fileName As String)
        Dim controls As List(Of Control) = dialog.Controls.Cast(Of Control)().ToList()
        controls.First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.Text = "").Text = fileName
        CType(controls.First(Function(c) TypeOf c Is Button AndAlso (c.Text = "Save" OrElse c.Text = "Open")), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Calls a Private member of the form, for code that runs after a file or folder dialog.
    ''' </summary>
    Public Function CallPrivate(name As String, ParamArray args As Object()) As Object
        Return GetType(FrmDash).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Dash, args)
    End Function

    Private Sub boxTimer_Tick(sender As Object, e As EventArgs) Handles boxTimer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso closedBoxes.Add(f) Then
                Dim textField As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(CStr(textField.GetValue(f)))
                ' A box shown from a worker thread is closed on its own thread.
                If f.InvokeRequired Then f.BeginInvoke(New Action(AddressOf f.Close)) Else f.Close()
            ElseIf f.Modal AndAlso OnDialog IsNot Nothing Then
                Dim act As Action(Of Form) = OnDialog
                OnDialog = Nothing
                act(f)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Dash.IsDisposed Then Dash.Close()
        Dash.Dispose()
        boxTimer.Dispose()
        For Each p As Process In {socat, Device}
            If p IsNot Nothing AndAlso Not p.HasExited Then p.Kill()
            If p IsNot Nothing Then p.WaitForExit()
        Next
    End Sub
End Class
