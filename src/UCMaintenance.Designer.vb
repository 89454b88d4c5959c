<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCMaintenance
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GCSettings = New DevExpress.XtraEditors.GroupControl()
        Me.LCAdvConfig = New DevExpress.XtraLayout.LayoutControl()
        Me.CmdRead = New DevExpress.XtraEditors.SimpleButton()
        Me.CBEBalanceWinding = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMETapChangerType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMBEMaintain = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmdWrite = New DevExpress.XtraEditors.SimpleButton()
        Me.CMBERangeOfRegulation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LCGAdvConfig = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIMaintain = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITapChangerType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBalanceWinding = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRangeOfRegulation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitLeftMain = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GCClearData = New DevExpress.XtraEditors.GroupControl()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.CmdClearData = New DevExpress.XtraEditors.SimpleButton()
        Me.CMBEClearData = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LCIMaintenance = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIClearData = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GCStatuses = New DevExpress.XtraEditors.GroupControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.cmbCon0Status = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbCon6Status = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMBECon5Status = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbCon4Status = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbCon3Status = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbCon2Status = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbCon1Status = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbMovingCon = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbConsOv = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMBECon7Status = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMBECon8Status = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIConsOv = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMovingCon = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICon1Status = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICon2Status = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICon3Status = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICon4Status = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICon5Status = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICon6Status = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICon0Status = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICon7Status = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICon8Status = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.GCSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCSettings.SuspendLayout()
        CType(Me.LCAdvConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LCAdvConfig.SuspendLayout()
        CType(Me.CBEBalanceWinding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMETapChangerType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBEMaintain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBERangeOfRegulation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGAdvConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMaintain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITapChangerType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBalanceWinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRangeOfRegulation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.SplitLeftMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitLeftMain.SuspendLayout()
        CType(Me.GCClearData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCClearData.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.CMBEClearData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIClearData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCStatuses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCStatuses.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.cmbCon0Status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCon6Status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBECon5Status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCon4Status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCon3Status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCon2Status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCon1Status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMovingCon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbConsOv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBECon7Status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBECon8Status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIConsOv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMovingCon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICon1Status, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICon2Status, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICon3Status, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICon4Status, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICon5Status, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICon6Status, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICon0Status, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICon7Status, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICon8Status, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCSettings
        '
        Me.GCSettings.Controls.Add(Me.LCAdvConfig)
        Me.GCSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCSettings.Location = New System.Drawing.Point(0, 0)
        Me.GCSettings.Name = "GCSettings"
        Me.GCSettings.Size = New System.Drawing.Size(304, 176)
        Me.GCSettings.TabIndex = 2
        Me.GCSettings.Text = "Settings"
        '
        'LCAdvConfig
        '
        Me.LCAdvConfig.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.Color.Black
        Me.LCAdvConfig.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LCAdvConfig.Controls.Add(Me.CmdRead)
        Me.LCAdvConfig.Controls.Add(Me.CBEBalanceWinding)
        Me.LCAdvConfig.Controls.Add(Me.CMETapChangerType)
        Me.LCAdvConfig.Controls.Add(Me.CMBEMaintain)
        Me.LCAdvConfig.Controls.Add(Me.CmdWrite)
        Me.LCAdvConfig.Controls.Add(Me.CMBERangeOfRegulation)
        Me.LCAdvConfig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LCAdvConfig.Location = New System.Drawing.Point(2, 20)
        Me.LCAdvConfig.Name = "LCAdvConfig"
        Me.LCAdvConfig.Root = Me.LCGAdvConfig
        Me.LCAdvConfig.Size = New System.Drawing.Size(300, 154)
        Me.LCAdvConfig.TabIndex = 0
        Me.LCAdvConfig.Text = "Adv Config"
        '
        'CmdRead
        '
        Me.CmdRead.Enabled = False
        Me.CmdRead.Location = New System.Drawing.Point(66, 12)
        Me.CmdRead.Name = "CmdRead"
        Me.CmdRead.Size = New System.Drawing.Size(85, 22)
        Me.CmdRead.StyleController = Me.LCAdvConfig
        Me.CmdRead.TabIndex = 40
        Me.CmdRead.Tag = "15"
        Me.CmdRead.Text = "Read"
        '
        'CBEBalanceWinding
        '
        Me.CBEBalanceWinding.Location = New System.Drawing.Point(117, 86)
        Me.CBEBalanceWinding.Name = "CBEBalanceWinding"
        Me.CBEBalanceWinding.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEBalanceWinding.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBEBalanceWinding.Size = New System.Drawing.Size(123, 20)
        Me.CBEBalanceWinding.StyleController = Me.LCAdvConfig
        Me.CBEBalanceWinding.TabIndex = 26
        Me.CBEBalanceWinding.Tag = "10,211"
        '
        'CMETapChangerType
        '
        Me.CMETapChangerType.Location = New System.Drawing.Point(117, 62)
        Me.CMETapChangerType.Name = "CMETapChangerType"
        Me.CMETapChangerType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMETapChangerType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMETapChangerType.Size = New System.Drawing.Size(123, 20)
        Me.CMETapChangerType.StyleController = Me.LCAdvConfig
        Me.CMETapChangerType.TabIndex = 6
        Me.CMETapChangerType.Tag = "10,210"
        '
        'CMBEMaintain
        '
        Me.CMBEMaintain.Location = New System.Drawing.Point(117, 38)
        Me.CMBEMaintain.Name = "CMBEMaintain"
        Me.CMBEMaintain.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBEMaintain.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBEMaintain.Size = New System.Drawing.Size(123, 20)
        Me.CMBEMaintain.StyleController = Me.LCAdvConfig
        Me.CMBEMaintain.TabIndex = 4
        Me.CMBEMaintain.Tag = "10,209"
        '
        'CmdWrite
        '
        Me.CmdWrite.Enabled = False
        Me.CmdWrite.Location = New System.Drawing.Point(155, 12)
        Me.CmdWrite.Name = "CmdWrite"
        Me.CmdWrite.Size = New System.Drawing.Size(85, 22)
        Me.CmdWrite.StyleController = Me.LCAdvConfig
        Me.CmdWrite.TabIndex = 16
        Me.CmdWrite.Tag = "15"
        Me.CmdWrite.Text = "Write"
        '
        'CMBERangeOfRegulation
        '
        Me.CMBERangeOfRegulation.Location = New System.Drawing.Point(117, 110)
        Me.CMBERangeOfRegulation.Name = "CMBERangeOfRegulation"
        Me.CMBERangeOfRegulation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBERangeOfRegulation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBERangeOfRegulation.Size = New System.Drawing.Size(123, 20)
        Me.CMBERangeOfRegulation.StyleController = Me.LCAdvConfig
        Me.CMBERangeOfRegulation.TabIndex = 6
        Me.CMBERangeOfRegulation.Tag = "10,212"
        '
        'LCGAdvConfig
        '
        Me.LCGAdvConfig.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGAdvConfig.GroupBordersVisible = False
        Me.LCGAdvConfig.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIMaintain, Me.LCITapChangerType, Me.LCIBalanceWinding, Me.EmptySpaceItem2, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LCIRangeOfRegulation, Me.EmptySpaceItem7})
        Me.LCGAdvConfig.Location = New System.Drawing.Point(0, 0)
        Me.LCGAdvConfig.Name = "Root"
        Me.LCGAdvConfig.Size = New System.Drawing.Size(300, 154)
        Me.LCGAdvConfig.TextVisible = False
        '
        'LCIMaintain
        '
        Me.LCIMaintain.Control = Me.CMBEMaintain
        Me.LCIMaintain.Location = New System.Drawing.Point(0, 26)
        Me.LCIMaintain.MaxSize = New System.Drawing.Size(280, 24)
        Me.LCIMaintain.MinSize = New System.Drawing.Size(280, 24)
        Me.LCIMaintain.Name = "LCIMaintain"
        Me.LCIMaintain.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIMaintain.Size = New System.Drawing.Size(280, 24)
        Me.LCIMaintain.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMaintain.Text = "Maintain"
        Me.LCIMaintain.TextSize = New System.Drawing.Size(102, 13)
        '
        'LCITapChangerType
        '
        Me.LCITapChangerType.Control = Me.CMETapChangerType
        Me.LCITapChangerType.Location = New System.Drawing.Point(0, 50)
        Me.LCITapChangerType.MaxSize = New System.Drawing.Size(280, 24)
        Me.LCITapChangerType.MinSize = New System.Drawing.Size(280, 24)
        Me.LCITapChangerType.Name = "LCITapChangerType"
        Me.LCITapChangerType.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCITapChangerType.Size = New System.Drawing.Size(280, 24)
        Me.LCITapChangerType.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCITapChangerType.Text = "Tap Changer Type:"
        Me.LCITapChangerType.TextSize = New System.Drawing.Size(102, 13)
        '
        'LCIBalanceWinding
        '
        Me.LCIBalanceWinding.Control = Me.CBEBalanceWinding
        Me.LCIBalanceWinding.Location = New System.Drawing.Point(0, 74)
        Me.LCIBalanceWinding.MaxSize = New System.Drawing.Size(280, 24)
        Me.LCIBalanceWinding.MinSize = New System.Drawing.Size(280, 24)
        Me.LCIBalanceWinding.Name = "LCIBalanceWinding"
        Me.LCIBalanceWinding.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIBalanceWinding.Size = New System.Drawing.Size(280, 24)
        Me.LCIBalanceWinding.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIBalanceWinding.Text = "Balance Winding:"
        Me.LCIBalanceWinding.TextSize = New System.Drawing.Size(102, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(54, 26)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.CmdRead
        Me.LayoutControlItem1.Location = New System.Drawing.Point(54, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(89, 26)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(89, 26)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(89, 26)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.CmdWrite
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItemWrite"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(143, 0)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(137, 26)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(137, 26)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(137, 26)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "LayoutControlItemWrite"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LCIRangeOfRegulation
        '
        Me.LCIRangeOfRegulation.Control = Me.CMBERangeOfRegulation
        Me.LCIRangeOfRegulation.CustomizationFormText = "Tap Changer Type:"
        Me.LCIRangeOfRegulation.Location = New System.Drawing.Point(0, 98)
        Me.LCIRangeOfRegulation.MaxSize = New System.Drawing.Size(280, 24)
        Me.LCIRangeOfRegulation.MinSize = New System.Drawing.Size(280, 24)
        Me.LCIRangeOfRegulation.Name = "LCIRangeOfRegulation"
        Me.LCIRangeOfRegulation.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIRangeOfRegulation.Size = New System.Drawing.Size(280, 24)
        Me.LCIRangeOfRegulation.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIRangeOfRegulation.Tag = "10,212"
        Me.LCIRangeOfRegulation.Text = "Range of Regulation:"
        Me.LCIRangeOfRegulation.TextSize = New System.Drawing.Size(102, 13)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 122)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(280, 12)
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SplitLeftMain)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GCStatuses)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(900, 570)
        Me.SplitContainerControl1.SplitterPosition = 304
        Me.SplitContainerControl1.TabIndex = 41
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'SplitLeftMain
        '
        Me.SplitLeftMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitLeftMain.Horizontal = False
        Me.SplitLeftMain.Location = New System.Drawing.Point(0, 0)
        Me.SplitLeftMain.Name = "SplitLeftMain"
        '
        'SplitLeftMain.Panel1
        '
        Me.SplitLeftMain.Panel1.Controls.Add(Me.GCSettings)
        Me.SplitLeftMain.Panel1.Text = "Panel1"
        '
        'SplitLeftMain.Panel2
        '
        Me.SplitLeftMain.Panel2.Controls.Add(Me.GCClearData)
        Me.SplitLeftMain.Panel2.Text = "Panel2"
        Me.SplitLeftMain.Size = New System.Drawing.Size(304, 570)
        Me.SplitLeftMain.SplitterPosition = 176
        Me.SplitLeftMain.TabIndex = 41
        Me.SplitLeftMain.Text = "SplitContainerControl2"
        '
        'GCClearData
        '
        Me.GCClearData.Controls.Add(Me.LayoutControl2)
        Me.GCClearData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCClearData.Location = New System.Drawing.Point(0, 0)
        Me.GCClearData.Name = "GCClearData"
        Me.GCClearData.Size = New System.Drawing.Size(304, 389)
        Me.GCClearData.TabIndex = 41
        Me.GCClearData.Text = "Maintenance Data"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.CmdClearData)
        Me.LayoutControl2.Controls.Add(Me.CMBEClearData)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LCIMaintenance
        Me.LayoutControl2.Size = New System.Drawing.Size(300, 367)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'CmdClearData
        '
        Me.CmdClearData.Enabled = False
        Me.CmdClearData.Location = New System.Drawing.Point(116, 36)
        Me.CmdClearData.Name = "CmdClearData"
        Me.CmdClearData.Size = New System.Drawing.Size(124, 22)
        Me.CmdClearData.StyleController = Me.LayoutControl2
        Me.CmdClearData.TabIndex = 5
        Me.CmdClearData.Tag = "17"
        Me.CmdClearData.Text = "Clear Maintenance Data"
        '
        'CMBEClearData
        '
        Me.CMBEClearData.Location = New System.Drawing.Point(130, 12)
        Me.CMBEClearData.Name = "CMBEClearData"
        Me.CMBEClearData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBEClearData.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBEClearData.Size = New System.Drawing.Size(110, 20)
        Me.CMBEClearData.StyleController = Me.LayoutControl2
        Me.CMBEClearData.TabIndex = 4
        Me.CMBEClearData.Tag = "10,219"
        '
        'LCIMaintenance
        '
        Me.LCIMaintenance.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCIMaintenance.GroupBordersVisible = False
        Me.LCIMaintenance.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIClearData, Me.LayoutControlItem3, Me.EmptySpaceItem3, Me.EmptySpaceItem4})
        Me.LCIMaintenance.Location = New System.Drawing.Point(0, 0)
        Me.LCIMaintenance.Name = "LCIMaintenance"
        Me.LCIMaintenance.Size = New System.Drawing.Size(300, 367)
        Me.LCIMaintenance.TextVisible = False
        '
        'LCIClearData
        '
        Me.LCIClearData.Control = Me.CMBEClearData
        Me.LCIClearData.Location = New System.Drawing.Point(0, 0)
        Me.LCIClearData.MaxSize = New System.Drawing.Size(280, 24)
        Me.LCIClearData.MinSize = New System.Drawing.Size(280, 24)
        Me.LCIClearData.Name = "LCIClearData"
        Me.LCIClearData.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIClearData.Size = New System.Drawing.Size(280, 24)
        Me.LCIClearData.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIClearData.Text = "Clear Maintenance Data"
        Me.LCIClearData.TextSize = New System.Drawing.Size(115, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.CmdClearData
        Me.LayoutControlItem3.Location = New System.Drawing.Point(104, 24)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(176, 26)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(176, 26)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(176, 26)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'GCStatuses
        '
        Me.GCStatuses.Controls.Add(Me.LayoutControl1)
        Me.GCStatuses.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCStatuses.Location = New System.Drawing.Point(0, 0)
        Me.GCStatuses.Name = "GCStatuses"
        Me.GCStatuses.Size = New System.Drawing.Size(591, 570)
        Me.GCStatuses.TabIndex = 3
        Me.GCStatuses.Text = "Statuses"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.Color.Black
        Me.LayoutControl1.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl1.Controls.Add(Me.cmbCon0Status)
        Me.LayoutControl1.Controls.Add(Me.cmbCon6Status)
        Me.LayoutControl1.Controls.Add(Me.CMBECon5Status)
        Me.LayoutControl1.Controls.Add(Me.cmbCon4Status)
        Me.LayoutControl1.Controls.Add(Me.cmbCon3Status)
        Me.LayoutControl1.Controls.Add(Me.cmbCon2Status)
        Me.LayoutControl1.Controls.Add(Me.cmbCon1Status)
        Me.LayoutControl1.Controls.Add(Me.cmbMovingCon)
        Me.LayoutControl1.Controls.Add(Me.cmbConsOv)
        Me.LayoutControl1.Controls.Add(Me.CMBECon7Status)
        Me.LayoutControl1.Controls.Add(Me.CMBECon8Status)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(587, 548)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "Adv Config"
        '
        'cmbCon0Status
        '
        Me.cmbCon0Status.Location = New System.Drawing.Point(81, 60)
        Me.cmbCon0Status.Name = "cmbCon0Status"
        Me.cmbCon0Status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCon0Status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCon0Status.Size = New System.Drawing.Size(130, 20)
        Me.cmbCon0Status.StyleController = Me.LayoutControl1
        Me.cmbCon0Status.TabIndex = 39
        Me.cmbCon0Status.Tag = "10,222"
        '
        'cmbCon6Status
        '
        Me.cmbCon6Status.Location = New System.Drawing.Point(81, 204)
        Me.cmbCon6Status.Name = "cmbCon6Status"
        Me.cmbCon6Status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCon6Status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCon6Status.Size = New System.Drawing.Size(130, 20)
        Me.cmbCon6Status.StyleController = Me.LayoutControl1
        Me.cmbCon6Status.TabIndex = 37
        Me.cmbCon6Status.Tag = "10,228"
        '
        'CMBECon5Status
        '
        Me.CMBECon5Status.Location = New System.Drawing.Point(81, 180)
        Me.CMBECon5Status.Name = "CMBECon5Status"
        Me.CMBECon5Status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBECon5Status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBECon5Status.Size = New System.Drawing.Size(130, 20)
        Me.CMBECon5Status.StyleController = Me.LayoutControl1
        Me.CMBECon5Status.TabIndex = 39
        Me.CMBECon5Status.Tag = "10,227"
        '
        'cmbCon4Status
        '
        Me.cmbCon4Status.Location = New System.Drawing.Point(81, 156)
        Me.cmbCon4Status.Name = "cmbCon4Status"
        Me.cmbCon4Status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCon4Status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCon4Status.Size = New System.Drawing.Size(130, 20)
        Me.cmbCon4Status.StyleController = Me.LayoutControl1
        Me.cmbCon4Status.TabIndex = 39
        Me.cmbCon4Status.Tag = "10,226"
        '
        'cmbCon3Status
        '
        Me.cmbCon3Status.Location = New System.Drawing.Point(81, 132)
        Me.cmbCon3Status.Name = "cmbCon3Status"
        Me.cmbCon3Status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCon3Status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCon3Status.Size = New System.Drawing.Size(130, 20)
        Me.cmbCon3Status.StyleController = Me.LayoutControl1
        Me.cmbCon3Status.TabIndex = 39
        Me.cmbCon3Status.Tag = "10,225"
        '
        'cmbCon2Status
        '
        Me.cmbCon2Status.Location = New System.Drawing.Point(81, 108)
        Me.cmbCon2Status.Name = "cmbCon2Status"
        Me.cmbCon2Status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCon2Status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCon2Status.Size = New System.Drawing.Size(130, 20)
        Me.cmbCon2Status.StyleController = Me.LayoutControl1
        Me.cmbCon2Status.TabIndex = 39
        Me.cmbCon2Status.Tag = "10,224"
        '
        'cmbCon1Status
        '
        Me.cmbCon1Status.Location = New System.Drawing.Point(81, 84)
        Me.cmbCon1Status.Name = "cmbCon1Status"
        Me.cmbCon1Status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCon1Status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCon1Status.Size = New System.Drawing.Size(130, 20)
        Me.cmbCon1Status.StyleController = Me.LayoutControl1
        Me.cmbCon1Status.TabIndex = 39
        Me.cmbCon1Status.Tag = "10,223"
        '
        'cmbMovingCon
        '
        Me.cmbMovingCon.Location = New System.Drawing.Point(81, 36)
        Me.cmbMovingCon.Name = "cmbMovingCon"
        Me.cmbMovingCon.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMovingCon.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMovingCon.Size = New System.Drawing.Size(130, 20)
        Me.cmbMovingCon.StyleController = Me.LayoutControl1
        Me.cmbMovingCon.TabIndex = 39
        Me.cmbMovingCon.Tag = "10,221"
        '
        'cmbConsOv
        '
        Me.cmbConsOv.Location = New System.Drawing.Point(81, 12)
        Me.cmbConsOv.Name = "cmbConsOv"
        Me.cmbConsOv.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbConsOv.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbConsOv.Size = New System.Drawing.Size(130, 20)
        Me.cmbConsOv.StyleController = Me.LayoutControl1
        Me.cmbConsOv.TabIndex = 39
        Me.cmbConsOv.Tag = "10,220"
        '
        'CMBECon7Status
        '
        Me.CMBECon7Status.Location = New System.Drawing.Point(81, 228)
        Me.CMBECon7Status.Name = "CMBECon7Status"
        Me.CMBECon7Status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBECon7Status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBECon7Status.Size = New System.Drawing.Size(130, 20)
        Me.CMBECon7Status.StyleController = Me.LayoutControl1
        Me.CMBECon7Status.TabIndex = 37
        Me.CMBECon7Status.Tag = "10,229"
        '
        'CMBECon8Status
        '
        Me.CMBECon8Status.Location = New System.Drawing.Point(81, 252)
        Me.CMBECon8Status.Name = "CMBECon8Status"
        Me.CMBECon8Status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBECon8Status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBECon8Status.Size = New System.Drawing.Size(130, 20)
        Me.CMBECon8Status.StyleController = Me.LayoutControl1
        Me.CMBECon8Status.TabIndex = 37
        Me.CMBECon8Status.Tag = "10,230"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIConsOv, Me.LCIMovingCon, Me.LCICon1Status, Me.LCICon2Status, Me.LCICon3Status, Me.LCICon4Status, Me.LCICon5Status, Me.LCICon6Status, Me.LCICon0Status, Me.LCICon7Status, Me.LCICon8Status, Me.EmptySpaceItem1, Me.EmptySpaceItem5})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(587, 548)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCIConsOv
        '
        Me.LCIConsOv.Control = Me.cmbConsOv
        Me.LCIConsOv.Location = New System.Drawing.Point(0, 0)
        Me.LCIConsOv.MaxSize = New System.Drawing.Size(251, 24)
        Me.LCIConsOv.MinSize = New System.Drawing.Size(251, 24)
        Me.LCIConsOv.Name = "LCIConsOv"
        Me.LCIConsOv.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIConsOv.Size = New System.Drawing.Size(251, 24)
        Me.LCIConsOv.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIConsOv.Text = "ConsOv:"
        Me.LCIConsOv.TextSize = New System.Drawing.Size(66, 13)
        '
        'LCIMovingCon
        '
        Me.LCIMovingCon.Control = Me.cmbMovingCon
        Me.LCIMovingCon.Location = New System.Drawing.Point(0, 24)
        Me.LCIMovingCon.MaxSize = New System.Drawing.Size(251, 24)
        Me.LCIMovingCon.MinSize = New System.Drawing.Size(251, 24)
        Me.LCIMovingCon.Name = "LCIMovingCon"
        Me.LCIMovingCon.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIMovingCon.Size = New System.Drawing.Size(251, 24)
        Me.LCIMovingCon.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIMovingCon.Text = "Moving Con"
        Me.LCIMovingCon.TextSize = New System.Drawing.Size(66, 13)
        '
        'LCICon1Status
        '
        Me.LCICon1Status.Control = Me.cmbCon1Status
        Me.LCICon1Status.Location = New System.Drawing.Point(0, 72)
        Me.LCICon1Status.MaxSize = New System.Drawing.Size(251, 24)
        Me.LCICon1Status.MinSize = New System.Drawing.Size(251, 24)
        Me.LCICon1Status.Name = "LCICon1Status"
        Me.LCICon1Status.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCICon1Status.Size = New System.Drawing.Size(251, 24)
        Me.LCICon1Status.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICon1Status.Text = "Con 1 Status:"
        Me.LCICon1Status.TextSize = New System.Drawing.Size(66, 13)
        '
        'LCICon2Status
        '
        Me.LCICon2Status.Control = Me.cmbCon2Status
        Me.LCICon2Status.Location = New System.Drawing.Point(0, 96)
        Me.LCICon2Status.MaxSize = New System.Drawing.Size(251, 24)
        Me.LCICon2Status.MinSize = New System.Drawing.Size(251, 24)
        Me.LCICon2Status.Name = "LCICon2Status"
        Me.LCICon2Status.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCICon2Status.Size = New System.Drawing.Size(251, 24)
        Me.LCICon2Status.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICon2Status.Text = "Con 2 Status:"
        Me.LCICon2Status.TextSize = New System.Drawing.Size(66, 13)
        '
        'LCICon3Status
        '
        Me.LCICon3Status.Control = Me.cmbCon3Status
        Me.LCICon3Status.Location = New System.Drawing.Point(0, 120)
        Me.LCICon3Status.MaxSize = New System.Drawing.Size(251, 24)
        Me.LCICon3Status.MinSize = New System.Drawing.Size(251, 24)
        Me.LCICon3Status.Name = "LCICon3Status"
        Me.LCICon3Status.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCICon3Status.Size = New System.Drawing.Size(251, 24)
        Me.LCICon3Status.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICon3Status.Text = "Con 3 Status:"
        Me.LCICon3Status.TextSize = New System.Drawing.Size(66, 13)
        '
        'LCICon4Status
        '
        Me.LCICon4Status.Control = Me.cmbCon4Status
        Me.LCICon4Status.Location = New System.Drawing.Point(0, 144)
        Me.LCICon4Status.MaxSize = New System.Drawing.Size(251, 24)
        Me.LCICon4Status.MinSize = New System.Drawing.Size(251, 24)
        Me.LCICon4Status.Name = "LCICon4Status"
        Me.LCICon4Status.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCICon4Status.Size = New System.Drawing.Size(251, 24)
        Me.LCICon4Status.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICon4Status.Text = "Con 4 Status:"
        Me.LCICon4Status.TextSize = New System.Drawing.Size(66, 13)
        '
        'LCICon5Status
        '
        Me.LCICon5Status.Control = Me.CMBECon5Status
        Me.LCICon5Status.Location = New System.Drawing.Point(0, 168)
        Me.LCICon5Status.MaxSize = New System.Drawing.Size(251, 24)
        Me.LCICon5Status.MinSize = New System.Drawing.Size(251, 24)
        Me.LCICon5Status.Name = "LCICon5Status"
        Me.LCICon5Status.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCICon5Status.Size = New System.Drawing.Size(251, 24)
        Me.LCICon5Status.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICon5Status.Text = "Con 5 Status:"
        Me.LCICon5Status.TextSize = New System.Drawing.Size(66, 13)
        '
        'LCICon6Status
        '
        Me.LCICon6Status.Control = Me.cmbCon6Status
        Me.LCICon6Status.Location = New System.Drawing.Point(0, 192)
        Me.LCICon6Status.MaxSize = New System.Drawing.Size(251, 24)
        Me.LCICon6Status.MinSize = New System.Drawing.Size(251, 24)
        Me.LCICon6Status.Name = "LCICon6Status"
        Me.LCICon6Status.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCICon6Status.Size = New System.Drawing.Size(251, 24)
        Me.LCICon6Status.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICon6Status.Text = "Con 6 Status:"
        Me.LCICon6Status.TextSize = New System.Drawing.Size(66, 13)
        '
        'LCICon0Status
        '
        Me.LCICon0Status.Control = Me.cmbCon0Status
        Me.LCICon0Status.Location = New System.Drawing.Point(0, 48)
        Me.LCICon0Status.MaxSize = New System.Drawing.Size(251, 24)
        Me.LCICon0Status.MinSize = New System.Drawing.Size(251, 24)
        Me.LCICon0Status.Name = "LCICon0Status"
        Me.LCICon0Status.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCICon0Status.Size = New System.Drawing.Size(251, 24)
        Me.LCICon0Status.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICon0Status.Tag = ""
        Me.LCICon0Status.Text = "Con 0 Status:"
        Me.LCICon0Status.TextSize = New System.Drawing.Size(66, 13)
        '
        'LCICon7Status
        '
        Me.LCICon7Status.Control = Me.CMBECon7Status
        Me.LCICon7Status.CustomizationFormText = "Con 6 Status:"
        Me.LCICon7Status.Location = New System.Drawing.Point(0, 216)
        Me.LCICon7Status.MaxSize = New System.Drawing.Size(251, 24)
        Me.LCICon7Status.MinSize = New System.Drawing.Size(251, 24)
        Me.LCICon7Status.Name = "LCICon7Status"
        Me.LCICon7Status.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCICon7Status.Size = New System.Drawing.Size(251, 24)
        Me.LCICon7Status.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICon7Status.Text = "Con 7 Status:"
        Me.LCICon7Status.TextSize = New System.Drawing.Size(66, 13)
        '
        'LCICon8Status
        '
        Me.LCICon8Status.Control = Me.CMBECon8Status
        Me.LCICon8Status.CustomizationFormText = "Con 6 Status:"
        Me.LCICon8Status.Location = New System.Drawing.Point(0, 240)
        Me.LCICon8Status.MaxSize = New System.Drawing.Size(251, 24)
        Me.LCICon8Status.MinSize = New System.Drawing.Size(251, 24)
        Me.LCICon8Status.Name = "LCICon8Status"
        Me.LCICon8Status.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCICon8Status.Size = New System.Drawing.Size(251, 24)
        Me.LCICon8Status.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICon8Status.Text = "Con 8 Status:"
        Me.LCICon8Status.TextSize = New System.Drawing.Size(66, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(251, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(316, 528)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 264)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(251, 264)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 24)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(104, 26)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 50)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(280, 297)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'UCMaintenance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Name = "UCMaintenance"
        Me.Size = New System.Drawing.Size(900, 570)
        CType(Me.GCSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCSettings.ResumeLayout(False)
        CType(Me.LCAdvConfig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LCAdvConfig.ResumeLayout(False)
        CType(Me.CBEBalanceWinding.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMETapChangerType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBEMaintain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBERangeOfRegulation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGAdvConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMaintain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITapChangerType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBalanceWinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRangeOfRegulation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.SplitLeftMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitLeftMain.ResumeLayout(False)
        CType(Me.GCClearData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCClearData.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.CMBEClearData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIClearData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCStatuses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCStatuses.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.cmbCon0Status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCon6Status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBECon5Status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCon4Status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCon3Status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCon2Status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCon1Status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMovingCon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbConsOv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBECon7Status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBECon8Status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIConsOv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMovingCon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICon1Status, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICon2Status, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICon3Status, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICon4Status, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICon5Status, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICon6Status, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICon0Status, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICon7Status, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICon8Status, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GCSettings As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LCAdvConfig As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents CmdRead As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CBEBalanceWinding As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMETapChangerType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMBEMaintain As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CmdWrite As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCGAdvConfig As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIMaintain As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITapChangerType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIBalanceWinding As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GCStatuses As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents cmbCon0Status As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCon6Status As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMBECon5Status As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCon4Status As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCon3Status As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCon2Status As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCon1Status As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbMovingCon As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbConsOv As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIConsOv As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMovingCon As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICon1Status As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICon2Status As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICon3Status As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICon4Status As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICon5Status As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICon6Status As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICon0Status As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CMBERangeOfRegulation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCIRangeOfRegulation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GCClearData As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SplitLeftMain As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents CMBECon7Status As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMBECon8Status As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCICon7Status As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICon8Status As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents CmdClearData As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CMBEClearData As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCIMaintenance As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIClearData As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
End Class
