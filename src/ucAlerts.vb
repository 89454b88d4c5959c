''' <summary>
''' Forwards its read button click to the dashboard form, which loadUC must set beforehand.
''' </summary>
Public Class ucAlerts

    Private myParent As FrmDash

    Public Sub loadUC(ByRef myDash As FrmDash)
        myParent = myDash
    End Sub

    Private Sub CmdRead_Click(sender As Object, e As EventArgs) Handles CmdRead.Click
        myParent.CmdRead_Click(sender, e)
    End Sub


End Class
