' Stand-in for the third-party DevExpress WinForms control library: only the members this project's forms use.
' The editors' Properties objects (repository items) and the small types they hold: editor buttons,
' the combo box item list, mask settings and the enums the designer files name.

Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Settings object behind an editor's Properties; settings that matter are passed to the owner control.</summary>
    Public Class RepositoryItem
        Implements ISupportInitialize

        Protected ReadOnly Owner As Control
        Private _readOnly As Boolean

        Public Sub New(owner As Control)
            Me.Owner = owner
        End Sub

        ''' <summary>Stops the user from editing (a text box becomes read-only; other editors only store it).</summary>
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                If TypeOf Owner Is TextBoxBase Then DirectCast(Owner, TextBoxBase).ReadOnly = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub

        ''' <summary>Input mask settings: stored, not enforced.</summary>
        Public ReadOnly Property Mask As New MaskProperties
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub

        ''' <summary>Buttons drawn in the editor: stored; the underlying control draws its own.</summary>
        Public ReadOnly Property Buttons As New List(Of EditorButton)
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Private _textEditStyle As TextEditStyles = TextEditStyles.Standard

        Public Sub New(owner As ComboBoxEdit)
            MyBase.New(owner)
            Items = New ComboBoxItemCollection(owner)
        End Sub

        Public ReadOnly Property Items As ComboBoxItemCollection

        ''' <summary>DisableTextEditor and HideTextEditor let the user only pick from the list.</summary>
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(value As TextEditStyles)
                _textEditStyle = value
                DirectCast(Owner, ComboBoxEdit).SetPickOnly(value <> TextEditStyles.Standard)
            End Set
        End Property
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit

        Public Sub New(owner As SpinEdit)
            MyBase.New(owner)
        End Sub

        Public Property IsFloatValue As Boolean = True

        Public Property MinValue As Decimal
            Get
                Return DirectCast(Owner, NumericUpDown).Minimum
            End Get
            Set(value As Decimal)
                DirectCast(Owner, NumericUpDown).Minimum = value
            End Set
        End Property

        Public Property MaxValue As Decimal
            Get
                Return DirectCast(Owner, NumericUpDown).Maximum
            End Get
            Set(value As Decimal)
                DirectCast(Owner, NumericUpDown).Maximum = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Public Sub New(owner As CheckEdit)
            MyBase.New(owner)
        End Sub

        ''' <summary>The text shown beside the check box.</summary>
        Public Property Caption As String
            Get
                Return Owner.Text
            End Get
            Set(value As String)
                Owner.Text = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Public Sub New(owner As PictureEdit)
            MyBase.New(owner)
        End Sub

        ''' <summary>BackColor (with Options.UseBackColor) becomes the control's starting back colour.</summary>
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property NullText As String = ""
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
        Public Property ZoomAccelerationFactor As Double = 1.0

        Public Overrides Sub EndInit()
            If Appearance.Options.UseBackColor Then Owner.BackColor = Appearance.BackColor
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Enum CameraMenuItemVisibility
        Auto
    End Enum

    Public Class EditorButton
        Public ReadOnly Property Kind As ButtonPredefines

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean,
                       isLeft As Boolean, imageLocation As ImageLocation, image As Image, shortcut As KeyShortcut,
                       appearance As AppearanceObject, toolTip As String, tag As Object, superTip As Object,
                       enableImageTransparency As Boolean)
            Me.Kind = kind
        End Sub
    End Class

    ''' <summary>The list of a ComboBoxEdit: a view of the combo box's own items.</summary>
    Public Class ComboBoxItemCollection
        Private ReadOnly _owner As ComboBoxEdit

        Public Sub New(owner As ComboBoxEdit)
            _owner = owner
        End Sub

        Public Function Add(item As Object) As Integer
            Dim index As Integer = _owner.Items.Add(item)
            _owner.SelectPendingText()
            Return index
        End Function

        Public Sub AddRange(items As Object())
            _owner.Items.AddRange(items)
            _owner.SelectPendingText()
        End Sub

        Public Sub Clear()
            _owner.ClearItems()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _owner.Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Object
            Get
                Return _owner.Items(index)
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        RegEx
    End Enum

    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property MaskType As MaskType
    End Class

End Namespace
