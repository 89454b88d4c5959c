' Stand-in for the third-party DevExpress WinForms control library: only the members this project's forms use.
' The layout control: it hosts its controls where the designer put them (no re-layout; it scrolls if they
' do not fit) and paints each layout item's caption beside its control, and a frame with the caption of
' each captioned inner group, so that panels read as labelled forms. Layout items and groups only store
' what the designer sets.

Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Namespace DevExpress.XtraLayout

    Public Enum SizeConstraintsType
        [Default]
        Custom
    End Enum

    Public Class BaseLayoutItem
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property CustomizationFormText As String = ""
        Public Property TextVisible As Boolean = True
        Public Property TextLocation As Locations
        Public Property TextSize As Size
        Public Property Location As Point
        Public Property Size As Size
        Public Property MinSize As Size
        Public Property MaxSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property Padding As Utils.Padding
        Public Property Spacing As Utils.Padding
        Public Property Tag As Object

        Private Sub InitBegin() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub InitEnd() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Places a control in the layout; Text is the caption painted beside it.</summary>
    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Public Property Control As System.Windows.Forms.Control
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem

        Public Property AllowHotTrack As Boolean = True
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem

        Public ReadOnly Property Items As New List(Of BaseLayoutItem)
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class TabbedControlGroup
        Inherits BaseLayoutItem

        Public ReadOnly Property TabPages As New List(Of BaseLayoutItem)
        Public Property SelectedTabPage As LayoutControlGroup
        Public Property SelectedTabPageIndex As Integer
    End Class

    Public Class LayoutAppearanceCollection
        Public ReadOnly Property DisabledLayoutItem As New AppearanceObject
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle?
    End Class

    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize, IStyleController

        ' Distance between a caption and its control.
        Private Const TextGap As Integer = 3
        Private Const CaptionFlags As TextFormatFlags = TextFormatFlags.SingleLine Or TextFormatFlags.NoPrefix Or TextFormatFlags.NoPadding

        Public Sub New()
            AutoScroll = True
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property Root As LayoutControlGroup
        Public ReadOnly Property Appearance As New LayoutAppearanceCollection
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Root IsNot Nothing Then PaintGroup(e.Graphics, Root, True)
        End Sub

        ' Paints the captions of a group's items (recursively) and returns the area they cover.
        Private Function PaintGroup(g As Graphics, group As LayoutControlGroup, isRoot As Boolean) As Rectangle
            Dim area As Rectangle = Rectangle.Empty
            For Each item As BaseLayoutItem In group.Items
                Dim itemArea As Rectangle = Rectangle.Empty
                If TypeOf item Is LayoutControlItem Then
                    itemArea = PaintItem(g, DirectCast(item, LayoutControlItem))
                ElseIf TypeOf item Is LayoutControlGroup Then
                    itemArea = PaintGroup(g, DirectCast(item, LayoutControlGroup), False)
                ElseIf TypeOf item Is TabbedControlGroup Then
                    For Each page As BaseLayoutItem In DirectCast(item, TabbedControlGroup).TabPages
                        If TypeOf page Is LayoutControlGroup Then itemArea = Union(itemArea, PaintGroup(g, DirectCast(page, LayoutControlGroup), False))
                    Next
                End If
                area = Union(area, itemArea)
            Next
            If isRoot OrElse area.IsEmpty OrElse Not group.TextVisible OrElse Not group.GroupBordersVisible OrElse String.IsNullOrEmpty(group.Text) Then Return area

            ' A captioned inner group: a frame around its items with the caption above them.
            Dim captionHeight As Integer = Font.Height + 4
            Dim frame As New Rectangle(area.Left - 6, area.Top - captionHeight - 4, area.Width + 12, area.Height + captionHeight + 10)
            g.DrawRectangle(SystemPens.ControlDark, frame)
            TextRenderer.DrawText(g, group.Text, Font, New Rectangle(frame.Left + 6, frame.Top + 2, frame.Width - 12, captionHeight), ForeColor,
                                  CaptionFlags Or TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            Return frame
        End Function

        ' Paints an item's caption beside its control and returns the area of both.
        Private Function PaintItem(g As Graphics, item As LayoutControlItem) As Rectangle
            Dim c As Control = item.Control
            If c Is Nothing OrElse c.Parent IsNot Me OrElse Not c.Visible Then Return Rectangle.Empty
            If Not item.TextVisible OrElse String.IsNullOrEmpty(item.Text) Then Return c.Bounds

            Dim captionFont As Font = Font
            Dim measured As Size = Measure(g, item.Text, captionFont)
            Dim location As Locations = item.TextLocation
            Dim freeWidth As Integer = 0
            If location <> Locations.Top AndAlso location <> Locations.Bottom Then
                ' Left of the control, in a column TextSize wide (wider if the text needs it and there is
                ' room up to the next control on the left); else in a smaller font, or above the control.
                freeWidth = c.Left - TextGap - FreeLeftEdge(c)
                If measured.Width > freeWidth Then
                    If freeWidth * 3 < measured.Width * 2 Then
                        location = Locations.Top
                    Else
                        captionFont = New Font(Font.FontFamily, Font.Size * freeWidth / measured.Width, Font.Style)
                        measured = Measure(g, item.Text, captionFont)
                    End If
                End If
            End If

            Dim box As Rectangle
            Dim flags As TextFormatFlags = CaptionFlags
            Select Case location
                Case Locations.Top
                    box = New Rectangle(c.Left, c.Top - TextGap - measured.Height, Math.Max(c.Width, measured.Width), measured.Height)
                Case Locations.Bottom
                    box = New Rectangle(c.Left, c.Bottom + TextGap, Math.Max(c.Width, measured.Width), measured.Height)
                Case Else
                    Dim width As Integer = Math.Min(Math.Max(item.TextSize.Width, measured.Width), freeWidth)
                    box = New Rectangle(c.Left - TextGap - width, c.Top, width, c.Height)
                    flags = flags Or TextFormatFlags.VerticalCenter
            End Select
            TextRenderer.DrawText(g, item.Text, captionFont, box, ForeColor, flags)
            If captionFont IsNot Font Then captionFont.Dispose()
            Return Union(c.Bounds, box)
        End Function

        ' The right edge of the nearest control to the left of c on the same row (0 if none).
        Private Function FreeLeftEdge(c As Control) As Integer
            Dim edge As Integer = 0
            For Each other As Control In Controls
                If other IsNot c AndAlso other.Visible AndAlso other.Right <= c.Left AndAlso
                   other.Top < c.Bottom AndAlso other.Bottom > c.Top Then edge = Math.Max(edge, other.Right)
            Next
            Return edge
        End Function

        Private Shared Function Measure(g As Graphics, text As String, font As Font) As Size
            Return TextRenderer.MeasureText(g, text, font, New Size(Integer.MaxValue, Integer.MaxValue), CaptionFlags)
        End Function

        Private Shared Function Union(a As Rectangle, b As Rectangle) As Rectangle
            If a.IsEmpty Then Return b
            If b.IsEmpty Then Return a
            Return Rectangle.Union(a, b)
        End Function

        Private Sub InitBegin() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub InitEnd() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraLayout.Utils

    ''' <summary>Spacing around a layout item, in the order left, right, top, bottom.</summary>
    Public Structure Padding
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub

        Public ReadOnly Property Left As Integer
        Public ReadOnly Property Right As Integer
        Public ReadOnly Property Top As Integer
        Public ReadOnly Property Bottom As Integer
    End Structure

End Namespace
