' Stand-in for the third-party DevExpress WinForms control library: only the members this project's forms use.
' The tab control and its pages, over the Windows Forms TabControl and TabPage.

Namespace DevExpress.XtraTab

    Public Class XtraTabPage
        Inherits TabPage
    End Class

    ''' <summary>A tab control; SelectedTabPage may be set before the page is added (it is selected once added).</summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private _wantedPage As XtraTabPage

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                _wantedPage = value
                SelectWantedPage()
            End Set
        End Property

        Private Sub SelectWantedPage()
            If _wantedPage IsNot Nothing AndAlso TabPages.Contains(_wantedPage) Then
                SelectedTab = _wantedPage
                _wantedPage = Nothing
            End If
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            SelectWantedPage()
        End Sub

        Private Sub InitBegin() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub InitEnd() Implements ISupportInitialize.EndInit
            SelectWantedPage()
        End Sub
    End Class

End Namespace
