<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdvConfig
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
    Friend WithEvents GCAdvConfigure As DevExpress.XtraEditors.GroupControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GCAdvConfigure = New DevExpress.XtraEditors.GroupControl()
        Me.LCAdvConfig = New DevExpress.XtraLayout.LayoutControl()
        Me.CmdRead = New DevExpress.XtraEditors.SimpleButton()
        Me.TXTPTThreshold = New DevExpress.XtraEditors.TextEdit()
        Me.CBEAutoVariamp = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtQuickDisp = New DevExpress.XtraEditors.TextEdit()
        Me.CmdSyncDateTime = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPCTime = New DevExpress.XtraEditors.TextEdit()
        Me.txtPCDate = New DevExpress.XtraEditors.TextEdit()
        Me.CBEFormatDateTime = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBEDaylightSavingsTime = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtQuickTO = New DevExpress.XtraEditors.TextEdit()
        Me.txtScreenTO = New DevExpress.XtraEditors.TextEdit()
        Me.txtMinMaxTO = New DevExpress.XtraEditors.TextEdit()
        Me.txtDMdSubperiods = New DevExpress.XtraEditors.TextEdit()
        Me.txtDmdTime = New DevExpress.XtraEditors.TextEdit()
        Me.CBEDmdType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtILoadMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtIShift = New DevExpress.XtraEditors.TextEdit()
        Me.CBERemoteButton = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBEU2P2Out = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBEP2Calc = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBELowerLED = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBETimeoutDisplayScreen = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBECommAutoInhibit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBETapResync = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.AlertsSystemStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBEAlertsControlComm = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBEAlertsMetering = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBEAlertsTapAlert = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBESlaveMaster = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBELowerLimit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBERaiseLimit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CBESoftVariamp = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMEIThreshold = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMBEMeterVolts = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmdWrite = New DevExpress.XtraEditors.SimpleButton()
        Me.LCGAdvConfig = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIMeterVolts = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIIThreshold = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISoftVariamp = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRaiseLimit = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILowerLimit = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISlaveMaster = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAlertsTapAlert = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAlertsMetering = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAlertsControlComm = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAlertsSystemStatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITapResync = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICommAutoInhibit = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITimeoutDisplayScreen = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILowerLED = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIP2Calc = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIU2P2Out = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRemoteButton = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIIShift = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIILoadMax = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGIDateTime = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIDaylightSavingsTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIFormat = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISyncPCDateTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDmdType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDmdTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDmdSubperiods = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMinMaxTO = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIScreenTO = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQuickTo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQuickDispTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIPTThreshold = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAutoVariamp = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.CBEIDirBias = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LCIDirBias = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtBiasPerc = New DevExpress.XtraEditors.TextEdit()
        Me.LCIBiasPerc = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.GCAdvConfigure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCAdvConfigure.SuspendLayout()
        CType(Me.LCAdvConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LCAdvConfig.SuspendLayout()
        CType(Me.TXTPTThreshold.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEAutoVariamp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQuickDisp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPCTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPCDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEFormatDateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEDaylightSavingsTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQuickTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScreenTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinMaxTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDMdSubperiods.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDmdTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEDmdType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtILoadMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIShift.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBERemoteButton.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEU2P2Out.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEP2Calc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBELowerLED.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBETimeoutDisplayScreen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBECommAutoInhibit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBETapResync.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlertsSystemStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEAlertsControlComm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEAlertsMetering.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEAlertsTapAlert.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBESlaveMaster.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBELowerLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBERaiseLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBESoftVariamp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMEIThreshold.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBEMeterVolts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGAdvConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMeterVolts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISoftVariamp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRaiseLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILowerLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISlaveMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAlertsTapAlert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAlertsMetering, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAlertsControlComm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAlertsSystemStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITapResync, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICommAutoInhibit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITimeoutDisplayScreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILowerLED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIP2Calc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIU2P2Out, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRemoteButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIShift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIILoadMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGIDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDaylightSavingsTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFormat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISyncPCDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDmdType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDmdTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDmdSubperiods, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMinMaxTO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIScreenTO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQuickTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQuickDispTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIPTThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAutoVariamp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBEIDirBias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDirBias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBiasPerc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIBiasPerc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCAdvConfigure
        '
        Me.GCAdvConfigure.Controls.Add(Me.LCAdvConfig)
        Me.GCAdvConfigure.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCAdvConfigure.Location = New System.Drawing.Point(0, 0)
        Me.GCAdvConfigure.Name = "GCAdvConfigure"
        Me.GCAdvConfigure.Size = New System.Drawing.Size(658, 560)
        Me.GCAdvConfigure.TabIndex = 1
        Me.GCAdvConfigure.Text = "Advanced Configuration"
        '
        'LCAdvConfig
        '
        Me.LCAdvConfig.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.Color.Black
        Me.LCAdvConfig.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LCAdvConfig.Controls.Add(Me.CmdRead)
        Me.LCAdvConfig.Controls.Add(Me.TXTPTThreshold)
        Me.LCAdvConfig.Controls.Add(Me.CBEAutoVariamp)
        Me.LCAdvConfig.Controls.Add(Me.txtQuickDisp)
        Me.LCAdvConfig.Controls.Add(Me.CmdSyncDateTime)
        Me.LCAdvConfig.Controls.Add(Me.txtPCTime)
        Me.LCAdvConfig.Controls.Add(Me.txtPCDate)
        Me.LCAdvConfig.Controls.Add(Me.CBEFormatDateTime)
        Me.LCAdvConfig.Controls.Add(Me.CBEDaylightSavingsTime)
        Me.LCAdvConfig.Controls.Add(Me.txtQuickTO)
        Me.LCAdvConfig.Controls.Add(Me.txtScreenTO)
        Me.LCAdvConfig.Controls.Add(Me.txtMinMaxTO)
        Me.LCAdvConfig.Controls.Add(Me.txtDMdSubperiods)
        Me.LCAdvConfig.Controls.Add(Me.txtDmdTime)
        Me.LCAdvConfig.Controls.Add(Me.CBEDmdType)
        Me.LCAdvConfig.Controls.Add(Me.txtILoadMax)
        Me.LCAdvConfig.Controls.Add(Me.txtIShift)
        Me.LCAdvConfig.Controls.Add(Me.CBERemoteButton)
        Me.LCAdvConfig.Controls.Add(Me.CBEU2P2Out)
        Me.LCAdvConfig.Controls.Add(Me.CBEP2Calc)
        Me.LCAdvConfig.Controls.Add(Me.CBELowerLED)
        Me.LCAdvConfig.Controls.Add(Me.CBETimeoutDisplayScreen)
        Me.LCAdvConfig.Controls.Add(Me.CBECommAutoInhibit)
        Me.LCAdvConfig.Controls.Add(Me.CBETapResync)
        Me.LCAdvConfig.Controls.Add(Me.AlertsSystemStatus)
        Me.LCAdvConfig.Controls.Add(Me.CBEAlertsControlComm)
        Me.LCAdvConfig.Controls.Add(Me.CBEAlertsMetering)
        Me.LCAdvConfig.Controls.Add(Me.CBEAlertsTapAlert)
        Me.LCAdvConfig.Controls.Add(Me.CBESlaveMaster)
        Me.LCAdvConfig.Controls.Add(Me.CBELowerLimit)
        Me.LCAdvConfig.Controls.Add(Me.CBERaiseLimit)
        Me.LCAdvConfig.Controls.Add(Me.CBESoftVariamp)
        Me.LCAdvConfig.Controls.Add(Me.CMEIThreshold)
        Me.LCAdvConfig.Controls.Add(Me.CMBEMeterVolts)
        Me.LCAdvConfig.Controls.Add(Me.CmdWrite)
        Me.LCAdvConfig.Controls.Add(Me.CBEIDirBias)
        Me.LCAdvConfig.Controls.Add(Me.txtBiasPerc)
        Me.LCAdvConfig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LCAdvConfig.Location = New System.Drawing.Point(2, 20)
        Me.LCAdvConfig.Name = "LCAdvConfig"
        Me.LCAdvConfig.Root = Me.LCGAdvConfig
        Me.LCAdvConfig.Size = New System.Drawing.Size(654, 538)
        Me.LCAdvConfig.TabIndex = 0
        Me.LCAdvConfig.Text = "Adv Config"
        '
        'CmdRead
        '
        Me.CmdRead.Enabled = False
        Me.CmdRead.Location = New System.Drawing.Point(67, 12)
        Me.CmdRead.Name = "CmdRead"
        Me.CmdRead.Size = New System.Drawing.Size(57, 22)
        Me.CmdRead.StyleController = Me.LCAdvConfig
        Me.CmdRead.TabIndex = 40
        Me.CmdRead.Tag = "2"
        Me.CmdRead.Text = "Read"
        '
        'TXTPTThreshold
        '
        Me.TXTPTThreshold.Location = New System.Drawing.Point(130, 134)
        Me.TXTPTThreshold.Name = "TXTPTThreshold"
        Me.TXTPTThreshold.Size = New System.Drawing.Size(64, 20)
        Me.TXTPTThreshold.StyleController = Me.LCAdvConfig
        Me.TXTPTThreshold.TabIndex = 39
        Me.TXTPTThreshold.Tag = "10,10"
        '
        'CBEAutoVariamp
        '
        Me.CBEAutoVariamp.Location = New System.Drawing.Point(364, 38)
        Me.CBEAutoVariamp.Name = "CBEAutoVariamp"
        Me.CBEAutoVariamp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEAutoVariamp.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBEAutoVariamp.Size = New System.Drawing.Size(230, 20)
        Me.CBEAutoVariamp.StyleController = Me.LCAdvConfig
        Me.CBEAutoVariamp.TabIndex = 38
        Me.CBEAutoVariamp.Tag = "10,203"
        '
        'txtQuickDisp
        '
        Me.txtQuickDisp.Location = New System.Drawing.Point(130, 466)
        Me.txtQuickDisp.Name = "txtQuickDisp"
        Me.txtQuickDisp.Size = New System.Drawing.Size(64, 20)
        Me.txtQuickDisp.StyleController = Me.LCAdvConfig
        Me.txtQuickDisp.TabIndex = 37
        Me.txtQuickDisp.Tag = "10,176"
        '
        'CmdSyncDateTime
        '
        Me.CmdSyncDateTime.Enabled = False
        Me.CmdSyncDateTime.Location = New System.Drawing.Point(24, 188)
        Me.CmdSyncDateTime.Name = "CmdSyncDateTime"
        Me.CmdSyncDateTime.Size = New System.Drawing.Size(168, 22)
        Me.CmdSyncDateTime.StyleController = Me.LCAdvConfig
        Me.CmdSyncDateTime.TabIndex = 36
        Me.CmdSyncDateTime.Tag = "500"
        Me.CmdSyncDateTime.Text = "Sync PC Date and Time"
        '
        'txtPCTime
        '
        Me.txtPCTime.Enabled = False
        Me.txtPCTime.Location = New System.Drawing.Point(142, 214)
        Me.txtPCTime.Name = "txtPCTime"
        Me.txtPCTime.Size = New System.Drawing.Size(50, 20)
        Me.txtPCTime.StyleController = Me.LCAdvConfig
        Me.txtPCTime.TabIndex = 35
        Me.txtPCTime.Tag = "TIME,10,233,10,232,10,231"
        '
        'txtPCDate
        '
        Me.txtPCDate.Enabled = False
        Me.txtPCDate.Location = New System.Drawing.Point(142, 238)
        Me.txtPCDate.Name = "txtPCDate"
        Me.txtPCDate.Size = New System.Drawing.Size(50, 20)
        Me.txtPCDate.StyleController = Me.LCAdvConfig
        Me.txtPCDate.TabIndex = 34
        Me.txtPCDate.Tag = "DATE,10,235,10,234,10,236"
        '
        'CBEFormatDateTime
        '
        Me.CBEFormatDateTime.EditValue = ""
        Me.CBEFormatDateTime.Location = New System.Drawing.Point(142, 262)
        Me.CBEFormatDateTime.Name = "CBEFormatDateTime"
        Me.CBEFormatDateTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEFormatDateTime.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBEFormatDateTime.Size = New System.Drawing.Size(50, 20)
        Me.CBEFormatDateTime.StyleController = Me.LCAdvConfig
        Me.CBEFormatDateTime.TabIndex = 33
        Me.CBEFormatDateTime.Tag = "10,11"
        '
        'CBEDaylightSavingsTime
        '
        Me.CBEDaylightSavingsTime.Location = New System.Drawing.Point(142, 286)
        Me.CBEDaylightSavingsTime.Name = "CBEDaylightSavingsTime"
        Me.CBEDaylightSavingsTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEDaylightSavingsTime.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBEDaylightSavingsTime.Size = New System.Drawing.Size(50, 20)
        Me.CBEDaylightSavingsTime.StyleController = Me.LCAdvConfig
        Me.CBEDaylightSavingsTime.TabIndex = 32
        Me.CBEDaylightSavingsTime.Tag = "10,202"
        '
        'txtQuickTO
        '
        Me.txtQuickTO.Location = New System.Drawing.Point(130, 442)
        Me.txtQuickTO.Name = "txtQuickTO"
        Me.txtQuickTO.Size = New System.Drawing.Size(64, 20)
        Me.txtQuickTO.StyleController = Me.LCAdvConfig
        Me.txtQuickTO.TabIndex = 31
        Me.txtQuickTO.Tag = "10,177"
        '
        'txtScreenTO
        '
        Me.txtScreenTO.Location = New System.Drawing.Point(130, 418)
        Me.txtScreenTO.Name = "txtScreenTO"
        Me.txtScreenTO.Size = New System.Drawing.Size(64, 20)
        Me.txtScreenTO.StyleController = Me.LCAdvConfig
        Me.txtScreenTO.TabIndex = 30
        Me.txtScreenTO.Tag = "10,63"
        '
        'txtMinMaxTO
        '
        Me.txtMinMaxTO.Location = New System.Drawing.Point(130, 394)
        Me.txtMinMaxTO.Name = "txtMinMaxTO"
        Me.txtMinMaxTO.Size = New System.Drawing.Size(64, 20)
        Me.txtMinMaxTO.StyleController = Me.LCAdvConfig
        Me.txtMinMaxTO.TabIndex = 29
        Me.txtMinMaxTO.Tag = "10,62"
        '
        'txtDMdSubperiods
        '
        Me.txtDMdSubperiods.Location = New System.Drawing.Point(130, 370)
        Me.txtDMdSubperiods.Name = "txtDMdSubperiods"
        Me.txtDMdSubperiods.Size = New System.Drawing.Size(64, 20)
        Me.txtDMdSubperiods.StyleController = Me.LCAdvConfig
        Me.txtDMdSubperiods.TabIndex = 28
        Me.txtDMdSubperiods.Tag = "10,13"
        '
        'txtDmdTime
        '
        Me.txtDmdTime.Location = New System.Drawing.Point(130, 346)
        Me.txtDmdTime.Name = "txtDmdTime"
        Me.txtDmdTime.Size = New System.Drawing.Size(64, 20)
        Me.txtDmdTime.StyleController = Me.LCAdvConfig
        Me.txtDmdTime.TabIndex = 27
        Me.txtDmdTime.Tag = "2,1"
        '
        'CBEDmdType
        '
        Me.CBEDmdType.Location = New System.Drawing.Point(130, 322)
        Me.CBEDmdType.Name = "CBEDmdType"
        Me.CBEDmdType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEDmdType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBEDmdType.Size = New System.Drawing.Size(64, 20)
        Me.CBEDmdType.StyleController = Me.LCAdvConfig
        Me.CBEDmdType.TabIndex = 26
        Me.CBEDmdType.Tag = "10,12"
        '
        'txtILoadMax
        '
        Me.txtILoadMax.Location = New System.Drawing.Point(130, 110)
        Me.txtILoadMax.Name = "txtILoadMax"
        Me.txtILoadMax.Size = New System.Drawing.Size(64, 20)
        Me.txtILoadMax.StyleController = Me.LCAdvConfig
        Me.txtILoadMax.TabIndex = 24
        Me.txtILoadMax.Tag = "10,121"
        '
        'txtIShift
        '
        Me.txtIShift.Location = New System.Drawing.Point(130, 86)
        Me.txtIShift.Name = "txtIShift"
        Me.txtIShift.Size = New System.Drawing.Size(64, 20)
        Me.txtIShift.StyleController = Me.LCAdvConfig
        Me.txtIShift.TabIndex = 23
        Me.txtIShift.Tag = "10,4"
        '
        'CBERemoteButton
        '
        Me.CBERemoteButton.Location = New System.Drawing.Point(364, 398)
        Me.CBERemoteButton.Name = "CBERemoteButton"
        Me.CBERemoteButton.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBERemoteButton.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBERemoteButton.Size = New System.Drawing.Size(230, 20)
        Me.CBERemoteButton.StyleController = Me.LCAdvConfig
        Me.CBERemoteButton.TabIndex = 22
        Me.CBERemoteButton.Tag = "10,208"
        '
        'CBEU2P2Out
        '
        Me.CBEU2P2Out.Location = New System.Drawing.Point(364, 374)
        Me.CBEU2P2Out.Name = "CBEU2P2Out"
        Me.CBEU2P2Out.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEU2P2Out.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBEU2P2Out.Size = New System.Drawing.Size(230, 20)
        Me.CBEU2P2Out.StyleController = Me.LCAdvConfig
        Me.CBEU2P2Out.TabIndex = 21
        Me.CBEU2P2Out.Tag = "10,214"
        '
        'CBEP2Calc
        '
        Me.CBEP2Calc.Location = New System.Drawing.Point(364, 350)
        Me.CBEP2Calc.Name = "CBEP2Calc"
        Me.CBEP2Calc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEP2Calc.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBEP2Calc.Size = New System.Drawing.Size(230, 20)
        Me.CBEP2Calc.StyleController = Me.LCAdvConfig
        Me.CBEP2Calc.TabIndex = 20
        Me.CBEP2Calc.Tag = "10,217"
        '
        'CBELowerLED
        '
        Me.CBELowerLED.Location = New System.Drawing.Point(364, 326)
        Me.CBELowerLED.Name = "CBELowerLED"
        Me.CBELowerLED.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBELowerLED.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBELowerLED.Size = New System.Drawing.Size(230, 20)
        Me.CBELowerLED.StyleController = Me.LCAdvConfig
        Me.CBELowerLED.TabIndex = 19
        Me.CBELowerLED.Tag = "10,213"
        '
        'CBETimeoutDisplayScreen
        '
        Me.CBETimeoutDisplayScreen.Location = New System.Drawing.Point(364, 302)
        Me.CBETimeoutDisplayScreen.Name = "CBETimeoutDisplayScreen"
        Me.CBETimeoutDisplayScreen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBETimeoutDisplayScreen.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBETimeoutDisplayScreen.Size = New System.Drawing.Size(230, 20)
        Me.CBETimeoutDisplayScreen.StyleController = Me.LCAdvConfig
        Me.CBETimeoutDisplayScreen.TabIndex = 17
        Me.CBETimeoutDisplayScreen.Tag = "10,207"
        '
        'CBECommAutoInhibit
        '
        Me.CBECommAutoInhibit.Location = New System.Drawing.Point(364, 278)
        Me.CBECommAutoInhibit.Name = "CBECommAutoInhibit"
        Me.CBECommAutoInhibit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBECommAutoInhibit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBECommAutoInhibit.Size = New System.Drawing.Size(230, 20)
        Me.CBECommAutoInhibit.StyleController = Me.LCAdvConfig
        Me.CBECommAutoInhibit.TabIndex = 16
        Me.CBECommAutoInhibit.Tag = "10,133"
        '
        'CBETapResync
        '
        Me.CBETapResync.Location = New System.Drawing.Point(364, 254)
        Me.CBETapResync.Name = "CBETapResync"
        Me.CBETapResync.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBETapResync.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBETapResync.Size = New System.Drawing.Size(230, 20)
        Me.CBETapResync.StyleController = Me.LCAdvConfig
        Me.CBETapResync.TabIndex = 15
        Me.CBETapResync.Tag = "10,191"
        '
        'AlertsSystemStatus
        '
        Me.AlertsSystemStatus.Location = New System.Drawing.Point(364, 230)
        Me.AlertsSystemStatus.Name = "AlertsSystemStatus"
        Me.AlertsSystemStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AlertsSystemStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.AlertsSystemStatus.Size = New System.Drawing.Size(230, 20)
        Me.AlertsSystemStatus.StyleController = Me.LCAdvConfig
        Me.AlertsSystemStatus.TabIndex = 14
        Me.AlertsSystemStatus.Tag = "10,238"
        '
        'CBEAlertsControlComm
        '
        Me.CBEAlertsControlComm.Location = New System.Drawing.Point(364, 206)
        Me.CBEAlertsControlComm.Name = "CBEAlertsControlComm"
        Me.CBEAlertsControlComm.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEAlertsControlComm.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBEAlertsControlComm.Size = New System.Drawing.Size(230, 20)
        Me.CBEAlertsControlComm.StyleController = Me.LCAdvConfig
        Me.CBEAlertsControlComm.TabIndex = 13
        Me.CBEAlertsControlComm.Tag = "10,237"
        '
        'CBEAlertsMetering
        '
        Me.CBEAlertsMetering.Location = New System.Drawing.Point(364, 182)
        Me.CBEAlertsMetering.Name = "CBEAlertsMetering"
        Me.CBEAlertsMetering.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEAlertsMetering.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBEAlertsMetering.Size = New System.Drawing.Size(230, 20)
        Me.CBEAlertsMetering.StyleController = Me.LCAdvConfig
        Me.CBEAlertsMetering.TabIndex = 12
        Me.CBEAlertsMetering.Tag = "10,178"
        '
        'CBEAlertsTapAlert
        '
        Me.CBEAlertsTapAlert.Location = New System.Drawing.Point(364, 158)
        Me.CBEAlertsTapAlert.Name = "CBEAlertsTapAlert"
        Me.CBEAlertsTapAlert.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEAlertsTapAlert.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBEAlertsTapAlert.Size = New System.Drawing.Size(230, 20)
        Me.CBEAlertsTapAlert.StyleController = Me.LCAdvConfig
        Me.CBEAlertsTapAlert.TabIndex = 11
        Me.CBEAlertsTapAlert.Tag = "10,158"
        '
        'CBESlaveMaster
        '
        Me.CBESlaveMaster.Location = New System.Drawing.Point(364, 134)
        Me.CBESlaveMaster.Name = "CBESlaveMaster"
        Me.CBESlaveMaster.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBESlaveMaster.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBESlaveMaster.Size = New System.Drawing.Size(230, 20)
        Me.CBESlaveMaster.StyleController = Me.LCAdvConfig
        Me.CBESlaveMaster.TabIndex = 10
        Me.CBESlaveMaster.Tag = "10,205"
        '
        'CBELowerLimit
        '
        Me.CBELowerLimit.Location = New System.Drawing.Point(364, 110)
        Me.CBELowerLimit.Name = "CBELowerLimit"
        Me.CBELowerLimit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBELowerLimit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBELowerLimit.Size = New System.Drawing.Size(230, 20)
        Me.CBELowerLimit.StyleController = Me.LCAdvConfig
        Me.CBELowerLimit.TabIndex = 9
        Me.CBELowerLimit.Tag = "10,137"
        '
        'CBERaiseLimit
        '
        Me.CBERaiseLimit.Location = New System.Drawing.Point(364, 86)
        Me.CBERaiseLimit.Name = "CBERaiseLimit"
        Me.CBERaiseLimit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBERaiseLimit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBERaiseLimit.Size = New System.Drawing.Size(230, 20)
        Me.CBERaiseLimit.StyleController = Me.LCAdvConfig
        Me.CBERaiseLimit.TabIndex = 8
        Me.CBERaiseLimit.Tag = "10,136"
        '
        'CBESoftVariamp
        '
        Me.CBESoftVariamp.Location = New System.Drawing.Point(364, 62)
        Me.CBESoftVariamp.Name = "CBESoftVariamp"
        Me.CBESoftVariamp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBESoftVariamp.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBESoftVariamp.Size = New System.Drawing.Size(230, 20)
        Me.CBESoftVariamp.StyleController = Me.LCAdvConfig
        Me.CBESoftVariamp.TabIndex = 7
        Me.CBESoftVariamp.Tag = "10,204"
        '
        'CMEIThreshold
        '
        Me.CMEIThreshold.Location = New System.Drawing.Point(130, 62)
        Me.CMEIThreshold.Name = "CMEIThreshold"
        Me.CMEIThreshold.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMEIThreshold.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMEIThreshold.Size = New System.Drawing.Size(64, 20)
        Me.CMEIThreshold.StyleController = Me.LCAdvConfig
        Me.CMEIThreshold.TabIndex = 6
        Me.CMEIThreshold.Tag = "2,14"
        '
        'CMBEMeterVolts
        '
        Me.CMBEMeterVolts.Location = New System.Drawing.Point(130, 38)
        Me.CMBEMeterVolts.Name = "CMBEMeterVolts"
        Me.CMBEMeterVolts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBEMeterVolts.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBEMeterVolts.Size = New System.Drawing.Size(64, 20)
        Me.CMBEMeterVolts.StyleController = Me.LCAdvConfig
        Me.CMBEMeterVolts.TabIndex = 4
        Me.CMBEMeterVolts.Tag = "10,3"
        '
        'CmdWrite
        '
        Me.CmdWrite.Enabled = False
        Me.CmdWrite.Location = New System.Drawing.Point(128, 12)
        Me.CmdWrite.Name = "CmdWrite"
        Me.CmdWrite.Size = New System.Drawing.Size(59, 22)
        Me.CmdWrite.StyleController = Me.LCAdvConfig
        Me.CmdWrite.TabIndex = 16
        Me.CmdWrite.Tag = "2"
        Me.CmdWrite.Text = "Write"
        '
        'LCGAdvConfig
        '
        Me.LCGAdvConfig.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCGAdvConfig.GroupBordersVisible = False
        Me.LCGAdvConfig.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIMeterVolts, Me.LCIIThreshold, Me.LCISoftVariamp, Me.LCIRaiseLimit, Me.LCILowerLimit, Me.LCISlaveMaster, Me.LCIAlertsTapAlert, Me.LCIAlertsMetering, Me.LCIAlertsControlComm, Me.LCIAlertsSystemStatus, Me.LCITapResync, Me.LCICommAutoInhibit, Me.LCITimeoutDisplayScreen, Me.LCILowerLED, Me.LCIP2Calc, Me.LCIU2P2Out, Me.LCIRemoteButton, Me.LCIIShift, Me.LCIILoadMax, Me.LCGIDateTime, Me.LCIDmdType, Me.LCIDmdTime, Me.LCIDmdSubperiods, Me.LCIMinMaxTO, Me.LCIScreenTO, Me.LCIQuickTo, Me.LCIQuickDispTime, Me.LCIPTThreshold, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LCIAutoVariamp, Me.EmptySpaceItem8, Me.LCIDirBias, Me.LCIBiasPerc, Me.EmptySpaceItem1, Me.EmptySpaceItem3})
        Me.LCGAdvConfig.Location = New System.Drawing.Point(0, 0)
        Me.LCGAdvConfig.Name = "Root"
        Me.LCGAdvConfig.Size = New System.Drawing.Size(654, 538)
        Me.LCGAdvConfig.TextVisible = False
        '
        'LCIMeterVolts
        '
        Me.LCIMeterVolts.Control = Me.CMBEMeterVolts
        Me.LCIMeterVolts.Location = New System.Drawing.Point(0, 26)
        Me.LCIMeterVolts.Name = "LCIMeterVolts"
        Me.LCIMeterVolts.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIMeterVolts.Size = New System.Drawing.Size(234, 24)
        Me.LCIMeterVolts.Text = "Meter Volts"
        Me.LCIMeterVolts.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIIThreshold
        '
        Me.LCIIThreshold.Control = Me.CMEIThreshold
        Me.LCIIThreshold.Location = New System.Drawing.Point(0, 50)
        Me.LCIIThreshold.Name = "LCIIThreshold"
        Me.LCIIThreshold.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIIThreshold.Size = New System.Drawing.Size(234, 24)
        Me.LCIIThreshold.Text = "I Threshold %:"
        Me.LCIIThreshold.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCISoftVariamp
        '
        Me.LCISoftVariamp.Control = Me.CBESoftVariamp
        Me.LCISoftVariamp.Location = New System.Drawing.Point(234, 50)
        Me.LCISoftVariamp.Name = "LCISoftVariamp"
        Me.LCISoftVariamp.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCISoftVariamp.Size = New System.Drawing.Size(400, 24)
        Me.LCISoftVariamp.Text = "Soft Variamp:"
        Me.LCISoftVariamp.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIRaiseLimit
        '
        Me.LCIRaiseLimit.Control = Me.CBERaiseLimit
        Me.LCIRaiseLimit.Location = New System.Drawing.Point(234, 74)
        Me.LCIRaiseLimit.Name = "LCIRaiseLimit"
        Me.LCIRaiseLimit.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIRaiseLimit.Size = New System.Drawing.Size(400, 24)
        Me.LCIRaiseLimit.Text = "Raise Limit %:"
        Me.LCIRaiseLimit.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCILowerLimit
        '
        Me.LCILowerLimit.Control = Me.CBELowerLimit
        Me.LCILowerLimit.Location = New System.Drawing.Point(234, 98)
        Me.LCILowerLimit.Name = "LCILowerLimit"
        Me.LCILowerLimit.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCILowerLimit.Size = New System.Drawing.Size(400, 24)
        Me.LCILowerLimit.Text = "Lower Limit %:"
        Me.LCILowerLimit.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCISlaveMaster
        '
        Me.LCISlaveMaster.Control = Me.CBESlaveMaster
        Me.LCISlaveMaster.Location = New System.Drawing.Point(234, 122)
        Me.LCISlaveMaster.Name = "LCISlaveMaster"
        Me.LCISlaveMaster.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCISlaveMaster.Size = New System.Drawing.Size(400, 24)
        Me.LCISlaveMaster.Text = "Slave-Master:"
        Me.LCISlaveMaster.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIAlertsTapAlert
        '
        Me.LCIAlertsTapAlert.Control = Me.CBEAlertsTapAlert
        Me.LCIAlertsTapAlert.Location = New System.Drawing.Point(234, 146)
        Me.LCIAlertsTapAlert.Name = "LCIAlertsTapAlert"
        Me.LCIAlertsTapAlert.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIAlertsTapAlert.Size = New System.Drawing.Size(400, 24)
        Me.LCIAlertsTapAlert.Text = "Alerts-Tap Alert:"
        Me.LCIAlertsTapAlert.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIAlertsMetering
        '
        Me.LCIAlertsMetering.Control = Me.CBEAlertsMetering
        Me.LCIAlertsMetering.Location = New System.Drawing.Point(234, 170)
        Me.LCIAlertsMetering.Name = "LCIAlertsMetering"
        Me.LCIAlertsMetering.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIAlertsMetering.Size = New System.Drawing.Size(400, 24)
        Me.LCIAlertsMetering.Text = "Alerts-Metering:"
        Me.LCIAlertsMetering.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIAlertsControlComm
        '
        Me.LCIAlertsControlComm.Control = Me.CBEAlertsControlComm
        Me.LCIAlertsControlComm.Location = New System.Drawing.Point(234, 194)
        Me.LCIAlertsControlComm.Name = "LCIAlertsControlComm"
        Me.LCIAlertsControlComm.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIAlertsControlComm.Size = New System.Drawing.Size(400, 24)
        Me.LCIAlertsControlComm.Text = "Alerts-Control/Comm:"
        Me.LCIAlertsControlComm.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIAlertsSystemStatus
        '
        Me.LCIAlertsSystemStatus.Control = Me.AlertsSystemStatus
        Me.LCIAlertsSystemStatus.Location = New System.Drawing.Point(234, 218)
        Me.LCIAlertsSystemStatus.Name = "LCIAlertsSystemStatus"
        Me.LCIAlertsSystemStatus.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIAlertsSystemStatus.Size = New System.Drawing.Size(400, 24)
        Me.LCIAlertsSystemStatus.Text = "Alerts System:"
        Me.LCIAlertsSystemStatus.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCITapResync
        '
        Me.LCITapResync.Control = Me.CBETapResync
        Me.LCITapResync.Location = New System.Drawing.Point(234, 242)
        Me.LCITapResync.Name = "LCITapResync"
        Me.LCITapResync.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCITapResync.Size = New System.Drawing.Size(400, 24)
        Me.LCITapResync.Text = "Tap Resync:"
        Me.LCITapResync.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCICommAutoInhibit
        '
        Me.LCICommAutoInhibit.Control = Me.CBECommAutoInhibit
        Me.LCICommAutoInhibit.Location = New System.Drawing.Point(234, 266)
        Me.LCICommAutoInhibit.Name = "LCICommAutoInhibit"
        Me.LCICommAutoInhibit.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCICommAutoInhibit.Size = New System.Drawing.Size(400, 24)
        Me.LCICommAutoInhibit.Text = "Comm Auto Inhibit:"
        Me.LCICommAutoInhibit.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCITimeoutDisplayScreen
        '
        Me.LCITimeoutDisplayScreen.Control = Me.CBETimeoutDisplayScreen
        Me.LCITimeoutDisplayScreen.Location = New System.Drawing.Point(234, 290)
        Me.LCITimeoutDisplayScreen.Name = "LCITimeoutDisplayScreen"
        Me.LCITimeoutDisplayScreen.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCITimeoutDisplayScreen.Size = New System.Drawing.Size(400, 24)
        Me.LCITimeoutDisplayScreen.Text = "Timeout Display Screen:"
        Me.LCITimeoutDisplayScreen.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCILowerLED
        '
        Me.LCILowerLED.Control = Me.CBELowerLED
        Me.LCILowerLED.Location = New System.Drawing.Point(234, 314)
        Me.LCILowerLED.Name = "LCILowerLED"
        Me.LCILowerLED.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCILowerLED.Size = New System.Drawing.Size(400, 24)
        Me.LCILowerLED.Text = "Lower LED:"
        Me.LCILowerLED.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIP2Calc
        '
        Me.LCIP2Calc.Control = Me.CBEP2Calc
        Me.LCIP2Calc.Location = New System.Drawing.Point(234, 338)
        Me.LCIP2Calc.Name = "LCIP2Calc"
        Me.LCIP2Calc.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIP2Calc.Size = New System.Drawing.Size(400, 24)
        Me.LCIP2Calc.Text = "P2 Calc:"
        Me.LCIP2Calc.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIU2P2Out
        '
        Me.LCIU2P2Out.Control = Me.CBEU2P2Out
        Me.LCIU2P2Out.Location = New System.Drawing.Point(234, 362)
        Me.LCIU2P2Out.Name = "LCIU2P2Out"
        Me.LCIU2P2Out.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIU2P2Out.Size = New System.Drawing.Size(400, 24)
        Me.LCIU2P2Out.Text = "U2/P2 out:"
        Me.LCIU2P2Out.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIRemoteButton
        '
        Me.LCIRemoteButton.Control = Me.CBERemoteButton
        Me.LCIRemoteButton.Location = New System.Drawing.Point(234, 386)
        Me.LCIRemoteButton.Name = "LCIRemoteButton"
        Me.LCIRemoteButton.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIRemoteButton.Size = New System.Drawing.Size(400, 24)
        Me.LCIRemoteButton.Text = "Remote Button:"
        Me.LCIRemoteButton.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIIShift
        '
        Me.LCIIShift.Control = Me.txtIShift
        Me.LCIIShift.Location = New System.Drawing.Point(0, 74)
        Me.LCIIShift.Name = "LCIIShift"
        Me.LCIIShift.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIIShift.Size = New System.Drawing.Size(234, 24)
        Me.LCIIShift.Text = "I Shift degrees:"
        Me.LCIIShift.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIILoadMax
        '
        Me.LCIILoadMax.Control = Me.txtILoadMax
        Me.LCIILoadMax.Location = New System.Drawing.Point(0, 98)
        Me.LCIILoadMax.Name = "LCIILoadMax"
        Me.LCIILoadMax.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIILoadMax.Size = New System.Drawing.Size(234, 24)
        Me.LCIILoadMax.Text = "I Load Max:"
        Me.LCIILoadMax.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCGIDateTime
        '
        Me.LCGIDateTime.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIDaylightSavingsTime, Me.LCIFormat, Me.LCIDate, Me.LCITime, Me.LCISyncPCDateTime})
        Me.LCGIDateTime.Location = New System.Drawing.Point(0, 146)
        Me.LCGIDateTime.Name = "LCGIDateTime"
        Me.LCGIDateTime.Size = New System.Drawing.Size(234, 164)
        Me.LCGIDateTime.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LCGIDateTime.Text = "Date and Time"
        '
        'LCIDaylightSavingsTime
        '
        Me.LCIDaylightSavingsTime.Control = Me.CBEDaylightSavingsTime
        Me.LCIDaylightSavingsTime.Location = New System.Drawing.Point(0, 98)
        Me.LCIDaylightSavingsTime.Name = "LCIDaylightSavingsTime"
        Me.LCIDaylightSavingsTime.Size = New System.Drawing.Size(172, 24)
        Me.LCIDaylightSavingsTime.Text = "Daylight Savings Time:"
        Me.LCIDaylightSavingsTime.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIFormat
        '
        Me.LCIFormat.Control = Me.CBEFormatDateTime
        Me.LCIFormat.Location = New System.Drawing.Point(0, 74)
        Me.LCIFormat.Name = "LCIFormat"
        Me.LCIFormat.Size = New System.Drawing.Size(172, 24)
        Me.LCIFormat.Text = "Format:"
        Me.LCIFormat.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIDate
        '
        Me.LCIDate.Control = Me.txtPCDate
        Me.LCIDate.Location = New System.Drawing.Point(0, 50)
        Me.LCIDate.Name = "LCIDate"
        Me.LCIDate.Size = New System.Drawing.Size(172, 24)
        Me.LCIDate.Text = "Date:"
        Me.LCIDate.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCITime
        '
        Me.LCITime.Control = Me.txtPCTime
        Me.LCITime.Location = New System.Drawing.Point(0, 26)
        Me.LCITime.Name = "LCITime"
        Me.LCITime.Size = New System.Drawing.Size(172, 24)
        Me.LCITime.Text = "Time:"
        Me.LCITime.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCISyncPCDateTime
        '
        Me.LCISyncPCDateTime.Control = Me.CmdSyncDateTime
        Me.LCISyncPCDateTime.Location = New System.Drawing.Point(0, 0)
        Me.LCISyncPCDateTime.Name = "LCISyncPCDateTime"
        Me.LCISyncPCDateTime.Size = New System.Drawing.Size(172, 26)
        Me.LCISyncPCDateTime.TextSize = New System.Drawing.Size(0, 0)
        Me.LCISyncPCDateTime.TextVisible = False
        '
        'LCIDmdType
        '
        Me.LCIDmdType.Control = Me.CBEDmdType
        Me.LCIDmdType.Location = New System.Drawing.Point(0, 310)
        Me.LCIDmdType.Name = "LCIDmdType"
        Me.LCIDmdType.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIDmdType.Size = New System.Drawing.Size(234, 24)
        Me.LCIDmdType.Text = "Dmd Type:"
        Me.LCIDmdType.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIDmdTime
        '
        Me.LCIDmdTime.Control = Me.txtDmdTime
        Me.LCIDmdTime.Location = New System.Drawing.Point(0, 334)
        Me.LCIDmdTime.Name = "LCIDmdTime"
        Me.LCIDmdTime.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIDmdTime.Size = New System.Drawing.Size(234, 24)
        Me.LCIDmdTime.Text = "Dmd Time:"
        Me.LCIDmdTime.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIDmdSubperiods
        '
        Me.LCIDmdSubperiods.Control = Me.txtDMdSubperiods
        Me.LCIDmdSubperiods.Location = New System.Drawing.Point(0, 358)
        Me.LCIDmdSubperiods.Name = "LCIDmdSubperiods"
        Me.LCIDmdSubperiods.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIDmdSubperiods.Size = New System.Drawing.Size(234, 24)
        Me.LCIDmdSubperiods.Text = "Dmd Subperiods:"
        Me.LCIDmdSubperiods.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIMinMaxTO
        '
        Me.LCIMinMaxTO.Control = Me.txtMinMaxTO
        Me.LCIMinMaxTO.Location = New System.Drawing.Point(0, 382)
        Me.LCIMinMaxTO.Name = "LCIMinMaxTO"
        Me.LCIMinMaxTO.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIMinMaxTO.Size = New System.Drawing.Size(234, 24)
        Me.LCIMinMaxTO.Text = "Min/Max t.o.:"
        Me.LCIMinMaxTO.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIScreenTO
        '
        Me.LCIScreenTO.Control = Me.txtScreenTO
        Me.LCIScreenTO.Location = New System.Drawing.Point(0, 406)
        Me.LCIScreenTO.Name = "LCIScreenTO"
        Me.LCIScreenTO.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIScreenTO.Size = New System.Drawing.Size(234, 24)
        Me.LCIScreenTO.Text = "Screen t.o.:"
        Me.LCIScreenTO.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIQuickTo
        '
        Me.LCIQuickTo.Control = Me.txtQuickTO
        Me.LCIQuickTo.Location = New System.Drawing.Point(0, 430)
        Me.LCIQuickTo.Name = "LCIQuickTo"
        Me.LCIQuickTo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIQuickTo.Size = New System.Drawing.Size(234, 24)
        Me.LCIQuickTo.Text = "Quick t.o.:"
        Me.LCIQuickTo.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIQuickDispTime
        '
        Me.LCIQuickDispTime.Control = Me.txtQuickDisp
        Me.LCIQuickDispTime.Location = New System.Drawing.Point(0, 454)
        Me.LCIQuickDispTime.Name = "LCIQuickDispTime"
        Me.LCIQuickDispTime.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIQuickDispTime.Size = New System.Drawing.Size(234, 24)
        Me.LCIQuickDispTime.Text = "Quick Disp Time:"
        Me.LCIQuickDispTime.TextSize = New System.Drawing.Size(115, 13)
        '
        'LCIPTThreshold
        '
        Me.LCIPTThreshold.Control = Me.TXTPTThreshold
        Me.LCIPTThreshold.Location = New System.Drawing.Point(0, 122)
        Me.LCIPTThreshold.Name = "LCIPTThreshold"
        Me.LCIPTThreshold.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIPTThreshold.Size = New System.Drawing.Size(234, 24)
        Me.LCIPTThreshold.Tag = ""
        Me.LCIPTThreshold.Text = "PT Threshold"
        Me.LCIPTThreshold.TextSize = New System.Drawing.Size(115, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.CmdRead
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(57, 2, 2, 2)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(116, 26)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.CmdWrite
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItemWrite"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(116, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 57, 2, 2)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(118, 26)
        Me.LayoutControlItem2.Text = "LayoutControlItemWrite"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LCIAutoVariamp
        '
        Me.LCIAutoVariamp.Control = Me.CBEAutoVariamp
        Me.LCIAutoVariamp.Location = New System.Drawing.Point(234, 26)
        Me.LCIAutoVariamp.Name = "LCIAutoVariamp"
        Me.LCIAutoVariamp.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIAutoVariamp.Size = New System.Drawing.Size(400, 24)
        Me.LCIAutoVariamp.Text = "Auto Variamp:"
        Me.LCIAutoVariamp.TextSize = New System.Drawing.Size(115, 13)
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(234, 0)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(400, 26)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'CBEIDirBias
        '
        Me.CBEIDirBias.Location = New System.Drawing.Point(364, 422)
        Me.CBEIDirBias.Name = "CBEIDirBias"
        Me.CBEIDirBias.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEIDirBias.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBEIDirBias.Size = New System.Drawing.Size(230, 20)
        Me.CBEIDirBias.StyleController = Me.LCAdvConfig
        Me.CBEIDirBias.TabIndex = 22
        Me.CBEIDirBias.Tag = "10,239"
        '
        'LCIDirBias
        '
        Me.LCIDirBias.Control = Me.CBEIDirBias
        Me.LCIDirBias.CustomizationFormText = "Remote Button:"
        Me.LCIDirBias.Location = New System.Drawing.Point(234, 410)
        Me.LCIDirBias.Name = "LCIDirBias"
        Me.LCIDirBias.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIDirBias.Size = New System.Drawing.Size(400, 24)
        Me.LCIDirBias.Text = "I Dir Bias:"
        Me.LCIDirBias.TextSize = New System.Drawing.Size(115, 13)
        '
        'txtBiasPerc
        '
        Me.txtBiasPerc.Location = New System.Drawing.Point(364, 446)
        Me.txtBiasPerc.Name = "txtBiasPerc"
        Me.txtBiasPerc.Size = New System.Drawing.Size(230, 20)
        Me.txtBiasPerc.StyleController = Me.LCAdvConfig
        Me.txtBiasPerc.TabIndex = 23
        Me.txtBiasPerc.Tag = "10,240"
        '
        'LCIBiasPerc
        '
        Me.LCIBiasPerc.Control = Me.txtBiasPerc
        Me.LCIBiasPerc.CustomizationFormText = "I Shift degrees:"
        Me.LCIBiasPerc.Location = New System.Drawing.Point(234, 434)
        Me.LCIBiasPerc.Name = "LCIBiasPerc"
        Me.LCIBiasPerc.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LCIBiasPerc.Size = New System.Drawing.Size(400, 24)
        Me.LCIBiasPerc.Text = "Bias %:"
        Me.LCIBiasPerc.TextSize = New System.Drawing.Size(115, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(234, 458)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(400, 60)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 478)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(234, 40)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'AdvConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GCAdvConfigure)
        Me.Name = "AdvConfig"
        Me.Size = New System.Drawing.Size(658, 560)
        CType(Me.GCAdvConfigure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCAdvConfigure.ResumeLayout(False)
        CType(Me.LCAdvConfig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LCAdvConfig.ResumeLayout(False)
        CType(Me.TXTPTThreshold.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEAutoVariamp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQuickDisp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPCTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPCDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEFormatDateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEDaylightSavingsTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQuickTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScreenTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinMaxTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDMdSubperiods.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDmdTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEDmdType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtILoadMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIShift.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBERemoteButton.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEU2P2Out.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEP2Calc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBELowerLED.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBETimeoutDisplayScreen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBECommAutoInhibit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBETapResync.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlertsSystemStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEAlertsControlComm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEAlertsMetering.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEAlertsTapAlert.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBESlaveMaster.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBELowerLimit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBERaiseLimit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBESoftVariamp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMEIThreshold.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBEMeterVolts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGAdvConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMeterVolts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISoftVariamp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRaiseLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILowerLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISlaveMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAlertsTapAlert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAlertsMetering, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAlertsControlComm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAlertsSystemStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITapResync, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICommAutoInhibit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITimeoutDisplayScreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILowerLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIP2Calc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIU2P2Out, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRemoteButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIShift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIILoadMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGIDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDaylightSavingsTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFormat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISyncPCDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDmdType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDmdTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDmdSubperiods, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMinMaxTO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIScreenTO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQuickTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQuickDispTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIPTThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAutoVariamp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBEIDirBias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDirBias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBiasPerc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIBiasPerc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LCAdvConfig As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents CmdRead As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TXTPTThreshold As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CBEAutoVariamp As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtQuickDisp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CmdSyncDateTime As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPCTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPCDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CBEFormatDateTime As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBEDaylightSavingsTime As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtQuickTO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtScreenTO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMinMaxTO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDMdSubperiods As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDmdTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CBEDmdType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtILoadMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIShift As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CBERemoteButton As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBEU2P2Out As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBEP2Calc As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBELowerLED As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBETimeoutDisplayScreen As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBECommAutoInhibit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBETapResync As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents AlertsSystemStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBEAlertsControlComm As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBEAlertsMetering As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBEAlertsTapAlert As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBESlaveMaster As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBELowerLimit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBERaiseLimit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CBESoftVariamp As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMEIThreshold As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMBEMeterVolts As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CmdWrite As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCGAdvConfig As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIMeterVolts As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIIThreshold As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISoftVariamp As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRaiseLimit As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILowerLimit As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISlaveMaster As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAlertsTapAlert As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAlertsMetering As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAlertsControlComm As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAlertsSystemStatus As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITapResync As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICommAutoInhibit As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITimeoutDisplayScreen As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILowerLED As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIP2Calc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIU2P2Out As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRemoteButton As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIIShift As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIILoadMax As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGIDateTime As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIDaylightSavingsTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIFormat As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISyncPCDateTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDmdType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDmdTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDmdSubperiods As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMinMaxTO As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIScreenTO As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQuickTo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQuickDispTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIPTThreshold As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAutoVariamp As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CBEIDirBias As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCIDirBias As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtBiasPerc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIBiasPerc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
End Class
