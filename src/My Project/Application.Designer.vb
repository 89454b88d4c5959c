Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MJEX2.FrmDash
        End Sub
    End Class
End Namespace
