''' <summary>
''' Forwards the read, write and set-total-ops button clicks to the dashboard form passed to loadUC,
''' passing along the original sender and event arguments.
''' </summary>
Public Class UCCounters

    Private myParent As FrmDash

    ''' <summary>
    ''' Must run before any button is clicked, because every handler calls through myParent.
    ''' </summary>
    Public Sub loadUC(ByRef myDash As FrmDash)

        myParent = myDash

    End Sub

    Private Sub CmdRead_Click(sender As Object, e As EventArgs) Handles CmdRead.Click
        myParent.CmdRead_Click(sender, e)
    End Sub

    Private Sub CmdWrite_Click(sender As Object, e As EventArgs) Handles CmdWrite.Click
        myParent.CmdWrite_Click(sender, e)
    End Sub

    Private Sub BtnSetTotalOps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSetTotalOps.Click
        myParent.CmdWrite_Click(sender, e)
    End Sub

End Class
