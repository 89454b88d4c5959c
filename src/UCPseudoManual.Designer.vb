<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCPseudoManual
    Inherits System.Windows.Forms.UserControl

    'UserControl générée pour remplacer la méthode Dispose afin de nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.GCLogs = New DevExpress.XtraEditors.GroupControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CBEMode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBERemoteLocal = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBEAutoInhib = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMDLower = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdRefreshMode = New DevExpress.XtraEditors.SimpleButton()
        Me.CMDRaise = New DevExpress.XtraEditors.SimpleButton()
        Me.CMDDragHandReset = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdWriteAutoInhib = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdWriteRemoteLocal = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDragHandReset = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMode = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.GCLogs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCLogs.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.CBEMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBERemoteLocal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEAutoInhib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDragHandReset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCLogs
        '
        Me.GCLogs.Controls.Add(Me.LayoutControl1)
        Me.GCLogs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCLogs.Location = New System.Drawing.Point(0, 0)
        Me.GCLogs.Name = "GCLogs"
        Me.GCLogs.Size = New System.Drawing.Size(538, 499)
        Me.GCLogs.TabIndex = 1
        Me.GCLogs.Text = "Logs"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.Color.Black
        Me.LayoutControl1.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl1.Controls.Add(Me.CBEMode)
        Me.LayoutControl1.Controls.Add(Me.CBERemoteLocal)
        Me.LayoutControl1.Controls.Add(Me.CBEAutoInhib)
        Me.LayoutControl1.Controls.Add(Me.CMDLower)
        Me.LayoutControl1.Controls.Add(Me.CmdRefreshMode)
        Me.LayoutControl1.Controls.Add(Me.CMDRaise)
        Me.LayoutControl1.Controls.Add(Me.CMDDragHandReset)
        Me.LayoutControl1.Controls.Add(Me.CmdWriteAutoInhib)
        Me.LayoutControl1.Controls.Add(Me.CmdWriteRemoteLocal)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(534, 477)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'CBEMode
        '
        Me.CBEMode.Location = New System.Drawing.Point(84, 12)
        Me.CBEMode.Name = "CBEMode"
        Me.CBEMode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.CBEMode.Properties.ReadOnly = True
        Me.CBEMode.Size = New System.Drawing.Size(162, 20)
        Me.CBEMode.StyleController = Me.LayoutControl1
        Me.CBEMode.TabIndex = 19
        Me.CBEMode.Tag = "1,62"
        '
        'CBERemoteLocal
        '
        Me.CBERemoteLocal.Location = New System.Drawing.Point(84, 90)
        Me.CBERemoteLocal.Name = "CBERemoteLocal"
        Me.CBERemoteLocal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBERemoteLocal.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBERemoteLocal.Size = New System.Drawing.Size(162, 20)
        Me.CBERemoteLocal.StyleController = Me.LayoutControl1
        Me.CBERemoteLocal.TabIndex = 18
        Me.CBERemoteLocal.Tag = "1,61"
        '
        'CBEAutoInhib
        '
        Me.CBEAutoInhib.Location = New System.Drawing.Point(84, 64)
        Me.CBEAutoInhib.Name = "CBEAutoInhib"
        Me.CBEAutoInhib.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEAutoInhib.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBEAutoInhib.Size = New System.Drawing.Size(162, 20)
        Me.CBEAutoInhib.StyleController = Me.LayoutControl1
        Me.CBEAutoInhib.TabIndex = 17
        Me.CBEAutoInhib.Tag = "1,59"
        '
        'CMDLower
        '
        Me.CMDLower.Enabled = False
        Me.CMDLower.Location = New System.Drawing.Point(131, 38)
        Me.CMDLower.Name = "CMDLower"
        Me.CMDLower.Size = New System.Drawing.Size(115, 22)
        Me.CMDLower.StyleController = Me.LayoutControl1
        Me.CMDLower.TabIndex = 16
        Me.CMDLower.Tag = "{14,1,58}"
        Me.CMDLower.Text = "Lower"
        '
        'CmdRefreshMode
        '
        Me.CmdRefreshMode.Enabled = False
        Me.CmdRefreshMode.Location = New System.Drawing.Point(250, 12)
        Me.CmdRefreshMode.Name = "CmdRefreshMode"
        Me.CmdRefreshMode.Size = New System.Drawing.Size(115, 22)
        Me.CmdRefreshMode.StyleController = Me.LayoutControl1
        Me.CmdRefreshMode.TabIndex = 14
        Me.CmdRefreshMode.Tag = "14"
        Me.CmdRefreshMode.Text = "Read"
        '
        'CMDRaise
        '
        Me.CMDRaise.Enabled = False
        Me.CMDRaise.Location = New System.Drawing.Point(12, 38)
        Me.CMDRaise.Name = "CMDRaise"
        Me.CMDRaise.Size = New System.Drawing.Size(115, 22)
        Me.CMDRaise.StyleController = Me.LayoutControl1
        Me.CMDRaise.TabIndex = 10
        Me.CMDRaise.Tag = "{14,1,57}"
        Me.CMDRaise.Text = "Raise"
        '
        'CMDDragHandReset
        '
        Me.CMDDragHandReset.Enabled = False
        Me.CMDDragHandReset.Location = New System.Drawing.Point(250, 38)
        Me.CMDDragHandReset.Name = "CMDDragHandReset"
        Me.CMDDragHandReset.Size = New System.Drawing.Size(115, 22)
        Me.CMDDragHandReset.StyleController = Me.LayoutControl1
        Me.CMDDragHandReset.TabIndex = 10
        Me.CMDDragHandReset.Tag = "{14,1,60}"
        Me.CMDDragHandReset.Text = "Drag hand reset"
        '
        'CmdWriteAutoInhib
        '
        Me.CmdWriteAutoInhib.Enabled = False
        Me.CmdWriteAutoInhib.Location = New System.Drawing.Point(250, 64)
        Me.CmdWriteAutoInhib.Name = "CmdWriteAutoInhib"
        Me.CmdWriteAutoInhib.Size = New System.Drawing.Size(115, 22)
        Me.CmdWriteAutoInhib.StyleController = Me.LayoutControl1
        Me.CmdWriteAutoInhib.TabIndex = 13
        Me.CmdWriteAutoInhib.Tag = "{14,1,59}"
        Me.CmdWriteAutoInhib.Text = "Write"
        '
        'CmdWriteRemoteLocal
        '
        Me.CmdWriteRemoteLocal.Enabled = False
        Me.CmdWriteRemoteLocal.Location = New System.Drawing.Point(250, 90)
        Me.CmdWriteRemoteLocal.Name = "CmdWriteRemoteLocal"
        Me.CmdWriteRemoteLocal.Size = New System.Drawing.Size(115, 22)
        Me.CmdWriteRemoteLocal.StyleController = Me.LayoutControl1
        Me.CmdWriteRemoteLocal.TabIndex = 13
        Me.CmdWriteRemoteLocal.Tag = "{14,1,61}"
        Me.CmdWriteRemoteLocal.Text = "Write"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.EmptySpaceItem4, Me.LayoutControlItem1, Me.LayoutControlItem3, Me.EmptySpaceItem2, Me.LayoutControlItem2, Me.LayoutControlItem4, Me.LayoutControlItem6, Me.LayoutControlItem8, Me.LCIDragHandReset, Me.LCIMode})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(534, 477)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.CMDRaise
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 104)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(357, 353)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.CmdRefreshMode
        Me.LayoutControlItem1.Location = New System.Drawing.Point(238, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.CMDLower
        Me.LayoutControlItem3.Location = New System.Drawing.Point(119, 26)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(357, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(157, 457)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.CBEAutoInhib
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(126, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(238, 26)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "Auto inhibhit:"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(69, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.CBERemoteLocal
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(126, 24)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(238, 26)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.Text = "Remote/Local:"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(69, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.CmdWriteAutoInhib
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem10"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(238, 52)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.Text = "LayoutControlItem10"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.CmdWriteRemoteLocal
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem10"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(238, 78)
        Me.LayoutControlItem8.MaxSize = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem8.MinSize = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem8.Text = "LayoutControlItem10"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LCIDragHandReset
        '
        Me.LCIDragHandReset.Control = Me.CMDDragHandReset
        Me.LCIDragHandReset.CustomizationFormText = "LayoutControlItem7"
        Me.LCIDragHandReset.Location = New System.Drawing.Point(238, 26)
        Me.LCIDragHandReset.MaxSize = New System.Drawing.Size(119, 26)
        Me.LCIDragHandReset.MinSize = New System.Drawing.Size(119, 26)
        Me.LCIDragHandReset.Name = "LCIDragHandReset"
        Me.LCIDragHandReset.Size = New System.Drawing.Size(119, 26)
        Me.LCIDragHandReset.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDragHandReset.Text = "Drag hand reset"
        Me.LCIDragHandReset.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIDragHandReset.TextVisible = False
        '
        'LCIMode
        '
        Me.LCIMode.Control = Me.CBEMode
        Me.LCIMode.Location = New System.Drawing.Point(0, 0)
        Me.LCIMode.Name = "LCIMode"
        Me.LCIMode.Size = New System.Drawing.Size(238, 26)
        Me.LCIMode.Text = "Mode:"
        Me.LCIMode.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIMode.TextSize = New System.Drawing.Size(69, 13)
        '
        'UCPseudoManual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GCLogs)
        Me.Name = "UCPseudoManual"
        Me.Size = New System.Drawing.Size(538, 499)
        CType(Me.GCLogs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCLogs.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.CBEMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBERemoteLocal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEAutoInhib.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDragHandReset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCLogs As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents CMDLower As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdRefreshMode As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CMDRaise As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CMDDragHandReset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCIDragHandReset As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CBERemoteLocal As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBEAutoInhib As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CmdWriteAutoInhib As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdWriteRemoteLocal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CBEMode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCIMode As DevExpress.XtraLayout.LayoutControlItem
End Class
