''' <summary>
''' User control whose Read and Write buttons pass their clicks unchanged to the matching handlers
''' on the FrmDash given to loadUC.
''' </summary>
Public Class ucDiagnostics
    Private myParent As FrmDash
    ''' <summary>
    ''' Call before any click, or myParent is still Nothing when a button forwards.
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

    Private Sub CMDGetDiagnostics_Click(sender As Object, e As EventArgs) Handles CMDGetDiagnostics.Click

    End Sub
End Class
