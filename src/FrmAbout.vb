''' <summary>
''' Dialog whose only handled event, a button click, closes the form.
''' </summary>
Public Class FrmAbout


    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub
End Class
