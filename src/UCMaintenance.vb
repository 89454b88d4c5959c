''' <summary>
''' User control that forwards its button clicks to the dashboard form's handlers; loadUC must run
''' first to store that form, otherwise a click throws a NullReferenceException.
''' </summary>
Public Class UCMaintenance

    Private myParent As FrmDash

    Public Sub loadUC(ByRef myDash As FrmDash)
        myParent = myDash
    End Sub

    Private Sub CmdRead_Click(sender As Object, e As EventArgs) Handles CmdRead.Click
        ' The original sender and arguments are passed through, so the dashboard handler receives
        ' this control's button.
        myParent.CmdRead_Click(sender, e)
    End Sub

    Private Sub CmdWrite_Click(sender As Object, e As EventArgs) Handles CmdWrite.Click
        myParent.CmdWrite_Click(sender, e)
    End Sub

    Private Sub CmdClearData_Click(sender As Object, e As EventArgs) Handles CmdClearData.Click
        myParent.CmdWrite_Click(sender, e)
    End Sub
End Class
