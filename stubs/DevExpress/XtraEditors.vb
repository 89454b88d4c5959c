' Stand-in for the third-party DevExpress WinForms control library: only the members this project's forms use.
' The editors and containers, each a plain class over the matching Windows Forms control.
' Skins, look-and-feel, masks and editor buttons are stored and ignored.

Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum ImageLocation
        MiddleCenter
    End Enum

    ''' <summary>Something an editor's StyleController can be set to (a StyleController or a LayoutControl).</summary>
    Public Interface IStyleController
    End Interface

    Public Class StyleController
        Inherits Component
        Implements ISupportInitialize, IStyleController

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Private Sub InitBegin() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub InitEnd() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraForm
        Inherits Form

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub

        Public Shared Function Show(text As String) As DialogResult
            ' The plain Windows Forms MessageBox is shown here, not the skinned dialog that
            ' DevExpress's XtraMessageBox draws, so the form's look-and-feel never reaches the
            ' message.
            Return MessageBox.Show(text)
        End Function

        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function
    End Class

    ''' <summary>A text box; EditValue is its Text, and EditValueChanged follows TextChanged.</summary>
    Public Class TextEdit
        Inherits TextBox

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New RepositoryItemTextEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTextEdit
        Public Property StyleController As IStyleController

        Public Property EditValue As Object
            Get
                ' In this stub, reading EditValue always gives back the Text string: a number
                ' assigned to it comes back as its text, and Nothing comes back as "".
                ' DevExpress's TextEdit keeps the object that was assigned as EditValue.
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing, "", value.ToString())
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' A combo box over Properties.Items. EditValue is its Text. Setting Text to one of the items selects
    ''' that item in every style; with a pick-only style (DisableTextEditor, HideTextEditor) any other
    ''' text leaves the selection as it is and is selected once such an item is added.
    ''' </summary>
    Public Class ComboBoxEdit
        Inherits ComboBox

        Public Event EditValueChanged As EventHandler

        Private _pendingText As String
        Private _lastEditValue As String = ""
        Private _settingText As Boolean

        Public Sub New()
            Properties = New RepositoryItemComboBox(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox
        Public Property StyleController As IStyleController

        Public Property EditValue As Object
            Get
                ' In this stub, EditValue is the Text string, not the item object. A non-string
                ' item therefore reads back as its display text. DevExpress's ComboBoxEdit returns
                ' the selected item object itself.
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing, "", value.ToString())
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If _settingText Then
                    MyBase.Text = value
                    Return
                End If
                _settingText = True
                Try
                    If value Is Nothing Then value = ""
                    _pendingText = Nothing
                    Dim index As Integer = IndexOfText(value)
                    If index >= 0 Then
                        SelectedIndex = index
                    ElseIf value = "" Then
                        SelectedIndex = -1
                        If DropDownStyle <> ComboBoxStyle.DropDownList Then MyBase.Text = ""
                    Else
                        _pendingText = value
                        If DropDownStyle <> ComboBoxStyle.DropDownList Then MyBase.Text = value
                    End If
                Finally
                    _settingText = False
                End Try
                RaiseEditValueChangedIfNew()
            End Set
        End Property

        Private Function IndexOfText(value As String) As Integer
            For i As Integer = 0 To Items.Count - 1
                If GetItemText(Items(i)) = value Then Return i
            Next
            Return FindStringExact(value)
        End Function

        ''' <summary>Selects a text that was set before its item was in the list.</summary>
        Friend Sub SelectPendingText()
            If _pendingText Is Nothing OrElse SelectedIndex >= 0 AndAlso Text = _pendingText Then Return
            Dim index As Integer = IndexOfText(_pendingText)
            If index >= 0 Then
                _pendingText = Nothing
                SelectedIndex = index
            End If
        End Sub

        Friend Sub ClearItems()
            _pendingText = Nothing
            Items.Clear()
            RaiseEditValueChangedIfNew()
        End Sub

        Friend Sub SetPickOnly(pickOnly As Boolean)
            Dim text As String = MyBase.Text
            DropDownStyle = If(pickOnly, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            If SelectedIndex < 0 AndAlso text <> "" AndAlso _pendingText Is Nothing Then _pendingText = text
            SelectPendingText()
        End Sub

        Protected Overrides Sub OnSelectionChangeCommitted(e As EventArgs)
            _pendingText = Nothing
            MyBase.OnSelectionChangeCommitted(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEditValueChangedIfNew()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEditValueChangedIfNew()
        End Sub

        Private Sub RaiseEditValueChangedIfNew()
            If _settingText OrElse Text = _lastEditValue Then Return
            _lastEditValue = Text
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A number box; EditValue is its Value (setting it or Text to a non-number sets the text).</summary>
    Public Class SpinEdit
        Inherits NumericUpDown

        Public Sub New()
            ' This stub always clamps values to ±1,000,000,000, and Text or EditValue values
            ' outside that range are cut to the bound. DevExpress's SpinEdit, whose MinValue and
            ' MaxValue both default to 0, sets no limit in that case.
            Minimum = -1000000000D
            Maximum = 1000000000D
            Properties = New RepositoryItemSpinEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemSpinEdit
        Public Property StyleController As IStyleController

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Text = If(value Is Nothing, "", value.ToString())
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                Dim number As Decimal
                If Decimal.TryParse(value, number) Then
                    Me.Value = Math.Max(Minimum, Math.Min(Maximum, number))
                    MyBase.Text = Me.Value.ToString("F" & DecimalPlaces)
                Else
                    MyBase.Text = value
                End If
            End Set
        End Property
    End Class

    ''' <summary>A check box; Properties.Caption is its text.</summary>
    Public Class CheckEdit
        Inherits CheckBox

        Public Sub New()
            Properties = New RepositoryItemCheckEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
        Public Property StyleController As IStyleController
    End Class

    ''' <summary>A picture box that shows its BackColor (the connection lamp).</summary>
    Public Class PictureEdit
        Inherits PictureBox

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            Properties = New RepositoryItemPictureEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Property StyleController As IStyleController
    End Class

    Public Class LabelControl
        Inherits Label

        Public Property StyleController As IStyleController
    End Class

    ''' <summary>A panel with a framed caption bar showing its Text; docked children fill the area below it.</summary>
    Public Class GroupControl
        Inherits Panel
        Implements ISupportInitialize

        Private Const CaptionHeight As Integer = 20

        Public Sub New()
            Padding = New Padding(2, CaptionHeight + 1, 2, 2)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        ''' <summary>Font (with Options.UseFont) is used for the caption.</summary>
        Public ReadOnly Property AppearanceCaption As New AppearanceObject

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim captionFont As Font = If(AppearanceCaption.Options.UseFont AndAlso AppearanceCaption.Font IsNot Nothing, AppearanceCaption.Font, Font)
            Dim bar As New Rectangle(0, 0, Width - 1, CaptionHeight)
            e.Graphics.FillRectangle(SystemBrushes.ControlLight, bar)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, bar)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            TextRenderer.DrawText(e.Graphics, Text, captionFont, New Rectangle(6, 0, Width - 12, CaptionHeight), ForeColor,
                                  TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or
                                  TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
        End Sub

        Private Sub InitBegin() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub InitEnd() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' Two panels with a splitter. Horizontal True (the default) puts them side by side; SplitterPosition
    ''' is Panel1's width (or height), kept when the control resizes.
    ''' </summary>
    Public Class SplitContainerControl
        Inherits SplitContainer
        Implements ISupportInitialize

        Private _wantedPosition As Integer = -1

        Public Sub New()
            FixedPanel = FixedPanel.Panel1
        End Sub

        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
                ApplySplitterPosition()
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return If(_wantedPosition >= 0, _wantedPosition, SplitterDistance)
            End Get
            Set(value As Integer)
                _wantedPosition = value
                ApplySplitterPosition()
            End Set
        End Property

        ' The position is applied once the control is large enough to hold it.
        Private Sub ApplySplitterPosition()
            If _wantedPosition < 0 Then Return
            Dim length As Integer = If(Orientation = Orientation.Vertical, Width, Height)
            If _wantedPosition < Panel1MinSize OrElse _wantedPosition + SplitterWidth + Panel2MinSize > length Then Return
            Try
                SplitterDistance = _wantedPosition
                _wantedPosition = -1
            Catch ex As ArgumentException
            Catch ex As InvalidOperationException
            End Try
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            ApplySplitterPosition()
        End Sub

        Private Sub InitBegin() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub InitEnd() Implements ISupportInitialize.EndInit
            ApplySplitterPosition()
        End Sub
    End Class

End Namespace
