''' <summary>
''' Forwards its Read and Write button clicks, unchanged, to the matching handlers on the FrmDash
''' passed to loadUC.
''' </summary>
Public Class Config

    Private myParent As FrmDash

    ''' <summary>
    ''' Must run before either button is clicked, because both click handlers call through myParent.
    ''' </summary>
    Public Sub loadUC(ByRef myDash As FrmDash)
        myParent = myDash
    End Sub


    Private Sub CmdRead_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdRead.Click
        myParent.CmdRead_Click(sender, e)
    End Sub

    Private Sub CmdWrite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdWrite.Click
        myParent.CmdWrite_Click(sender, e)
    End Sub
End Class
