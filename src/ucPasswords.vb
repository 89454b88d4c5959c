' A user control that passes its Write and Read button clicks to the dashboard form it was given.
Imports DevExpress.XtraEditors

Public Class ucPasswords
    Private myParent As FrmDash
    ''' <summary>
    ''' Call this before any button click, because myParent stays Nothing until it is set here.
    ''' </summary>
    Public Sub loadUC(ByRef myDash As FrmDash)
        Me.myParent = myDash
    End Sub

    Private Sub cmdWrite_Click(sender As Object, e As EventArgs) Handles cmdWrite.Click
        Me.myParent.CmdWrite_Click(sender, e)
    End Sub

    Private Sub cmdRead_Click(sender As Object, e As EventArgs) Handles cmdRead.Click
        Me.myParent.CmdRead_Click(sender, e)
    End Sub
End Class
