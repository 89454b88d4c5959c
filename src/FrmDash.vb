Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Xml.Serialization
Imports DevExpress.Data.Filtering.Helpers


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDash
    Inherits DevExpress.XtraEditors.XtraForm


    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' GroupControl2 draws a caption and border around the controls it contains. Setting its
    ''' Enabled to False greys out every control inside it while each child keeps its own stored
    ''' Enabled value, so enabling the group again restores the children that were enabled before.
    ''' </summary>
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' LayoutControl4 places and sizes the controls it hosts through its layout items. A Location
    ''' or Size set from code on a hosted control is overridden at the next layout pass, so size
    ''' limits have to be set on the hosting LayoutControlItem instead.
    ''' </summary>
    Friend WithEvents LayoutControl4 As DevExpress.XtraLayout.LayoutControl
    ''' <summary>
    ''' Because the field is declared WithEvents, a method with a Handles SimpleButton1.Click clause
    ''' receives the button's Click event without any AddHandler call, whether the click comes from
    ''' the mouse or the keyboard.
    ''' </summary>
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' SpinEdit1.Value is a Decimal. Converting it with CInt or CByte rounds halves to the even
    ''' neighbour, so 2.5 becomes 2 and 3.5 becomes 4. Code that needs halves rounded upward has to
    ''' call Math.Round with MidpointRounding.AwayFromZero first.
    ''' </summary>
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEdit2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEdit3 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEdit4 As DevExpress.XtraEditors.SpinEdit
    ''' <summary>
    ''' EditValue on a SpinEdit is typed Object, and CDec on it throws InvalidCastException if it
    ''' holds DBNull. Value is already typed Decimal and needs no cast.
    ''' </summary>
    Friend WithEvents SpinEdit5 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEdit6 As DevExpress.XtraEditors.SpinEdit
    ''' <summary>
    ''' SelectedIndex on ComboBoxEdit6 is -1 whenever its current value is not among
    ''' Properties.Items, for example after typed text that matches no item. Code that uses the
    ''' index into an array or list has to check for -1 first, or the lookup throws.
    ''' </summary>
    Friend WithEvents ComboBoxEdit6 As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' TextEdit1.Text is "" when its EditValue is Nothing. CInt("") and CInt("12a") both throw
    ''' InvalidCastException, while Integer.TryParse returns False for them and sets its output to
    ''' 0, so TryParse reads typed numbers without an exception.
    ''' </summary>
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEdit12 As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' Assigning Text or EditValue from code raises EditValueChanged just as typing does. Any
    ''' handler on this field therefore also runs while the form fills it from code, unless that
    ''' handler checks a flag set around the load.
    ''' </summary>
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' LabelControl4 takes no focus and accepts no input, so its Text changes only when code
    ''' assigns it. A value shown here goes stale unless the code that changes the source also
    ''' updates the label.
    ''' </summary>
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Setting SelectedIndex from code raises SelectedIndexChanged the same way a user's pick does,
    ''' so handlers on this combo box also run during initialisation.
    ''' </summary>
    Friend WithEvents ComboBoxEdit13 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit14 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit15 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit16 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit17 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit18 As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' LayoutControlGroup8 holds layout items and may hold nested groups. Setting its Visibility to
    ''' Never hides every item inside it, together with the controls those items host, and the
    ''' remaining items expand into the freed space.
    ''' </summary>
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' The Text of a LayoutControlItem is the caption drawn beside the hosted control, not that
    ''' control's value. Code that reads or writes a field's value has to go through the edit
    ''' control itself, not through this item.
    ''' </summary>
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem30 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem31 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem32 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem33 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem34 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem35 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem36 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem37 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem38 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem39 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' EmptySpaceItem12 takes up room in the layout but hosts no control. Deleting it lets
    ''' neighbouring items grow into that room rather than leaving a gap, which can change the size
    ''' of every control beside it.
    ''' </summary>
    Friend WithEvents EmptySpaceItem12 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutControl5 As DevExpress.XtraLayout.LayoutControl
    ''' <summary>
    ''' Assigning a new object to a WithEvents field such as SimpleButton3 detaches its Handles
    ''' handlers from the old button and attaches them to the new one. Setting the field to Nothing
    ''' leaves the button on screen clickable, but with no handler.
    ''' </summary>
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Properties.Items can hold any objects, and the list shows each one through its ToString.
    ''' Comparing EditValue with a string matches only when the stored items are themselves strings.
    ''' </summary>
    Friend WithEvents ComboBoxEdit19 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit20 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEdit21 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit22 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit13 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEdit23 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit14 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit15 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEdit24 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit25 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit26 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit27 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit28 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit29 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit30 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit31 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit32 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit33 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit34 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit35 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit36 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit37 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit38 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit39 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit40 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit41 As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' A SimpleButton with Enabled set to False raises no Click from either the mouse or the
    ''' keyboard, so disabling it is enough to keep its handler from running through user input.
    ''' </summary>
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem40 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem41 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem42 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem43 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem44 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem45 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem46 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem47 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem48 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem49 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem50 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem51 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem52 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem53 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem54 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem55 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem56 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem57 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem58 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem59 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup11 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem60 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem61 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem62 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem63 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem64 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem65 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem66 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem67 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem68 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem69 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem70 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem71 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem72 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem13 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem73 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem74 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem75 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem14 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' Controls on an XtraTabPage that is not selected still exist and keep their values, so code
    ''' can read or set them without switching tabs. Setting PageVisible to False hides the page's
    ''' tab header without disposing the page.
    ''' </summary>
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' SplitContainerControl9 keeps its children in Panel1 and Panel2 rather than holding them
    ''' directly. A search through SplitContainerControl9.Controls finds only the two panels, so a
    ''' recursive search has to descend into each panel.
    ''' </summary>
    Friend WithEvents SplitContainerControl9 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutControl6 As DevExpress.XtraLayout.LayoutControl
    ''' <summary>
    ''' Properties.ReadOnly lets the user select and copy text but not change it, whereas Enabled
    ''' set to False greys the field out and blocks selection. In both cases code can still assign
    ''' EditValue.
    ''' </summary>
    Friend WithEvents TextEdit16 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit17 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit18 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEdit42 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit19 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit20 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit21 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit22 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEdit43 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit23 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit24 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit25 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit26 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEdit44 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit45 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit46 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit27 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit28 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit29 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit30 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit31 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit32 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit33 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit34 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit35 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit36 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit37 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit38 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Calling PerformClick on a SimpleButton raises the same Click event a user would, so code
    ''' that triggers the button this way goes through every check in its handler.
    ''' </summary>
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A group's TextVisible setting controls only its caption bar. Hiding the caption does not
    ''' hide the items below it.
    ''' </summary>
    Friend WithEvents LayoutControlGroup12 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem76 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem77 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem78 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem79 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem80 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem81 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem82 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem83 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem84 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem85 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem86 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem87 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem88 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem89 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem90 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem91 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem92 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem93 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem94 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem95 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem96 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem97 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem98 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem99 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup13 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem100 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem101 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem102 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem15 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem16 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem103 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem104 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem105 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem17 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem18 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' Controls placed inside GroupControl6 are disposed when the group is disposed. A reference
    ''' kept elsewhere to one of them points to a disposed control once the form has been closed and
    ''' disposed.
    ''' </summary>
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutControl7 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ComboBoxEdit47 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit39 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEdit48 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit40 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit41 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit42 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit43 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit44 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit45 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit46 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEdit49 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit47 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Text read from a TextEdit keeps any leading and trailing spaces as typed. Integer.TryParse
    ''' accepts them, so " 42 " parses to 42, but a plain string comparison of " 42 " with "42" is
    ''' False.
    ''' </summary>
    Friend WithEvents TextEdit48 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Despite its name, this field is a DevExpress TextEdit. Code written for a Windows Forms
    ''' TextBox cannot be used on it unchanged.
    ''' </summary>
    Friend WithEvents TextBox1 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' SelectedItem returns Nothing when no item matches the current value. Calling ToString on it
    ''' then throws a NullReferenceException, so it has to be tested with Is Nothing first.
    ''' </summary>
    Friend WithEvents ComboBoxEdit50 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit51 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit52 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit49 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEdit53 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit54 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit50 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit51 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit52 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEdit55 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit56 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit57 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit53 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboBoxEdit58 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit59 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit60 As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' A second click arriving while this button's Click handler is still running on the UI thread
    ''' waits until the handler returns. If the handler calls Application.DoEvents, that waiting
    ''' click can run the handler again inside the first call.
    ''' </summary>
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup14 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem106 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem107 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem108 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem109 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem110 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem111 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem112 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem113 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem19 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem114 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem115 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem116 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem117 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem118 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem119 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem120 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem121 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem122 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem123 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem124 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem125 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem126 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem127 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem128 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem129 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem130 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem131 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem132 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem133 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem134 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem135 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem136 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem20 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem21 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem22 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem137 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Showing XtraTabPage3 to the user means making it the SelectedTabPage of its tab control.
    ''' Setting PageVisible to True only restores its tab header and does not select it.
    ''' </summary>
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' SplitterPosition is measured in pixels. A fixed value of 600 in a container 640 pixels wide
    ''' leaves the other panel about 40 pixels, so a position that fits a large window can squeeze
    ''' one panel almost to nothing in a small one.
    ''' </summary>
    Friend WithEvents SplitContainerControl10 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SplitContainerControl11 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SplitContainerControl12 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SplitContainerControl13 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutControl8 As DevExpress.XtraLayout.LayoutControl
    ''' <summary>
    ''' When Properties.TextEditStyle is Standard, users can type text that is not in the list. With
    ''' DisableTextEditor they can only pick listed items, which rules out free text that matches no
    ''' item.
    ''' </summary>
    Friend WithEvents ComboBoxEdit61 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit62 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit63 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup15 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem138 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem139 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem140 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' PanelVisibility can show Panel1 or Panel2 alone. The hidden panel and the controls inside it
    ''' stay alive and keep their values until it is shown again.
    ''' </summary>
    Friend WithEvents SplitContainerControl14 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' The order of tabs on screen follows the order of pages in the tab control's TabPages
    ''' collection, not the numbers in the field names.
    ''' </summary>
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SplitContainerControl15 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SplitContainerControl16 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl18 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl19 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl21 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' If DialogResult is set on this button and the form is opened with ShowDialog, a click closes
    ''' the form with that result once the Click handler has run.
    ''' </summary>
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' This is also a plain Windows Forms TabControl, with the same API difference from the
    ''' DevExpress tab controls as tcConnectionType.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' A Windows Forms TabPage cannot be hidden by setting Visible, because its tab header stays.
    ''' It has to be removed from TabControl1.TabPages, and when it is added back with Add it goes
    ''' to the end unless Insert is used.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEdit64 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit65 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEdit66 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' PasswordChar and UseSystemPasswordChar change only what is drawn. Text and EditValue still
    ''' return the characters exactly as typed.
    ''' </summary>
    Friend WithEvents TextEdit54 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit55 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Once an image is assigned, PictureEdit1.Image holds it; when the editor is empty, Image is
    ''' Nothing. Code that draws or saves the picture has to check for Nothing first.
    ''' </summary>
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' This is a second MenuStrip on the form. Its items are declared separately from those of
    ''' MenuStrip1, so handlers bound to one strip's items do not fire for the other.
    ''' </summary>
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' A ToolStripMenuItem is not a Control and has no Invoke method. Code on another thread that
    ''' changes its Text or Enabled has to marshal the change through the form's Invoke or
    ''' BeginInvoke.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' If this item has drop-down items, setting its Enabled to False stops the drop-down from
    ''' opening. Every child item then becomes unreachable, although each child keeps its own
    ''' Enabled value.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' With CheckOnClick left False, a click does not toggle Checked, so any tick mark on this item
    ''' has to be set by code.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Items on a StatusStrip are laid out left to right. A label with Spring set to True takes
    ''' whatever width the other items leave.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' After LblStatus.Text is set, the new text is not painted until the UI thread returns to its
    ''' message loop. A long-running loop on that thread shows only the last value, and only once
    ''' the loop ends.
    ''' </summary>
    Friend WithEvents LblStatus As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' These user controls are declared Public, so code outside this assembly can reach them and
    ''' their members through the form. UCConfig below is Friend and visible only inside the
    ''' assembly.
    ''' </summary>
    Public WithEvents UcReg As MJEX2.UCRegulator
    ''' <summary>
    ''' Events from this control reach the form only through Handles clauses on this field or
    ''' through AddHandler calls. Replacing the object in the field moves the Handles-based wiring
    ''' to the new object, but AddHandler wiring stays on the old one.
    ''' </summary>
    Public WithEvents UcComm As MJEX2.UCCommunications
    ''' <summary>
    ''' This is the one configuration control declared Friend rather than Public. Code in another
    ''' assembly that reaches the other user controls cannot reach this one.
    ''' </summary>
    Friend WithEvents UCConfig As MJEX2.Config
    Public WithEvents UCAdvConfig As MJEX2.AdvConfig
    ''' <summary>
    ''' If this control sits in the form's control tree, it is disposed together with the form.
    ''' Another class that keeps this Public reference after the form closes then holds a disposed
    ''' control, and most calls on it throw ObjectDisposedException.
    ''' </summary>
    Public WithEvents UcMeterMain As MJEX2.UCMeter
    Public WithEvents UcLogSetup1 As MJEX2.UCLogSetup
    Public WithEvents UcCountersMain As MJEX2.UCCounters
    Public WithEvents UCFwdReverseDemand As MJEX2.UCFwdReverseDemand
    Public WithEvents UcLogs1 As MJEX2.UCLogs
    Public WithEvents UcQuickKey1 As MJEX2.UCQuickKey
    ''' <summary>
    ''' The type names ucDiagnostics, ucPasswords and ucAlerts start with a lower-case letter, but
    ''' Visual Basic names are case-insensitive, so MJEX2.UCDiagnostics names the same type as
    ''' MJEX2.ucDiagnostics.
    ''' </summary>
    Public WithEvents UcDiagnostics1 As MJEX2.ucDiagnostics
    Public WithEvents UcPasswords1 As MJEX2.ucPasswords
    Public WithEvents UcAlerts1 As MJEX2.ucAlerts
    Public WithEvents UcCommonControls1 As MJEX2.UCCommonControls
    Public WithEvents UcPseudoManual1 As MJEX2.UCPseudoManual
    ''' <summary>
    ''' This item is declared WithEvents, so any Handles clause naming it binds only while this
    ''' field refers to a menu item.
    ''' </summary>
    Friend WithEvents TSMISaveConfig As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' If ShortcutKeys is set on this item, the key combination raises Click even while the menu is
    ''' closed, but not while the item is disabled.
    ''' </summary>
    Friend WithEvents SelectConfigFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Setting PageEnabled to False keeps tpMaintenance's tab header visible but stops it from
    ''' being selected. PageVisible set to False removes the header instead.
    ''' </summary>
    Friend WithEvents tpMaintenance As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' A control docked with Fill inside GCMaintenance takes the area below the group's caption,
    ''' not the whole group.
    ''' </summary>
    Friend WithEvents GCMaintenance As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' This is Public like the other tab user controls. If the field is replaced at run time, the
    ''' Handles handlers move to the new control, but the control already placed on GCMaintenance
    ''' stays there.
    ''' </summary>
    Public WithEvents UcMaintenance1 As MJEX2.UCMaintenance

    ''' <summary>
    ''' These masks keep only low bits, so a packed field has to sit at bit 0 before it is masked.
    ''' Each mask's width caps what can come back: &amp;H1F is five bits, 0 to 31, which covers
    ''' hours 0 to 23, but 24 to 31 also pass unchanged. The mask alone never rejects an
    ''' out-of-range hour.
    ''' </summary>
    Private Const PACKED_HOUR_MASK = &H1F
    ''' <summary>
    ''' Six bits, 0 to 63, are enough for minutes 0 to 59. For example, &amp;H7B And &amp;H3F gives
    ''' &amp;H3B, which is 59. Values 60 to 63 still pass the mask.
    ''' </summary>
    Private Const PACKED_MINUTE_MASK = &H3F
    ''' <summary>
    ''' The same five-bit width as the hour mask, so anything above 31 is cut to its low bits. For
    ''' example, 45 And &amp;H1F gives 13, not an error.
    ''' </summary>
    Private Const PACKED_BISECOND_MASK = &H1F
    ''' <summary>
    ''' This is a one-bit mask, so it yields only 0 or 1. It is meant to be read together with
    ''' PACKED_SECOND_SHIFT below.
    ''' </summary>
    Private Const PACKED_SECOND_MASK = &H1
    ''' <summary>
    ''' Shifting left by one doubles a value, so 29 becomes 58. That leaves bit 0 free for the
    ''' single bit kept by PACKED_SECOND_MASK, and the sum then covers both even and odd results.
    ''' </summary>
    Private Const PACKED_SECOND_SHIFT = 1
    ''' <summary>
    ''' Six bits, 0 to 63. If this mask is widened, PACKED_FIRST_YEAR gives a larger top year, and
    ''' neighbouring bits of the packed value are pulled in.
    ''' </summary>
    Private Const PACKED_YEAR_MASK = &H3F
    ''' <summary>
    ''' Five bits, 0 to 31, cover days 1 to 31. A 0 passes the mask, and so does 31 in a month that
    ''' has fewer days. Neither is caught here.
    ''' </summary>
    Private Const PACKED_DAY_MASK = &H1F

    ''' <summary>
    ''' Both helpers start as Nothing. Any member access on one before it has been assigned throws a
    ''' NullReferenceException, so code using them has to run after they are created.
    ''' </summary>
    Dim serUtil As SerialCommUtil
    ''' <summary>
    ''' Dim at class level declares a Private field. Unlike the Friend fields above, serUtil and
    ''' netUtil can be reached only by code in this class, including its other partial parts.
    ''' </summary>
    Dim netUtil As NetworkCommUtil


    ''' <summary>
    ''' These Public fields start as Nothing, and other classes may assign or replace them at any
    ''' time. Any member access on one of them before assignment throws a NullReferenceException.
    ''' </summary>
    Public updateReadChanger As updateRead
    ''' <summary>
    ''' These are plain fields, not properties, so the form gets no notice when another class
    ''' replaces one. Code here sees the new value only on its next read of the field.
    ''' </summary>
    Public updateStatusChanger As updateStatus
    ''' <summary>
    ''' A caller that copies this field into a local variable keeps using the object it copied, even
    ''' if the field is replaced afterwards.
    ''' </summary>
    Public updateDownloadStatusChanger As updateDownloadStatus
    Public writeCompleteChanger As writeComplete
    ''' <summary>
    ''' Another class may set this field at any time, so reading it twice in one method can yield
    ''' two different objects. Reading it once into a local gives the method one consistent value.
    ''' </summary>
    Public logTimeoutChanger As updateLogFile
    ''' <summary>
    ''' This is Nothing until set, which is not the same as an empty string. String comparisons with
    ''' = treat Nothing and "" as equal, but member calls such as Length on Nothing throw.
    ''' </summary>
    Public selectedWriteType As String
    ''' <summary>
    ''' This holds its type's default value until the form assigns it. It is Public, so other
    ''' classes may change it between steps.
    ''' </summary>
    Public currCommandType As COMMANDTYPE

End Class
