<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Config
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
        Me.GCConfigure = New DevExpress.XtraEditors.GroupControl()
        Me.LCConfiguration = New DevExpress.XtraLayout.LayoutControl()
        Me.CmdRead = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdWrite = New DevExpress.XtraEditors.SimpleButton()
        Me.SECTRatioPrimary = New DevExpress.XtraEditors.SpinEdit()
        Me.SEP2PTPrimary = New DevExpress.XtraEditors.SpinEdit()
        Me.SEU2PTPrimary = New DevExpress.XtraEditors.SpinEdit()
        Me.SECTRatioSecondary = New DevExpress.XtraEditors.SpinEdit()
        Me.SEP2PTSecondary = New DevExpress.XtraEditors.SpinEdit()
        Me.SEU2PTSecondary = New DevExpress.XtraEditors.SpinEdit()
        Me.CBEBasisVolts = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtMemo2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtMemo1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtNeutOvrun = New DevExpress.XtraEditors.TextEdit()
        Me.CBEPowerFlow = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtIFullLoad = New DevExpress.XtraEditors.TextEdit()
        Me.LCICTRatio = New DevExpress.XtraEditors.LabelControl()
        Me.LCIP2PT = New DevExpress.XtraEditors.LabelControl()
        Me.lblU2PT = New DevExpress.XtraEditors.LabelControl()
        Me.CBEPrimaryMax = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBEUtilityPolarity = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBEDeltaPower = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBESystem = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBEConfigureType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBETapChnger = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LCGIConfig = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCITapChnger = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIConfigType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISystem = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDeltaPower = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIUtilityPolarity = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVPrimaryMax = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIIFullLoad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPowerFlow = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINeutOvrun = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMemo1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMemo2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIBasisVolts = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGIPrimSecond = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCICTRatioDisp = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIP2PTDisp = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIU2PTDisp = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SIU2PTSecondary = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISecondaryP2PT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICTRatioSecondary = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIU2PTPrimary = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPrimaryP2PT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICTRatioPrimary = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemWrite = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemRead = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.GCConfigure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCConfigure.SuspendLayout()
        CType(Me.LCConfiguration, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LCConfiguration.SuspendLayout()
        CType(Me.SECTRatioPrimary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEP2PTPrimary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEU2PTPrimary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SECTRatioSecondary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEP2PTSecondary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEU2PTSecondary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEBasisVolts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNeutOvrun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEPowerFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIFullLoad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEPrimaryMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEUtilityPolarity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEDeltaPower.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBESystem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEConfigureType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBETapChnger.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGIConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITapChnger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIConfigType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISystem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDeltaPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIUtilityPolarity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVPrimaryMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIFullLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPowerFlow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINeutOvrun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMemo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMemo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBasisVolts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGIPrimSecond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICTRatioDisp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIP2PTDisp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIU2PTDisp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SIU2PTSecondary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISecondaryP2PT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICTRatioSecondary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIU2PTPrimary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPrimaryP2PT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICTRatioPrimary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemWrite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemRead, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCConfigure
        '
        Me.GCConfigure.Controls.Add(Me.LCConfiguration)
        Me.GCConfigure.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCConfigure.Location = New System.Drawing.Point(0, 0)
        Me.GCConfigure.Name = "GCConfigure"
        Me.GCConfigure.Size = New System.Drawing.Size(350, 528)
        Me.GCConfigure.TabIndex = 1
        Me.GCConfigure.Text = "Configuration"
        '
        'LCConfiguration
        '
        Me.LCConfiguration.AutoScroll = False
        Me.LCConfiguration.Controls.Add(Me.CmdRead)
        Me.LCConfiguration.Controls.Add(Me.CmdWrite)
        Me.LCConfiguration.Controls.Add(Me.SECTRatioPrimary)
        Me.LCConfiguration.Controls.Add(Me.SEP2PTPrimary)
        Me.LCConfiguration.Controls.Add(Me.SEU2PTPrimary)
        Me.LCConfiguration.Controls.Add(Me.SECTRatioSecondary)
        Me.LCConfiguration.Controls.Add(Me.SEP2PTSecondary)
        Me.LCConfiguration.Controls.Add(Me.SEU2PTSecondary)
        Me.LCConfiguration.Controls.Add(Me.CBEBasisVolts)
        Me.LCConfiguration.Controls.Add(Me.txtMemo2)
        Me.LCConfiguration.Controls.Add(Me.txtMemo1)
        Me.LCConfiguration.Controls.Add(Me.txtNeutOvrun)
        Me.LCConfiguration.Controls.Add(Me.CBEPowerFlow)
        Me.LCConfiguration.Controls.Add(Me.txtIFullLoad)
        Me.LCConfiguration.Controls.Add(Me.LCICTRatio)
        Me.LCConfiguration.Controls.Add(Me.LCIP2PT)
        Me.LCConfiguration.Controls.Add(Me.lblU2PT)
        Me.LCConfiguration.Controls.Add(Me.CBEPrimaryMax)
        Me.LCConfiguration.Controls.Add(Me.CBEUtilityPolarity)
        Me.LCConfiguration.Controls.Add(Me.CBEDeltaPower)
        Me.LCConfiguration.Controls.Add(Me.CBESystem)
        Me.LCConfiguration.Controls.Add(Me.CBEConfigureType)
        Me.LCConfiguration.Controls.Add(Me.CBETapChnger)
        Me.LCConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LCConfiguration.Location = New System.Drawing.Point(2, 20)
        Me.LCConfiguration.Name = "LCConfiguration"
        Me.LCConfiguration.Root = Me.LCGIConfig
        Me.LCConfiguration.Size = New System.Drawing.Size(346, 506)
        Me.LCConfiguration.TabIndex = 0
        Me.LCConfiguration.Text = "LayoutControl1"
        '
        'CmdRead
        '
        Me.CmdRead.Enabled = False
        Me.CmdRead.Location = New System.Drawing.Point(102, 12)
        Me.CmdRead.Name = "CmdRead"
        Me.CmdRead.Size = New System.Drawing.Size(68, 22)
        Me.CmdRead.StyleController = Me.LCConfiguration
        Me.CmdRead.TabIndex = 12
        Me.CmdRead.Tag = "1"
        Me.CmdRead.Text = "Read"
        '
        'CmdWrite
        '
        Me.CmdWrite.Enabled = False
        Me.CmdWrite.Location = New System.Drawing.Point(174, 12)
        Me.CmdWrite.Name = "CmdWrite"
        Me.CmdWrite.Size = New System.Drawing.Size(68, 22)
        Me.CmdWrite.StyleController = Me.LCConfiguration
        Me.CmdWrite.TabIndex = 16
        Me.CmdWrite.Tag = "1"
        Me.CmdWrite.Text = "Write"
        '
        'SECTRatioPrimary
        '
        Me.SECTRatioPrimary.EditValue = New Decimal(New Integer() {50, 0, 0, 0})
        Me.SECTRatioPrimary.Location = New System.Drawing.Point(77, 308)
        Me.SECTRatioPrimary.Name = "SECTRatioPrimary"
        Me.SECTRatioPrimary.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SECTRatioPrimary.Properties.IsFloatValue = False
        Me.SECTRatioPrimary.Properties.Mask.EditMask = "N00"
        Me.SECTRatioPrimary.Properties.MaxValue = New Decimal(New Integer() {7200, 0, 0, 0})
        Me.SECTRatioPrimary.Properties.MinValue = New Decimal(New Integer() {50, 0, 0, 0})
        Me.SECTRatioPrimary.Size = New System.Drawing.Size(93, 20)
        Me.SECTRatioPrimary.StyleController = Me.LCConfiguration
        Me.SECTRatioPrimary.TabIndex = 33
        Me.SECTRatioPrimary.Tag = "2,2"
        '
        'SEP2PTPrimary
        '
        Me.SEP2PTPrimary.EditValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SEP2PTPrimary.Location = New System.Drawing.Point(77, 268)
        Me.SEP2PTPrimary.Name = "SEP2PTPrimary"
        Me.SEP2PTPrimary.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SEP2PTPrimary.Properties.IsFloatValue = False
        Me.SEP2PTPrimary.Properties.Mask.EditMask = "N00"
        Me.SEP2PTPrimary.Properties.MaxValue = New Decimal(New Integer() {40000, 0, 0, 0})
        Me.SEP2PTPrimary.Properties.MinValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SEP2PTPrimary.Size = New System.Drawing.Size(93, 20)
        Me.SEP2PTPrimary.StyleController = Me.LCConfiguration
        Me.SEP2PTPrimary.TabIndex = 32
        Me.SEP2PTPrimary.Tag = "10,7"
        '
        'SEU2PTPrimary
        '
        Me.SEU2PTPrimary.EditValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SEU2PTPrimary.Location = New System.Drawing.Point(77, 228)
        Me.SEU2PTPrimary.Name = "SEU2PTPrimary"
        Me.SEU2PTPrimary.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SEU2PTPrimary.Properties.IsFloatValue = False
        Me.SEU2PTPrimary.Properties.Mask.EditMask = "N00"
        Me.SEU2PTPrimary.Properties.MaxValue = New Decimal(New Integer() {40000, 0, 0, 0})
        Me.SEU2PTPrimary.Properties.MinValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SEU2PTPrimary.Size = New System.Drawing.Size(93, 20)
        Me.SEU2PTPrimary.StyleController = Me.LCConfiguration
        Me.SEU2PTPrimary.TabIndex = 31
        Me.SEU2PTPrimary.Tag = "10,5"
        '
        'SECTRatioSecondary
        '
        Me.SECTRatioSecondary.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SECTRatioSecondary.Enabled = False
        Me.SECTRatioSecondary.Location = New System.Drawing.Point(182, 308)
        Me.SECTRatioSecondary.Name = "SECTRatioSecondary"
        Me.SECTRatioSecondary.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SECTRatioSecondary.Properties.IsFloatValue = False
        Me.SECTRatioSecondary.Properties.Mask.EditMask = "N00"
        Me.SECTRatioSecondary.Properties.MaxValue = New Decimal(New Integer() {65, 0, 0, 0})
        Me.SECTRatioSecondary.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SECTRatioSecondary.Size = New System.Drawing.Size(92, 20)
        Me.SECTRatioSecondary.StyleController = Me.LCConfiguration
        Me.SECTRatioSecondary.TabIndex = 30
        Me.SECTRatioSecondary.Tag = "10,9"
        '
        'SEP2PTSecondary
        '
        Me.SEP2PTSecondary.EditValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SEP2PTSecondary.Location = New System.Drawing.Point(182, 268)
        Me.SEP2PTSecondary.Name = "SEP2PTSecondary"
        Me.SEP2PTSecondary.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SEP2PTSecondary.Properties.IsFloatValue = False
        Me.SEP2PTSecondary.Properties.Mask.EditMask = "n00"
        Me.SEP2PTSecondary.Properties.MaxValue = New Decimal(New Integer() {150, 0, 0, 0})
        Me.SEP2PTSecondary.Properties.MinValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SEP2PTSecondary.Size = New System.Drawing.Size(92, 20)
        Me.SEP2PTSecondary.StyleController = Me.LCConfiguration
        Me.SEP2PTSecondary.TabIndex = 29
        Me.SEP2PTSecondary.Tag = "10,8"
        '
        'SEU2PTSecondary
        '
        Me.SEU2PTSecondary.EditValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SEU2PTSecondary.Location = New System.Drawing.Point(182, 228)
        Me.SEU2PTSecondary.Name = "SEU2PTSecondary"
        Me.SEU2PTSecondary.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SEU2PTSecondary.Properties.IsFloatValue = False
        Me.SEU2PTSecondary.Properties.Mask.EditMask = "n00"
        Me.SEU2PTSecondary.Properties.MaxValue = New Decimal(New Integer() {150, 0, 0, 0})
        Me.SEU2PTSecondary.Properties.MinValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SEU2PTSecondary.Size = New System.Drawing.Size(92, 20)
        Me.SEU2PTSecondary.StyleController = Me.LCConfiguration
        Me.SEU2PTSecondary.TabIndex = 28
        Me.SEU2PTSecondary.Tag = "10,6"
        '
        'CBEBasisVolts
        '
        Me.CBEBasisVolts.Location = New System.Drawing.Point(87, 392)
        Me.CBEBasisVolts.Name = "CBEBasisVolts"
        Me.CBEBasisVolts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEBasisVolts.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CBEBasisVolts.Size = New System.Drawing.Size(199, 20)
        Me.CBEBasisVolts.StyleController = Me.LCConfiguration
        Me.CBEBasisVolts.TabIndex = 27
        Me.CBEBasisVolts.Tag = "10,64"
        '
        'txtMemo2
        '
        Me.txtMemo2.Location = New System.Drawing.Point(87, 464)
        Me.txtMemo2.Name = "txtMemo2"
        Me.txtMemo2.Size = New System.Drawing.Size(199, 20)
        Me.txtMemo2.StyleController = Me.LCConfiguration
        Me.txtMemo2.TabIndex = 25
        Me.txtMemo2.Tag = "10,35,10,36,10,37,10,38,10,39"
        '
        'txtMemo1
        '
        Me.txtMemo1.Location = New System.Drawing.Point(87, 440)
        Me.txtMemo1.Name = "txtMemo1"
        Me.txtMemo1.Size = New System.Drawing.Size(199, 20)
        Me.txtMemo1.StyleController = Me.LCConfiguration
        Me.txtMemo1.TabIndex = 24
        Me.txtMemo1.Tag = "10,30,10,31,10,32,10,33,10,34"
        '
        'txtNeutOvrun
        '
        Me.txtNeutOvrun.Location = New System.Drawing.Point(87, 416)
        Me.txtNeutOvrun.Name = "txtNeutOvrun"
        Me.txtNeutOvrun.Size = New System.Drawing.Size(199, 20)
        Me.txtNeutOvrun.StyleController = Me.LCConfiguration
        Me.txtNeutOvrun.TabIndex = 23
        Me.txtNeutOvrun.Tag = "10,190"
        '
        'CBEPowerFlow
        '
        Me.CBEPowerFlow.Location = New System.Drawing.Point(87, 368)
        Me.CBEPowerFlow.Name = "CBEPowerFlow"
        Me.CBEPowerFlow.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEPowerFlow.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CBEPowerFlow.Size = New System.Drawing.Size(199, 20)
        Me.CBEPowerFlow.StyleController = Me.LCConfiguration
        Me.CBEPowerFlow.TabIndex = 21
        Me.CBEPowerFlow.Tag = "2,11"
        '
        'txtIFullLoad
        '
        Me.txtIFullLoad.Location = New System.Drawing.Point(87, 344)
        Me.txtIFullLoad.Name = "txtIFullLoad"
        Me.txtIFullLoad.Size = New System.Drawing.Size(199, 20)
        Me.txtIFullLoad.StyleController = Me.LCConfiguration
        Me.txtIFullLoad.TabIndex = 19
        Me.txtIFullLoad.Tag = "10,122"
        '
        'LCICTRatio
        '
        Me.LCICTRatio.Location = New System.Drawing.Point(24, 292)
        Me.LCICTRatio.Name = "LCICTRatio"
        Me.LCICTRatio.Size = New System.Drawing.Size(41, 13)
        Me.LCICTRatio.StyleController = Me.LCConfiguration
        Me.LCICTRatio.TabIndex = 18
        Me.LCICTRatio.Text = "CT Ratio"
        '
        'LCIP2PT
        '
        Me.LCIP2PT.Location = New System.Drawing.Point(24, 252)
        Me.LCIP2PT.Name = "LCIP2PT"
        Me.LCIP2PT.Size = New System.Drawing.Size(31, 13)
        Me.LCIP2PT.StyleController = Me.LCConfiguration
        Me.LCIP2PT.TabIndex = 15
        Me.LCIP2PT.Text = "P2 PT:"
        '
        'lblU2PT
        '
        Me.lblU2PT.Location = New System.Drawing.Point(24, 212)
        Me.lblU2PT.Name = "lblU2PT"
        Me.lblU2PT.Size = New System.Drawing.Size(32, 13)
        Me.lblU2PT.StyleController = Me.LCConfiguration
        Me.lblU2PT.TabIndex = 12
        Me.lblU2PT.Text = "U2 PT:"
        '
        'CBEPrimaryMax
        '
        Me.CBEPrimaryMax.Location = New System.Drawing.Point(87, 158)
        Me.CBEPrimaryMax.Name = "CBEPrimaryMax"
        Me.CBEPrimaryMax.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEPrimaryMax.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CBEPrimaryMax.Size = New System.Drawing.Size(199, 20)
        Me.CBEPrimaryMax.StyleController = Me.LCConfiguration
        Me.CBEPrimaryMax.TabIndex = 9
        Me.CBEPrimaryMax.Tag = "10,160"
        '
        'CBEUtilityPolarity
        '
        Me.CBEUtilityPolarity.Location = New System.Drawing.Point(87, 134)
        Me.CBEUtilityPolarity.Name = "CBEUtilityPolarity"
        Me.CBEUtilityPolarity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEUtilityPolarity.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CBEUtilityPolarity.Size = New System.Drawing.Size(199, 20)
        Me.CBEUtilityPolarity.StyleController = Me.LCConfiguration
        Me.CBEUtilityPolarity.TabIndex = 8
        Me.CBEUtilityPolarity.Tag = "10,2"
        '
        'CBEDeltaPower
        '
        Me.CBEDeltaPower.Location = New System.Drawing.Point(87, 110)
        Me.CBEDeltaPower.Name = "CBEDeltaPower"
        Me.CBEDeltaPower.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEDeltaPower.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CBEDeltaPower.Size = New System.Drawing.Size(199, 20)
        Me.CBEDeltaPower.StyleController = Me.LCConfiguration
        Me.CBEDeltaPower.TabIndex = 7
        Me.CBEDeltaPower.Tag = "10,153"
        '
        'CBESystem
        '
        Me.CBESystem.Location = New System.Drawing.Point(87, 86)
        Me.CBESystem.Name = "CBESystem"
        Me.CBESystem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBESystem.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CBESystem.Size = New System.Drawing.Size(199, 20)
        Me.CBESystem.StyleController = Me.LCConfiguration
        Me.CBESystem.TabIndex = 6
        Me.CBESystem.Tag = "2,19"
        '
        'CBEConfigureType
        '
        Me.CBEConfigureType.Location = New System.Drawing.Point(87, 62)
        Me.CBEConfigureType.Name = "CBEConfigureType"
        Me.CBEConfigureType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEConfigureType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CBEConfigureType.Size = New System.Drawing.Size(199, 20)
        Me.CBEConfigureType.StyleController = Me.LCConfiguration
        Me.CBEConfigureType.TabIndex = 5
        Me.CBEConfigureType.Tag = "10,1"
        '
        'CBETapChnger
        '
        Me.CBETapChnger.Location = New System.Drawing.Point(87, 38)
        Me.CBETapChnger.Name = "CBETapChnger"
        Me.CBETapChnger.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBETapChnger.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CBETapChnger.Size = New System.Drawing.Size(199, 20)
        Me.CBETapChnger.StyleController = Me.LCConfiguration
        Me.CBETapChnger.TabIndex = 4
        Me.CBETapChnger.Tag = "10,120"
        '
        'LCGIConfig
        '
        Me.LCGIConfig.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGIConfig.GroupBordersVisible = False
        Me.LCGIConfig.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCITapChnger, Me.LCIConfigType, Me.LCISystem, Me.LCIDeltaPower, Me.LCIUtilityPolarity, Me.LCIVPrimaryMax, Me.LCIIFullLoad, Me.LCIPowerFlow, Me.LCINeutOvrun, Me.LCIMemo1, Me.LCIMemo2, Me.LCIBasisVolts, Me.LCGIPrimSecond, Me.LayoutControlItemWrite, Me.LayoutControlItemRead, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.EmptySpaceItem5})
        Me.LCGIConfig.Location = New System.Drawing.Point(0, 0)
        Me.LCGIConfig.Name = "Root"
        Me.LCGIConfig.Size = New System.Drawing.Size(346, 506)
        Me.LCGIConfig.TextVisible = False
        '
        'LCITapChnger
        '
        Me.LCITapChnger.Control = Me.CBETapChnger
        Me.LCITapChnger.Location = New System.Drawing.Point(0, 26)
        Me.LCITapChnger.Name = "LCITapChnger"
        Me.LCITapChnger.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LCITapChnger.Size = New System.Drawing.Size(316, 24)
        Me.LCITapChnger.Text = "Tap Changer:"
        Me.LCITapChnger.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCIConfigType
        '
        Me.LCIConfigType.Control = Me.CBEConfigureType
        Me.LCIConfigType.Location = New System.Drawing.Point(0, 50)
        Me.LCIConfigType.Name = "LCIConfigType"
        Me.LCIConfigType.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LCIConfigType.Size = New System.Drawing.Size(316, 24)
        Me.LCIConfigType.Text = "Type:"
        Me.LCIConfigType.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCISystem
        '
        Me.LCISystem.Control = Me.CBESystem
        Me.LCISystem.Location = New System.Drawing.Point(0, 74)
        Me.LCISystem.Name = "LCISystem"
        Me.LCISystem.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LCISystem.Size = New System.Drawing.Size(316, 24)
        Me.LCISystem.Text = "System:"
        Me.LCISystem.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCIDeltaPower
        '
        Me.LCIDeltaPower.Control = Me.CBEDeltaPower
        Me.LCIDeltaPower.Location = New System.Drawing.Point(0, 98)
        Me.LCIDeltaPower.Name = "LCIDeltaPower"
        Me.LCIDeltaPower.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LCIDeltaPower.Size = New System.Drawing.Size(316, 24)
        Me.LCIDeltaPower.Text = "Delta Power:"
        Me.LCIDeltaPower.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCIUtilityPolarity
        '
        Me.LCIUtilityPolarity.Control = Me.CBEUtilityPolarity
        Me.LCIUtilityPolarity.Location = New System.Drawing.Point(0, 122)
        Me.LCIUtilityPolarity.Name = "LCIUtilityPolarity"
        Me.LCIUtilityPolarity.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LCIUtilityPolarity.Size = New System.Drawing.Size(316, 24)
        Me.LCIUtilityPolarity.Text = "Utility Polarity:"
        Me.LCIUtilityPolarity.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCIVPrimaryMax
        '
        Me.LCIVPrimaryMax.Control = Me.CBEPrimaryMax
        Me.LCIVPrimaryMax.Location = New System.Drawing.Point(0, 146)
        Me.LCIVPrimaryMax.Name = "LCIVPrimaryMax"
        Me.LCIVPrimaryMax.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LCIVPrimaryMax.Size = New System.Drawing.Size(316, 24)
        Me.LCIVPrimaryMax.Text = "V Primary Max:"
        Me.LCIVPrimaryMax.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCIIFullLoad
        '
        Me.LCIIFullLoad.Control = Me.txtIFullLoad
        Me.LCIIFullLoad.Location = New System.Drawing.Point(0, 332)
        Me.LCIIFullLoad.Name = "LCIIFullLoad"
        Me.LCIIFullLoad.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LCIIFullLoad.Size = New System.Drawing.Size(316, 24)
        Me.LCIIFullLoad.Text = "I Full Load:"
        Me.LCIIFullLoad.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCIPowerFlow
        '
        Me.LCIPowerFlow.Control = Me.CBEPowerFlow
        Me.LCIPowerFlow.Location = New System.Drawing.Point(0, 356)
        Me.LCIPowerFlow.Name = "LCIPowerFlow"
        Me.LCIPowerFlow.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LCIPowerFlow.Size = New System.Drawing.Size(316, 24)
        Me.LCIPowerFlow.Text = "Power Flow:"
        Me.LCIPowerFlow.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCINeutOvrun
        '
        Me.LCINeutOvrun.Control = Me.txtNeutOvrun
        Me.LCINeutOvrun.Location = New System.Drawing.Point(0, 404)
        Me.LCINeutOvrun.Name = "LCINeutOvrun"
        Me.LCINeutOvrun.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LCINeutOvrun.Size = New System.Drawing.Size(316, 24)
        Me.LCINeutOvrun.Text = "NeutOvrun:"
        Me.LCINeutOvrun.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCIMemo1
        '
        Me.LCIMemo1.Control = Me.txtMemo1
        Me.LCIMemo1.Location = New System.Drawing.Point(0, 428)
        Me.LCIMemo1.Name = "LCIMemo1"
        Me.LCIMemo1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LCIMemo1.Size = New System.Drawing.Size(316, 24)
        Me.LCIMemo1.Text = "Memo 1:"
        Me.LCIMemo1.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCIMemo2
        '
        Me.LCIMemo2.Control = Me.txtMemo2
        Me.LCIMemo2.Location = New System.Drawing.Point(0, 452)
        Me.LCIMemo2.Name = "LCIMemo2"
        Me.LCIMemo2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LCIMemo2.Size = New System.Drawing.Size(316, 24)
        Me.LCIMemo2.Text = "Memo 2:"
        Me.LCIMemo2.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCIBasisVolts
        '
        Me.LCIBasisVolts.Control = Me.CBEBasisVolts
        Me.LCIBasisVolts.Location = New System.Drawing.Point(0, 380)
        Me.LCIBasisVolts.Name = "LCIBasisVolts"
        Me.LCIBasisVolts.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LCIBasisVolts.Size = New System.Drawing.Size(316, 24)
        Me.LCIBasisVolts.Text = "Basis Volts:"
        Me.LCIBasisVolts.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCGIPrimSecond
        '
        Me.LCGIPrimSecond.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCICTRatioDisp, Me.LCIP2PTDisp, Me.LCIU2PTDisp, Me.SIU2PTSecondary, Me.LCISecondaryP2PT, Me.LCICTRatioSecondary, Me.LCIU2PTPrimary, Me.LCIPrimaryP2PT, Me.LCICTRatioPrimary})
        Me.LCGIPrimSecond.Location = New System.Drawing.Point(0, 170)
        Me.LCGIPrimSecond.Name = "LCGIPrimSecond"
        Me.LCGIPrimSecond.Size = New System.Drawing.Size(316, 162)
        Me.LCGIPrimSecond.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LCGIPrimSecond.Text = "Primary Secondary"
        '
        'LCICTRatioDisp
        '
        Me.LCICTRatioDisp.Control = Me.LCICTRatio
        Me.LCICTRatioDisp.Location = New System.Drawing.Point(0, 80)
        Me.LCICTRatioDisp.Name = "LCICTRatioDisp"
        Me.LCICTRatioDisp.Size = New System.Drawing.Size(45, 40)
        Me.LCICTRatioDisp.TextSize = New System.Drawing.Size(0, 0)
        Me.LCICTRatioDisp.TextVisible = False
        '
        'LCIP2PTDisp
        '
        Me.LCIP2PTDisp.Control = Me.LCIP2PT
        Me.LCIP2PTDisp.Location = New System.Drawing.Point(0, 40)
        Me.LCIP2PTDisp.Name = "LCIP2PTDisp"
        Me.LCIP2PTDisp.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 12, 2, 2)
        Me.LCIP2PTDisp.Size = New System.Drawing.Size(45, 40)
        Me.LCIP2PTDisp.Text = "P2 PT:"
        Me.LCIP2PTDisp.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIP2PTDisp.TextVisible = False
        '
        'LCIU2PTDisp
        '
        Me.LCIU2PTDisp.Control = Me.lblU2PT
        Me.LCIU2PTDisp.Location = New System.Drawing.Point(0, 0)
        Me.LCIU2PTDisp.Name = "LCIU2PTDisp"
        Me.LCIU2PTDisp.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 11, 2, 2)
        Me.LCIU2PTDisp.Size = New System.Drawing.Size(45, 40)
        Me.LCIU2PTDisp.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIU2PTDisp.TextVisible = False
        '
        'SIU2PTSecondary
        '
        Me.SIU2PTSecondary.Control = Me.SEU2PTSecondary
        Me.SIU2PTSecondary.Location = New System.Drawing.Point(150, 0)
        Me.SIU2PTSecondary.Name = "SIU2PTSecondary"
        Me.SIU2PTSecondary.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.SIU2PTSecondary.Size = New System.Drawing.Size(104, 40)
        Me.SIU2PTSecondary.Tag = ""
        Me.SIU2PTSecondary.Text = "Secondary:"
        Me.SIU2PTSecondary.TextLocation = DevExpress.Utils.Locations.Top
        Me.SIU2PTSecondary.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCISecondaryP2PT
        '
        Me.LCISecondaryP2PT.Control = Me.SEP2PTSecondary
        Me.LCISecondaryP2PT.Location = New System.Drawing.Point(150, 40)
        Me.LCISecondaryP2PT.Name = "LCISecondaryP2PT"
        Me.LCISecondaryP2PT.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.LCISecondaryP2PT.Size = New System.Drawing.Size(104, 40)
        Me.LCISecondaryP2PT.Text = "Secondary:"
        Me.LCISecondaryP2PT.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCISecondaryP2PT.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCICTRatioSecondary
        '
        Me.LCICTRatioSecondary.Control = Me.SECTRatioSecondary
        Me.LCICTRatioSecondary.Location = New System.Drawing.Point(150, 80)
        Me.LCICTRatioSecondary.Name = "LCICTRatioSecondary"
        Me.LCICTRatioSecondary.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.LCICTRatioSecondary.Size = New System.Drawing.Size(104, 40)
        Me.LCICTRatioSecondary.Text = "Secondary:"
        Me.LCICTRatioSecondary.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCICTRatioSecondary.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCIU2PTPrimary
        '
        Me.LCIU2PTPrimary.Control = Me.SEU2PTPrimary
        Me.LCIU2PTPrimary.Location = New System.Drawing.Point(45, 0)
        Me.LCIU2PTPrimary.Name = "LCIU2PTPrimary"
        Me.LCIU2PTPrimary.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.LCIU2PTPrimary.Size = New System.Drawing.Size(105, 40)
        Me.LCIU2PTPrimary.Text = "Primary:"
        Me.LCIU2PTPrimary.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIU2PTPrimary.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCIPrimaryP2PT
        '
        Me.LCIPrimaryP2PT.Control = Me.SEP2PTPrimary
        Me.LCIPrimaryP2PT.Location = New System.Drawing.Point(45, 40)
        Me.LCIPrimaryP2PT.Name = "LCIPrimaryP2PT"
        Me.LCIPrimaryP2PT.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.LCIPrimaryP2PT.Size = New System.Drawing.Size(105, 40)
        Me.LCIPrimaryP2PT.Text = "Primary"
        Me.LCIPrimaryP2PT.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCIPrimaryP2PT.TextSize = New System.Drawing.Size(72, 13)
        '
        'LCICTRatioPrimary
        '
        Me.LCICTRatioPrimary.Control = Me.SECTRatioPrimary
        Me.LCICTRatioPrimary.Location = New System.Drawing.Point(45, 80)
        Me.LCICTRatioPrimary.Name = "LCICTRatioPrimary"
        Me.LCICTRatioPrimary.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.LCICTRatioPrimary.Size = New System.Drawing.Size(105, 40)
        Me.LCICTRatioPrimary.Text = "Primary:"
        Me.LCICTRatioPrimary.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCICTRatioPrimary.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItemWrite
        '
        Me.LayoutControlItemWrite.Control = Me.CmdWrite
        Me.LayoutControlItemWrite.Location = New System.Drawing.Point(162, 0)
        Me.LayoutControlItemWrite.MaxSize = New System.Drawing.Size(72, 26)
        Me.LayoutControlItemWrite.MinSize = New System.Drawing.Size(72, 26)
        Me.LayoutControlItemWrite.Name = "LayoutControlItemWrite"
        Me.LayoutControlItemWrite.Size = New System.Drawing.Size(72, 26)
        Me.LayoutControlItemWrite.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItemWrite.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItemWrite.TextVisible = False
        '
        'LayoutControlItemRead
        '
        Me.LayoutControlItemRead.Control = Me.CmdRead
        Me.LayoutControlItemRead.Location = New System.Drawing.Point(90, 0)
        Me.LayoutControlItemRead.MaxSize = New System.Drawing.Size(72, 26)
        Me.LayoutControlItemRead.MinSize = New System.Drawing.Size(72, 26)
        Me.LayoutControlItemRead.Name = "LayoutControlItemRead"
        Me.LayoutControlItemRead.Size = New System.Drawing.Size(72, 26)
        Me.LayoutControlItemRead.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItemRead.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItemRead.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(18, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(72, 26)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(18, 26)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(234, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(82, 26)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 476)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(316, 10)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(316, 0)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(10, 486)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'Config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GCConfigure)
        Me.Name = "Config"
        Me.Size = New System.Drawing.Size(350, 528)
        CType(Me.GCConfigure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCConfigure.ResumeLayout(False)
        CType(Me.LCConfiguration, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LCConfiguration.ResumeLayout(False)
        CType(Me.SECTRatioPrimary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEP2PTPrimary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEU2PTPrimary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SECTRatioSecondary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEP2PTSecondary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEU2PTSecondary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEBasisVolts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNeutOvrun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEPowerFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIFullLoad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEPrimaryMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEUtilityPolarity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEDeltaPower.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBESystem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEConfigureType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBETapChnger.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGIConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITapChnger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIConfigType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISystem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDeltaPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIUtilityPolarity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVPrimaryMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIFullLoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPowerFlow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINeutOvrun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMemo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMemo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBasisVolts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGIPrimSecond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICTRatioDisp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIP2PTDisp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIU2PTDisp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SIU2PTSecondary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISecondaryP2PT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICTRatioSecondary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIU2PTPrimary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPrimaryP2PT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICTRatioPrimary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemWrite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemRead, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCConfigure As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LCConfiguration As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents CmdRead As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdWrite As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SECTRatioPrimary As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SEP2PTPrimary As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SEU2PTPrimary As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SECTRatioSecondary As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SEP2PTSecondary As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SEU2PTSecondary As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents CBEBasisVolts As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtMemo2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMemo1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNeutOvrun As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CBEPowerFlow As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtIFullLoad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCICTRatio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCIP2PT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblU2PT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CBEPrimaryMax As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBEUtilityPolarity As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBEDeltaPower As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBESystem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBEConfigureType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBETapChnger As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCGIConfig As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCITapChnger As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIConfigType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISystem As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDeltaPower As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIUtilityPolarity As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIVPrimaryMax As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIIFullLoad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPowerFlow As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCINeutOvrun As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMemo1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMemo2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIBasisVolts As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGIPrimSecond As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCICTRatioDisp As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIP2PTDisp As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIU2PTDisp As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SIU2PTSecondary As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISecondaryP2PT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICTRatioSecondary As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIU2PTPrimary As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPrimaryP2PT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICTRatioPrimary As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemWrite As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemRead As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem

End Class
