' Declares the display half of a Windows Forms user control that shows groups of DevExpress text
' editors inside layout items and forwards its read command to a host dashboard form. The host
' must first call loadUC, which stores a reference to the FrmDash instance in myParent. After
' that, a click on CmdRead does no work in this control and is routed to the host's own
' CmdRead_Click. Filling the editors with values is not done anywhere in this class; because they
' are Friend, other code in the same assembly, such as the host, can reach them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UCFwdReverseDemand
    Inherits System.Windows.Forms.UserControl

    ''' <summary> 
    ''' Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The editors come in groups of three: a value editor followed by its Min and Max editors.
    ''' Code that fills or reads one group needs to keep all three in step. WithEvents lets other
    ''' members wire event handlers to these editors with Handles clauses.
    ''' </summary>
    Friend WithEvents txtRDmdVld As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdVldMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdVldMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtDmdVs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtDmdVsMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtDmdVsMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdVcomp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdVcompMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdVcompMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdIld As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdIldMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdIldMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdPFKVAmax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdPFKVAmaxMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdPFKVAmaxMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdPFKVAmin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdPFKVAminMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdPFKVAminMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdKW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdKWMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdKWMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdKVAR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdKVARMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdKVARMax As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Each LayoutControlItem holds one editor within the DevExpress layout, which sets its
    ''' position and caption. Moving an editor in the grid means changing its item, not the editor
    ''' itself.
    ''' </summary>
    Friend WithEvents LayoutControlItem51 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem52 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem53 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem68 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem69 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem70 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem73 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem74 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem75 As DevExpress.XtraLayout.LayoutControlItem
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
    ''' <summary>
    ''' This is one more value, Min and Max group, declared apart from the earlier groups but
    ''' following the same pattern.
    ''' </summary>
    Friend WithEvents txtRDmdKVA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdKVAMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRDmdKVAMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem56 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem63 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Empty space items pad the layout grid and hold no controls.
    ''' </summary>
    Friend WithEvents EmptySpaceItem18 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem19 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem

    ''' <summary>
    ''' This is the host dashboard. It stays Nothing until loadUC runs, and it is the only link this
    ''' control has back to its host.
    ''' </summary>
    Private myParent As FrmDash

    ''' <summary>
    ''' This must be called before the user can click CmdRead, because the click handler
    ''' dereferences myParent. Only the reference is stored. myDash is never reassigned, so ByRef
    ''' leaves the caller's variable unchanged.
    ''' </summary>
    Public Sub loadUC(ByRef myDash As FrmDash)
        myParent = myDash
    End Sub

    ''' <summary>
    ''' The Handles clause binds this method to CmdRead's Click event. The original sender and event
    ''' arguments are passed on unchanged, so the host's handler sees this control's button as the
    ''' sender.
    ''' </summary>
    Private Sub CmdRead_Click(sender As Object, e As EventArgs) Handles CmdRead.Click
        myParent.CmdRead_Click(sender, e)
    End Sub

End Class
