' A user control whose buttons hand their clicks to the dashboard form stored by loadUC, passing
' the clicked button through as sender to the dashboard's shared read or write handler.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient

Public Class UCPseudoManual
    Dim myParent As FrmDash

    ''' <summary>
    ''' Must run before any button is clicked, since every handler dereferences myParent and would
    ''' throw while it is still Nothing.
    ''' </summary>
    Public Sub loadUC(ByRef myDash As FrmDash)
        myParent = myDash
    End Sub

    ''' <summary>
    ''' Both write buttons forward to the dashboard's CmdWrite_Click with the original sender and
    ''' event args unchanged.
    ''' </summary>
    Private Sub CmdWriteRemoteLocal_Click(sender As Object, e As EventArgs) Handles CmdWriteRemoteLocal.Click
        myParent.CmdWrite_Click(sender, e)
    End Sub

    Private Sub CmdReadRemoteLocal_Click(sender As Object, e As EventArgs)
        myParent.CmdRead_Click(sender, e)
    End Sub

    Private Sub CmdWriteAutoInhib_Click(sender As Object, e As EventArgs) Handles CmdWriteAutoInhib.Click
        myParent.CmdWrite_Click(sender, e)
    End Sub

    Private Sub CmdReadAutoInhib_Click(sender As Object, e As EventArgs)
        myParent.CmdRead_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Reset, lower, raise and refresh-mode clicks all forward to CmdRead_Click, not
    ''' CmdWrite_Click.
    ''' </summary>
    Private Sub CMDDragHandReset_Click(sender As Object, e As EventArgs) Handles CMDDragHandReset.Click
        myParent.CmdRead_Click(sender, e)
    End Sub

    Private Sub CMDLower_Click(sender As Object, e As EventArgs) Handles CMDLower.Click
        myParent.CmdRead_Click(sender, e)
    End Sub

    Private Sub CMDRaise_Click(sender As Object, e As EventArgs) Handles CMDRaise.Click
        myParent.CmdRead_Click(sender, e)
    End Sub

    Private Sub CmdRefreshMode_Click(sender As Object, e As EventArgs) Handles CmdRefreshMode.Click
        myParent.CmdRead_Click(sender, e)
    End Sub
End Class
