<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAlerts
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
        Me.GCAlerts = New DevExpress.XtraEditors.GroupControl()
        Me.lcAlerts = New DevExpress.XtraLayout.LayoutControl()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.CmdRead = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITapTrackerErr = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILowPTThreshold = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciHighCurrent = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIHighVoltage = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINotInAuto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRaiseLimit = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILowerLimit = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISelfTest = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPseudoManual = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem53 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.CBELowCurrent = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LCILowCurrentStatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtAutoInhibitStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtLowerLimitStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtRaiseLimitStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtNotInAutoStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtHighVoltageStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtLowPTThresholdStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtTapTrackErrStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtSelfTestStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPseudoManualStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtHighCurrentStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.GCAlerts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCAlerts.SuspendLayout()
        CType(Me.lcAlerts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcAlerts.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITapTrackerErr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILowPTThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciHighCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIHighVoltage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINotInAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRaiseLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILowerLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISelfTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPseudoManual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBELowCurrent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILowCurrentStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAutoInhibitStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLowerLimitStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRaiseLimitStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNotInAutoStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHighVoltageStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLowPTThresholdStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTapTrackErrStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSelfTestStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPseudoManualStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHighCurrentStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCAlerts
        '
        Me.GCAlerts.Controls.Add(Me.lcAlerts)
        Me.GCAlerts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCAlerts.Location = New System.Drawing.Point(0, 0)
        Me.GCAlerts.Name = "GCAlerts"
        Me.GCAlerts.Size = New System.Drawing.Size(450, 549)
        Me.GCAlerts.TabIndex = 0
        Me.GCAlerts.Text = "Alerts"
        '
        'lcAlerts
        '
        Me.lcAlerts.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.Color.Black
        Me.lcAlerts.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.lcAlerts.Controls.Add(Me.lblStatus)
        Me.lcAlerts.Controls.Add(Me.CmdRead)
        Me.lcAlerts.Controls.Add(Me.CBELowCurrent)
        Me.lcAlerts.Controls.Add(Me.txtAutoInhibitStatus)
        Me.lcAlerts.Controls.Add(Me.txtLowerLimitStatus)
        Me.lcAlerts.Controls.Add(Me.txtRaiseLimitStatus)
        Me.lcAlerts.Controls.Add(Me.txtNotInAutoStatus)
        Me.lcAlerts.Controls.Add(Me.txtHighVoltageStatus)
        Me.lcAlerts.Controls.Add(Me.txtLowPTThresholdStatus)
        Me.lcAlerts.Controls.Add(Me.txtTapTrackErrStatus)
        Me.lcAlerts.Controls.Add(Me.txtSelfTestStatus)
        Me.lcAlerts.Controls.Add(Me.txtPseudoManualStatus)
        Me.lcAlerts.Controls.Add(Me.txtHighCurrentStatus)
        Me.lcAlerts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lcAlerts.Location = New System.Drawing.Point(2, 20)
        Me.lcAlerts.Name = "lcAlerts"
        Me.lcAlerts.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(726, 210, 769, 350))
        Me.lcAlerts.Root = Me.LayoutControlGroup1
        Me.lcAlerts.Size = New System.Drawing.Size(446, 527)
        Me.lcAlerts.TabIndex = 0
        Me.lcAlerts.Text = "LayoutControl1"
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(111, 38)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(35, 13)
        Me.lblStatus.StyleController = Me.lcAlerts
        Me.lblStatus.TabIndex = 24
        Me.lblStatus.Text = "Status:"
        '
        'CmdRead
        '
        Me.CmdRead.Enabled = False
        Me.CmdRead.Location = New System.Drawing.Point(302, 12)
        Me.CmdRead.Name = "CmdRead"
        Me.CmdRead.Size = New System.Drawing.Size(132, 22)
        Me.CmdRead.StyleController = Me.lcAlerts
        Me.CmdRead.TabIndex = 11
        Me.CmdRead.Tag = "12"
        Me.CmdRead.Text = "Read"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LCITapTrackerErr, Me.LCILowPTThreshold, Me.lciHighCurrent, Me.LCIHighVoltage, Me.LCINotInAuto, Me.LCIRaiseLimit, Me.LCILowerLimit, Me.LCISelfTest, Me.LCIPseudoManual, Me.LayoutControlItem53, Me.EmptySpaceItem2, Me.LayoutControlItem1, Me.EmptySpaceItem1, Me.EmptySpaceItem3, Me.EmptySpaceItem6, Me.LCILowCurrentStatus})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(446, 527)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.txtAutoInhibitStatus
        Me.LayoutControlItem5.CustomizationFormText = "LBCAutoInhibit"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 67)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(426, 24)
        Me.LayoutControlItem5.Text = "Auto Inhibit:"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(88, 13)
        '
        'LCITapTrackerErr
        '
        Me.LCITapTrackerErr.Control = Me.txtTapTrackErrStatus
        Me.LCITapTrackerErr.CustomizationFormText = "LayoutControlItem1"
        Me.LCITapTrackerErr.Location = New System.Drawing.Point(0, 91)
        Me.LCITapTrackerErr.Name = "LCITapTrackerErr"
        Me.LCITapTrackerErr.Size = New System.Drawing.Size(426, 24)
        Me.LCITapTrackerErr.Text = "Tap Track Err:"
        Me.LCITapTrackerErr.TextSize = New System.Drawing.Size(88, 13)
        '
        'LCILowPTThreshold
        '
        Me.LCILowPTThreshold.Control = Me.txtLowPTThresholdStatus
        Me.LCILowPTThreshold.CustomizationFormText = "LayoutControlItem1"
        Me.LCILowPTThreshold.Location = New System.Drawing.Point(0, 115)
        Me.LCILowPTThreshold.Name = "LCILowPTThreshold"
        Me.LCILowPTThreshold.Size = New System.Drawing.Size(426, 24)
        Me.LCILowPTThreshold.Text = "Low PT Threshold:"
        Me.LCILowPTThreshold.TextSize = New System.Drawing.Size(88, 13)
        '
        'lciHighCurrent
        '
        Me.lciHighCurrent.Control = Me.txtHighCurrentStatus
        Me.lciHighCurrent.CustomizationFormText = "LayoutControlItem1"
        Me.lciHighCurrent.Location = New System.Drawing.Point(0, 139)
        Me.lciHighCurrent.Name = "lciHighCurrent"
        Me.lciHighCurrent.Size = New System.Drawing.Size(426, 24)
        Me.lciHighCurrent.Text = "High Current:"
        Me.lciHighCurrent.TextSize = New System.Drawing.Size(88, 13)
        '
        'LCIHighVoltage
        '
        Me.LCIHighVoltage.Control = Me.txtHighVoltageStatus
        Me.LCIHighVoltage.CustomizationFormText = "LayoutControlItem1"
        Me.LCIHighVoltage.Location = New System.Drawing.Point(0, 163)
        Me.LCIHighVoltage.Name = "LCIHighVoltage"
        Me.LCIHighVoltage.Size = New System.Drawing.Size(426, 24)
        Me.LCIHighVoltage.Text = "High Voltage:"
        Me.LCIHighVoltage.TextSize = New System.Drawing.Size(88, 13)
        '
        'LCINotInAuto
        '
        Me.LCINotInAuto.Control = Me.txtNotInAutoStatus
        Me.LCINotInAuto.CustomizationFormText = "LayoutControlItem1"
        Me.LCINotInAuto.Location = New System.Drawing.Point(0, 187)
        Me.LCINotInAuto.Name = "LCINotInAuto"
        Me.LCINotInAuto.Size = New System.Drawing.Size(426, 24)
        Me.LCINotInAuto.Text = "Not in Auto:"
        Me.LCINotInAuto.TextSize = New System.Drawing.Size(88, 13)
        '
        'LCIRaiseLimit
        '
        Me.LCIRaiseLimit.Control = Me.txtRaiseLimitStatus
        Me.LCIRaiseLimit.CustomizationFormText = "LayoutControlItem1"
        Me.LCIRaiseLimit.Location = New System.Drawing.Point(0, 211)
        Me.LCIRaiseLimit.Name = "LCIRaiseLimit"
        Me.LCIRaiseLimit.Size = New System.Drawing.Size(426, 24)
        Me.LCIRaiseLimit.Text = "Raise Limit:"
        Me.LCIRaiseLimit.TextSize = New System.Drawing.Size(88, 13)
        '
        'LCILowerLimit
        '
        Me.LCILowerLimit.Control = Me.txtLowerLimitStatus
        Me.LCILowerLimit.CustomizationFormText = "LayoutControlItem1"
        Me.LCILowerLimit.Location = New System.Drawing.Point(0, 235)
        Me.LCILowerLimit.Name = "LCILowerLimit"
        Me.LCILowerLimit.Size = New System.Drawing.Size(426, 24)
        Me.LCILowerLimit.Text = "Lower Limit:"
        Me.LCILowerLimit.TextSize = New System.Drawing.Size(88, 13)
        '
        'LCISelfTest
        '
        Me.LCISelfTest.Control = Me.txtSelfTestStatus
        Me.LCISelfTest.CustomizationFormText = "LayoutControlItem1"
        Me.LCISelfTest.Location = New System.Drawing.Point(0, 259)
        Me.LCISelfTest.Name = "LCISelfTest"
        Me.LCISelfTest.Size = New System.Drawing.Size(426, 24)
        Me.LCISelfTest.Text = "Self Test:"
        Me.LCISelfTest.TextSize = New System.Drawing.Size(88, 13)
        '
        'LCIPseudoManual
        '
        Me.LCIPseudoManual.Control = Me.txtPseudoManualStatus
        Me.LCIPseudoManual.CustomizationFormText = "LayoutControlItem1"
        Me.LCIPseudoManual.Location = New System.Drawing.Point(0, 283)
        Me.LCIPseudoManual.Name = "LCIPseudoManual"
        Me.LCIPseudoManual.Size = New System.Drawing.Size(426, 24)
        Me.LCIPseudoManual.Text = "Pseudo Manual:"
        Me.LCIPseudoManual.TextSize = New System.Drawing.Size(88, 13)
        '
        'LayoutControlItem53
        '
        Me.LayoutControlItem53.Control = Me.CmdRead
        Me.LayoutControlItem53.CustomizationFormText = "LayoutControlItem19"
        Me.LayoutControlItem53.Location = New System.Drawing.Point(290, 0)
        Me.LayoutControlItem53.MaxSize = New System.Drawing.Size(136, 26)
        Me.LayoutControlItem53.MinSize = New System.Drawing.Size(136, 26)
        Me.LayoutControlItem53.Name = "LayoutControlItem53"
        Me.LayoutControlItem53.Size = New System.Drawing.Size(136, 26)
        Me.LayoutControlItem53.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem53.Text = "LayoutControlItem19"
        Me.LayoutControlItem53.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem53.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(290, 26)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.lblStatus
        Me.LayoutControlItem1.Location = New System.Drawing.Point(99, 26)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(39, 17)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 26)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(99, 17)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(138, 26)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(288, 17)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 307)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(426, 200)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'CBELowCurrent
        '
        Me.CBELowCurrent.Location = New System.Drawing.Point(103, 55)
        Me.CBELowCurrent.Name = "CBELowCurrent"
        Me.CBELowCurrent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBELowCurrent.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBELowCurrent.Size = New System.Drawing.Size(331, 20)
        Me.CBELowCurrent.StyleController = Me.lcAlerts
        Me.CBELowCurrent.TabIndex = 0
        Me.CBELowCurrent.Tag = "10,86"
        '
        'LCILowCurrentStatus
        '
        Me.LCILowCurrentStatus.Control = Me.CBELowCurrent
        Me.LCILowCurrentStatus.Location = New System.Drawing.Point(0, 43)
        Me.LCILowCurrentStatus.Name = "LCILowCurrentStatus"
        Me.LCILowCurrentStatus.Size = New System.Drawing.Size(426, 24)
        Me.LCILowCurrentStatus.Text = "Low Current:"
        Me.LCILowCurrentStatus.TextSize = New System.Drawing.Size(88, 13)
        '
        'txtAutoInhibitStatus
        '
        Me.txtAutoInhibitStatus.Location = New System.Drawing.Point(103, 79)
        Me.txtAutoInhibitStatus.Name = "txtAutoInhibitStatus"
        Me.txtAutoInhibitStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtAutoInhibitStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtAutoInhibitStatus.Size = New System.Drawing.Size(331, 20)
        Me.txtAutoInhibitStatus.StyleController = Me.lcAlerts
        Me.txtAutoInhibitStatus.TabIndex = 1
        Me.txtAutoInhibitStatus.Tag = "10,87"
        '
        'txtLowerLimitStatus
        '
        Me.txtLowerLimitStatus.Location = New System.Drawing.Point(103, 247)
        Me.txtLowerLimitStatus.Name = "txtLowerLimitStatus"
        Me.txtLowerLimitStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtLowerLimitStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtLowerLimitStatus.Size = New System.Drawing.Size(331, 20)
        Me.txtLowerLimitStatus.StyleController = Me.lcAlerts
        Me.txtLowerLimitStatus.TabIndex = 8
        Me.txtLowerLimitStatus.Tag = "10,94"
        '
        'txtRaiseLimitStatus
        '
        Me.txtRaiseLimitStatus.Location = New System.Drawing.Point(103, 223)
        Me.txtRaiseLimitStatus.Name = "txtRaiseLimitStatus"
        Me.txtRaiseLimitStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtRaiseLimitStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtRaiseLimitStatus.Size = New System.Drawing.Size(331, 20)
        Me.txtRaiseLimitStatus.StyleController = Me.lcAlerts
        Me.txtRaiseLimitStatus.TabIndex = 7
        Me.txtRaiseLimitStatus.Tag = "10,93"
        '
        'txtNotInAutoStatus
        '
        Me.txtNotInAutoStatus.Location = New System.Drawing.Point(103, 199)
        Me.txtNotInAutoStatus.Name = "txtNotInAutoStatus"
        Me.txtNotInAutoStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtNotInAutoStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtNotInAutoStatus.Size = New System.Drawing.Size(331, 20)
        Me.txtNotInAutoStatus.StyleController = Me.lcAlerts
        Me.txtNotInAutoStatus.TabIndex = 6
        Me.txtNotInAutoStatus.Tag = "10,92"
        '
        'txtHighVoltageStatus
        '
        Me.txtHighVoltageStatus.Location = New System.Drawing.Point(103, 175)
        Me.txtHighVoltageStatus.Name = "txtHighVoltageStatus"
        Me.txtHighVoltageStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHighVoltageStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtHighVoltageStatus.Size = New System.Drawing.Size(331, 20)
        Me.txtHighVoltageStatus.StyleController = Me.lcAlerts
        Me.txtHighVoltageStatus.TabIndex = 5
        Me.txtHighVoltageStatus.Tag = "10,91"
        '
        'txtLowPTThresholdStatus
        '
        Me.txtLowPTThresholdStatus.Location = New System.Drawing.Point(103, 127)
        Me.txtLowPTThresholdStatus.Name = "txtLowPTThresholdStatus"
        Me.txtLowPTThresholdStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtLowPTThresholdStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtLowPTThresholdStatus.Size = New System.Drawing.Size(331, 20)
        Me.txtLowPTThresholdStatus.StyleController = Me.lcAlerts
        Me.txtLowPTThresholdStatus.TabIndex = 3
        Me.txtLowPTThresholdStatus.Tag = "10,89"
        '
        'txtTapTrackErrStatus
        '
        Me.txtTapTrackErrStatus.Location = New System.Drawing.Point(103, 103)
        Me.txtTapTrackErrStatus.Name = "txtTapTrackErrStatus"
        Me.txtTapTrackErrStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTapTrackErrStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtTapTrackErrStatus.Size = New System.Drawing.Size(331, 20)
        Me.txtTapTrackErrStatus.StyleController = Me.lcAlerts
        Me.txtTapTrackErrStatus.TabIndex = 2
        Me.txtTapTrackErrStatus.Tag = "10,88"
        '
        'txtSelfTestStatus
        '
        Me.txtSelfTestStatus.Location = New System.Drawing.Point(103, 271)
        Me.txtSelfTestStatus.Name = "txtSelfTestStatus"
        Me.txtSelfTestStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSelfTestStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtSelfTestStatus.Size = New System.Drawing.Size(331, 20)
        Me.txtSelfTestStatus.StyleController = Me.lcAlerts
        Me.txtSelfTestStatus.TabIndex = 9
        Me.txtSelfTestStatus.Tag = "10,95"
        '
        'txtPseudoManualStatus
        '
        Me.txtPseudoManualStatus.Location = New System.Drawing.Point(103, 295)
        Me.txtPseudoManualStatus.Name = "txtPseudoManualStatus"
        Me.txtPseudoManualStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPseudoManualStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtPseudoManualStatus.Size = New System.Drawing.Size(331, 20)
        Me.txtPseudoManualStatus.StyleController = Me.lcAlerts
        Me.txtPseudoManualStatus.TabIndex = 10
        Me.txtPseudoManualStatus.Tag = "10,96"
        '
        'txtHighCurrentStatus
        '
        Me.txtHighCurrentStatus.EditValue = ""
        Me.txtHighCurrentStatus.Location = New System.Drawing.Point(103, 151)
        Me.txtHighCurrentStatus.Name = "txtHighCurrentStatus"
        Me.txtHighCurrentStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHighCurrentStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtHighCurrentStatus.Size = New System.Drawing.Size(331, 20)
        Me.txtHighCurrentStatus.StyleController = Me.lcAlerts
        Me.txtHighCurrentStatus.TabIndex = 4
        Me.txtHighCurrentStatus.Tag = "10,90"
        '
        'ucAlerts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GCAlerts)
        Me.Name = "ucAlerts"
        Me.Size = New System.Drawing.Size(450, 549)
        CType(Me.GCAlerts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCAlerts.ResumeLayout(False)
        CType(Me.lcAlerts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcAlerts.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITapTrackerErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILowPTThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciHighCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIHighVoltage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINotInAuto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRaiseLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILowerLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISelfTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPseudoManual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBELowCurrent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILowCurrentStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAutoInhibitStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLowerLimitStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRaiseLimitStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNotInAutoStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHighVoltageStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLowPTThresholdStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTapTrackErrStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSelfTestStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPseudoManualStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHighCurrentStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GCAlerts As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lcAlerts As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents CmdRead As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITapTrackerErr As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILowPTThreshold As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciHighCurrent As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIHighVoltage As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCINotInAuto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRaiseLimit As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILowerLimit As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISelfTest As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPseudoManual As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem53 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CBELowCurrent As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtAutoInhibitStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtLowerLimitStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtRaiseLimitStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtNotInAutoStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtHighVoltageStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtLowPTThresholdStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtTapTrackErrStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtSelfTestStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtPseudoManualStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCILowCurrentStatus As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtHighCurrentStatus As DevExpress.XtraEditors.ComboBoxEdit

End Class
