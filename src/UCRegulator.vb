''' <summary>
''' User control whose Read and Write buttons pass their clicks to the FrmDash stored by loadUC, so
''' loadUC must run before any click.
''' </summary>
Public Class UCRegulator
    Private myParent As FrmDash


    Public Sub loadUC(ByRef myDash As FrmDash)
        myParent = myDash
    End Sub

    Private Sub CmdRead_Click(sender As Object, e As EventArgs) Handles CmdRead.Click
        myParent.CmdRead_Click(sender, e)
    End Sub

    Private Sub CmdWrite_Click(sender As Object, e As EventArgs) Handles CmdWrite.Click
        myParent.CmdWrite_Click(sender, e)
    End Sub

End Class
