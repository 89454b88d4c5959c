' Polls the parent dashboard on a timer while the auto-refresh box is ticked, calling writeRead
' with 8, 9 and 10 one second apart on each tick. Ticking the box, or changing the rate while a
' timer runs, disposes the timer and builds a new one. loadUC must run first so that ticks have a
' parent.
Imports System.Timers
Public Class UCCommonControls
    Private myParent As FrmDash

    Public Sub loadUC(ByRef myDash As FrmDash)
        myParent = myDash
    End Sub
    Friend WithEvents refreshTimer As Timer
    Private tickBusy As Integer

    Private Sub ChkAutoRefresh_CheckedChanged(sender As Object, e As EventArgs) Handles ChkAutoRefresh.CheckedChanged
        If ChkAutoRefresh.Checked = True Then
            If Not refreshTimer Is Nothing Then
                stopTimer()
            End If
            startTimer()
        Else
            If Not refreshTimer Is Nothing Then
                stopTimer()
            End If
        End If

    End Sub

    Private Sub startTimer()
        ' The rate is in seconds and the timer takes milliseconds, so a rate of 5 gives 5000.
        refreshTimer = New Timer(CInt(CBERefreshRate.EditValue) * 1000)
        refreshTimer.AutoReset = True
        refreshTimer.Enabled = True

    End Sub

    Private Sub stopTimer()
        refreshTimer.Stop()
        refreshTimer.Dispose()
        ' Set to Nothing because the handlers test for Nothing to tell whether refresh is on.
        refreshTimer = Nothing
    End Sub

    Private Sub CBERefreshRate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBERefreshRate.SelectedIndexChanged
        If Not refreshTimer Is Nothing Then
            stopTimer()
            startTimer()
        End If
    End Sub

    Private Sub refreshTimer_Elapsed() Handles refreshTimer.Elapsed
        ' Elapsed runs on a pool thread, and a tick's work takes at least two seconds, so a tick
        ' that fires while another is still running returns at once.
        If System.Threading.Interlocked.CompareExchange(tickBusy, 1, 0) <> 0 Then Return
        Try
            myParent.writeRead(8)
            System.Threading.Thread.Sleep(1000)
            myParent.writeRead(9)
            System.Threading.Thread.Sleep(1000)
            myParent.writeRead(10)
        Finally
            System.Threading.Interlocked.Exchange(tickBusy, 0)
        End Try

    End Sub

End Class
