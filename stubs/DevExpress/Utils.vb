' Stand-in for the third-party DevExpress WinForms control library: only the members this project's forms use.
' Shared helpers: three-state flags, text locations, appearance settings and look-and-feel settings.
' Appearance and look-and-feel values are stored; only GroupControl's caption font and PictureEdit's
' back colour are applied (see XtraEditors.vb).

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    ''' <summary>Where a layout item draws its caption relative to its control.</summary>
    Public Enum Locations
        [Default]
        Top
        Bottom
        Left
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseFont As Boolean
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class KeyShortcut
        Public ReadOnly Property Key As Keys

        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

End Namespace
