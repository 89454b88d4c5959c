''' <summary>
''' User control that hands its button clicks, with the same sender and arguments, to the dashboard
''' form it is bound to.
''' </summary>
Public Class UCMeter
    Private myParent As FrmDash
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Must run before any click, since the click handlers call through myParent.
    ''' </summary>
    Public Sub loadUC(ByRef myDash As FrmDash)
        myParent = myDash
    End Sub
    Private Sub CmdRead_Click(sender As Object, e As EventArgs) Handles CmdRead.Click
        myParent.CmdRead_Click(sender, e)
    End Sub
    Private Sub CmdWrite_Click(sender As Object, e As EventArgs)
        myParent.CmdWrite_Click(sender, e)
    End Sub
End Class
