''' <summary>
''' Hosts the logs page. It keeps two all-text tables for event and interval log rows, and sends
''' every read, refresh, clear and download click to the parent dashboard's CmdRead_Click. A
''' one-second timer watches downloads. loadUC must run first, because it stores the parent
''' reference and builds the tables that the click handlers rely on. A download picks a folder,
''' calls the parent, then DisableLogs locks the buttons and starts the timer until EnableLogs stops
''' it or the timeout message is posted.
''' </summary>
Public Class UCLogs
    Private myParent As FrmDash
    ''' <summary>
    ''' Downloads use the application folder until the user picks another folder in
    ''' CmdDownloadLogs_Click.
    ''' </summary>
    Public SelectedLogFileLoc As String = Application.StartupPath
    Public currentFileName As String = ""
    Public eventLogDT As DataTable
    Public IntervalLogDT As DataTable

    ''' <summary>
    ''' System.Timers.Timer raises Elapsed on a thread-pool thread, not the UI thread, which is why
    ''' the handler reaches the parent through BeginInvoke.
    ''' </summary>
    Friend WithEvents downloadTimeoutTimer As New System.Timers.Timer(1000)
    ''' <summary>
    ''' Counts elapsed one-second events since the timer last started; both start and stop reset it
    ''' to zero.
    ''' </summary>
    Public downloadTimeoutTicks As Integer = 0
    ''' <summary>
    ''' Each call builds new, empty tables, so any rows already held are discarded. Every column is
    ''' String, so values are kept as text.
    ''' </summary>
    Public Sub loadUC(ByRef myDash As FrmDash)
        myParent = myDash
        eventLogDT = New DataTable
        eventLogDT.Columns.Add("EventID", GetType(String))
        eventLogDT.Columns.Add("Date", GetType(String))
        eventLogDT.Columns.Add("Time", GetType(String))
        eventLogDT.Columns.Add("Cause", GetType(String))
        eventLogDT.Columns.Add("Vld", GetType(String))
        eventLogDT.Columns.Add("lld", GetType(String))
        eventLogDT.Columns.Add("PF", GetType(String))
        eventLogDT.Columns.Add("KWld", GetType(String))
        eventLogDT.Columns.Add("KVARld", GetType(String))
        eventLogDT.Columns.Add("KVAld", GetType(String))
        eventLogDT.Columns.Add("TAPPosition", GetType(String))
        eventLogDT.Columns.Add("Vsource", GetType(String))

        IntervalLogDT = New DataTable
        IntervalLogDT.Columns.Add("EventID", GetType(String))
        IntervalLogDT.Columns.Add("Date", GetType(String))
        IntervalLogDT.Columns.Add("Time", GetType(String))
        IntervalLogDT.Columns.Add("Vld", GetType(String))
        IntervalLogDT.Columns.Add("VldMax", GetType(String))
        IntervalLogDT.Columns.Add("VldMin", GetType(String))
        IntervalLogDT.Columns.Add("Vlddmd", GetType(String))
        IntervalLogDT.Columns.Add("lld", GetType(String))
        IntervalLogDT.Columns.Add("lldMax", GetType(String))
        IntervalLogDT.Columns.Add("lldMin", GetType(String))
        IntervalLogDT.Columns.Add("llddmd", GetType(String))
        IntervalLogDT.Columns.Add("PF", GetType(String))
        IntervalLogDT.Columns.Add("PFKVAmax", GetType(String))
        IntervalLogDT.Columns.Add("PFKVAmin", GetType(String))
        IntervalLogDT.Columns.Add("KWld", GetType(String))
        IntervalLogDT.Columns.Add("KWldmax", GetType(String))
        IntervalLogDT.Columns.Add("KWldmin", GetType(String))
        IntervalLogDT.Columns.Add("KWlddmd", GetType(String))
        IntervalLogDT.Columns.Add("KVARld", GetType(String))
        IntervalLogDT.Columns.Add("KVARldMax", GetType(String))
        IntervalLogDT.Columns.Add("KVARldMin", GetType(String))
        IntervalLogDT.Columns.Add("KVARlddmd", GetType(String))
        IntervalLogDT.Columns.Add("KVAld", GetType(String))
        IntervalLogDT.Columns.Add("KVAldmax", GetType(String))
        IntervalLogDT.Columns.Add("KVAldmin", GetType(String))
        IntervalLogDT.Columns.Add("KVAlddmd", GetType(String))
        IntervalLogDT.Columns.Add("TapPosition", GetType(String))
        IntervalLogDT.Columns.Add("TapMax", GetType(String))
        IntervalLogDT.Columns.Add("TapMin", GetType(String))
        IntervalLogDT.Columns.Add("TotalOPSHi", GetType(String))
        IntervalLogDT.Columns.Add("TotalOPSLo", GetType(String))
        IntervalLogDT.Columns.Add("Vsrc", GetType(String))
    End Sub

    Private Sub CmdClearLogs_Click(sender As Object, e As EventArgs) Handles CmdClearEvtLogs.Click
        myParent.CmdRead_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Cancelling the dialog leaves the folder, the button states and the timer unchanged.
    ''' </summary>
    Private Sub CmdDownloadLogs_Click(sender As Object, e As EventArgs) Handles CmdDownloadLogs.Click
        Dim myDialog As New FolderBrowserDialog
        If myDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            SelectedLogFileLoc = myDialog.SelectedPath
            ' The chosen folder is stored before the parent handler runs, so that handler can
            ' already read the new location.
            myParent.CmdRead_Click(sender, e)
            ' This runs only after the parent call returns. If that call throws, the buttons stay
            ' enabled and no timeout is started.
            DisableLogs()
        End If
    End Sub

    Private Sub startTimeoutTimer()
        downloadTimeoutTicks = 0
        downloadTimeoutTimer.Start()
    End Sub
    Private Sub stopTimeoutTimer()
        downloadTimeoutTimer.Stop()
        downloadTimeoutTicks = 0
    End Sub

    ''' <summary>
    ''' Locks all five log buttons so a second request can't start mid-transfer. The timeout path
    ''' stops the timer but does not re-enable these buttons.
    ''' </summary>
    Public Sub DisableLogs()
        startTimeoutTimer()
        CmdDownloadLogs.Enabled = False
        CmdClearIntrvlLog.Enabled = False
        CmdClearEvtLogs.Enabled = False
        CMDRefresh.Enabled = False
        CmdRead.Enabled = False
    End Sub
    Public Sub EnableLogs()
        stopTimeoutTimer()
        CmdDownloadLogs.Enabled = True
        CmdClearIntrvlLog.Enabled = True
        CmdClearEvtLogs.Enabled = True
        CMDRefresh.Enabled = True
        CmdRead.Enabled = True
    End Sub

    Private Sub CmdRead_Click(sender As Object, e As EventArgs) Handles CmdRead.Click
        myParent.CmdRead_Click(sender, e)
    End Sub

    Private Sub CMDRefresh_Click(sender As Object, e As EventArgs) Handles CMDRefresh.Click
        myParent.CmdRead_Click(sender, e)
    End Sub

    Private Sub txtIntervalsAvail_EditValueChanged(sender As Object, e As EventArgs) Handles txtIntervalsAvail.EditValueChanged
        ' The quantity is filled in only while it is empty, so a value the user typed is never
        ' overwritten.
        If TxtIntervalsDldQty.Text = "" Then
            TxtIntervalsDldQty.Text = txtIntervalsAvail.Text
        End If
    End Sub
    Private Sub txtEventsAvail_EditValueChanged(sender As Object, e As EventArgs) Handles txtEventsAvail.EditValueChanged
        If txtEventsDldQty.Text = "" Then
            txtEventsDldQty.Text = txtEventsAvail.Text
        End If
    End Sub

    Private Sub CmdClearIntrvlLog_Click(sender As Object, e As EventArgs) Handles CmdClearIntrvlLog.Click
        myParent.CmdRead_Click(sender, e)
    End Sub

    Private Sub myTimer_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles downloadTimeoutTimer.Elapsed
        ' The check comes before the increment. After a start sets 0, the 1st event sees 0 and the
        ' 31st sees 30, so the timeout fires about 31 seconds in.
        If downloadTimeoutTicks >= 30 Then
            stopTimeoutTimer()
            ' BeginInvoke posts the message to the parent's UI thread without waiting for it.
            myParent.BeginInvoke(myParent.logTimeoutChanger, "Log download timed out.")
        End If
        ' This still runs after a timeout, leaving the count at 1, but the next start resets it to
        ' 0.
        downloadTimeoutTicks += 1
    End Sub
End Class
