''' <summary>
''' A log-setup panel whose read and write buttons pass their click events on to the FrmDash given
''' to loadUC, so loadUC must run before either button is clicked.
''' </summary>
Public Class UCLogSetup
    Private myParent As FrmDash

    Public Sub loadUC(ByRef myDash As FrmDash)
        myParent = myDash
    End Sub

    Private Sub CmdReadLogSetup_Click(sender As Object, e As EventArgs) Handles CmdReadLogSetup.Click
        myParent.CmdRead_Click(sender, e)
    End Sub

    Private Sub CmdWriteLogSetup_Click(sender As Object, e As EventArgs) Handles CmdWriteLogSetup.Click
        myParent.CmdWrite_Click(sender, e)
    End Sub
End Class
