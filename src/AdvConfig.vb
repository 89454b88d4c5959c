' A user control that passes its Read and Write button clicks to a parent dashboard form. loadUC
' must set the parent before any button is clicked. Before passing a write on, the Write and Sync
' handlers fill the PC time and date boxes from the current clock.
Imports DevExpress.XtraEditors

Public Class AdvConfig

    ''' <summary>
    ''' Stays Nothing until loadUC runs, so a click before that throws.
    ''' </summary>
    Dim myParent As FrmDash
    Public Sub loadUC(ByRef myDash As FrmDash)
        myParent = myDash
    End Sub
    Private Sub CmdRead_Click(sender As Object, e As EventArgs) Handles CmdRead.Click
        myParent.CmdRead_Click(sender, e)
    End Sub

    Private Sub CmdWrite_Click(sender As Object, e As EventArgs) Handles CmdWrite.Click
        Dim c As Date = Date.Now()

        Dim hour As Integer = c.Hour
        Dim minutes As Integer = c.Minute
        Dim seconds As Integer = c.Second

        txtPCTime.Text = c.ToString("HH:mm:ss")

        Dim day As Integer = c.Day
        Dim month As Integer = c.Month
        Dim year As Integer = c.Year

        ' Numbers are not zero-padded, unlike the time: month 3 and day 5 give "3/5/" followed by
        ' the year.
        txtPCDate.Text = month & "/" & day & "/" & year

        myParent.CmdWrite_Click(sender, e)
    End Sub

    Private Sub CmdSyncDateTime_Click(sender As Object, e As EventArgs) Handles CmdSyncDateTime.Click
        Dim c As Date = Date.Now()

        Dim hour As Integer = c.Hour
        Dim minutes As Integer = c.Minute
        Dim seconds As Integer = c.Second

        txtPCTime.Text = c.ToString("HH:mm:ss")

        Dim day As Integer = c.Day
        Dim month As Integer = c.Month
        Dim year As Integer = c.Year

        txtPCDate.Text = month & "/" & day & "/" & year

        ' Lets the updated text boxes repaint before the parent's write handler runs.
        Application.DoEvents()

        myParent.CmdWrite_Click(sender, e)

    End Sub


End Class
