<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCCommunications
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
        Me.GCCommunications = New DevExpress.XtraEditors.GroupControl()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.CmbIPConfig = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TEAutoInhibTout = New DevExpress.XtraEditors.TextEdit()
        Me.CMBVCAMode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TESL2 = New DevExpress.XtraEditors.TextEdit()
        Me.TESL = New DevExpress.XtraEditors.TextEdit()
        Me.TEDNPVersion = New DevExpress.XtraEditors.TextEdit()
        Me.TETCPPort = New DevExpress.XtraEditors.TextEdit()
        Me.txtGW = New DevExpress.XtraEditors.TextEdit()
        Me.TxtNM = New DevExpress.XtraEditors.TextEdit()
        Me.TxtIp = New DevExpress.XtraEditors.TextEdit()
        Me.CmbCommType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TxtDeadbandCL3 = New DevExpress.XtraEditors.TextEdit()
        Me.TxtDeadbandCL2 = New DevExpress.XtraEditors.TextEdit()
        Me.TxtDeadbandCL1 = New DevExpress.XtraEditors.TextEdit()
        Me.CmbDNPSet = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMBAutoInhEnable = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMBCMUnsolicited = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TEHostAddr = New DevExpress.XtraEditors.TextEdit()
        Me.CMBSWRepeat = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmbDnpDlConfirm = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TEEnDelay = New DevExpress.XtraEditors.TextEdit()
        Me.TEResyncTime = New DevExpress.XtraEditors.TextEdit()
        Me.TECommAddr = New DevExpress.XtraEditors.TextEdit()
        Me.CMBCommParity = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMBCommBaud = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMBProtocol = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TERegID = New DevExpress.XtraEditors.TextEdit()
        Me.CmbDataPortAddr = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMBDataParity = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMBPortBaud = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmdRead = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdWrite = New DevExpress.XtraEditors.SimpleButton()
        Me.CBECMSelfTest = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIDatPortBaud = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDataParity = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDataPortAddr = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCRegId = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIProtocol = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICommBaud = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICommParity = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICommAddr = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIResyncTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITxEnDelay = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDnpDlConfirm = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISWrepeat = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIHostAddr = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICMUnsolicited = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAutoInhEnable = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDNPSet = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDeadbandCL1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDeadbandCL2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDeadbandCL3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICommType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIIp = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCINm = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCITCPPort = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIDNPVersion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISL = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCISL2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVCAMode = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAutoInhbTout = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem10 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIIPConfig = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICMSelfTest = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.GCCommunications, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCCommunications.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.CmbIPConfig.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEAutoInhibTout.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBVCAMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TESL2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TESL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEDNPVersion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TETCPPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtNM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtIp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCommType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDeadbandCL3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDeadbandCL2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDeadbandCL1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDNPSet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBAutoInhEnable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBCMUnsolicited.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEHostAddr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBSWRepeat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDnpDlConfirm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEEnDelay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEResyncTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TECommAddr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBCommParity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBCommBaud.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBProtocol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TERegID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbDataPortAddr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBDataParity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBPortBaud.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBECMSelfTest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDatPortBaud, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDataParity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDataPortAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCRegId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIProtocol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICommBaud, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICommParity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICommAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIResyncTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITxEnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDnpDlConfirm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISWrepeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIHostAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICMUnsolicited, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAutoInhEnable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDNPSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDeadbandCL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDeadbandCL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDeadbandCL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICommType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITCPPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIDNPVersion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVCAMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAutoInhbTout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIPConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICMSelfTest, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCCommunications
        '
        Me.GCCommunications.Controls.Add(Me.LayoutControl2)
        Me.GCCommunications.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCCommunications.Location = New System.Drawing.Point(0, 0)
        Me.GCCommunications.Name = "GCCommunications"
        Me.GCCommunications.Size = New System.Drawing.Size(465, 501)
        Me.GCCommunications.TabIndex = 1
        Me.GCCommunications.Text = "Communications"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.CmbIPConfig)
        Me.LayoutControl2.Controls.Add(Me.TEAutoInhibTout)
        Me.LayoutControl2.Controls.Add(Me.CMBVCAMode)
        Me.LayoutControl2.Controls.Add(Me.TESL2)
        Me.LayoutControl2.Controls.Add(Me.TESL)
        Me.LayoutControl2.Controls.Add(Me.TEDNPVersion)
        Me.LayoutControl2.Controls.Add(Me.TETCPPort)
        Me.LayoutControl2.Controls.Add(Me.txtGW)
        Me.LayoutControl2.Controls.Add(Me.TxtNM)
        Me.LayoutControl2.Controls.Add(Me.TxtIp)
        Me.LayoutControl2.Controls.Add(Me.CmbCommType)
        Me.LayoutControl2.Controls.Add(Me.TxtDeadbandCL3)
        Me.LayoutControl2.Controls.Add(Me.TxtDeadbandCL2)
        Me.LayoutControl2.Controls.Add(Me.TxtDeadbandCL1)
        Me.LayoutControl2.Controls.Add(Me.CmbDNPSet)
        Me.LayoutControl2.Controls.Add(Me.CMBAutoInhEnable)
        Me.LayoutControl2.Controls.Add(Me.CMBCMUnsolicited)
        Me.LayoutControl2.Controls.Add(Me.TEHostAddr)
        Me.LayoutControl2.Controls.Add(Me.CMBSWRepeat)
        Me.LayoutControl2.Controls.Add(Me.CmbDnpDlConfirm)
        Me.LayoutControl2.Controls.Add(Me.TEEnDelay)
        Me.LayoutControl2.Controls.Add(Me.TEResyncTime)
        Me.LayoutControl2.Controls.Add(Me.TECommAddr)
        Me.LayoutControl2.Controls.Add(Me.CMBCommParity)
        Me.LayoutControl2.Controls.Add(Me.CMBCommBaud)
        Me.LayoutControl2.Controls.Add(Me.CMBProtocol)
        Me.LayoutControl2.Controls.Add(Me.TERegID)
        Me.LayoutControl2.Controls.Add(Me.CmbDataPortAddr)
        Me.LayoutControl2.Controls.Add(Me.CMBDataParity)
        Me.LayoutControl2.Controls.Add(Me.CMBPortBaud)
        Me.LayoutControl2.Controls.Add(Me.CmdRead)
        Me.LayoutControl2.Controls.Add(Me.CmdWrite)
        Me.LayoutControl2.Controls.Add(Me.CBECMSelfTest)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(1912, -8, 1936, 1096))
        Me.LayoutControl2.Root = Me.LayoutControlGroup5
        Me.LayoutControl2.Size = New System.Drawing.Size(461, 479)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'CmbIPConfig
        '
        Me.CmbIPConfig.Location = New System.Drawing.Point(93, 423)
        Me.CmbIPConfig.Name = "CmbIPConfig"
        Me.CmbIPConfig.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbIPConfig.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbIPConfig.Size = New System.Drawing.Size(130, 20)
        Me.CmbIPConfig.StyleController = Me.LayoutControl2
        Me.CmbIPConfig.TabIndex = 18
        Me.CmbIPConfig.Tag = "2,86"
        '
        'TEAutoInhibTout
        '
        Me.TEAutoInhibTout.Location = New System.Drawing.Point(308, 326)
        Me.TEAutoInhibTout.Name = "TEAutoInhibTout"
        Me.TEAutoInhibTout.Size = New System.Drawing.Size(141, 20)
        Me.TEAutoInhibTout.StyleController = Me.LayoutControl2
        Me.TEAutoInhibTout.TabIndex = 31
        Me.TEAutoInhibTout.Tag = "10,124"
        '
        'CMBVCAMode
        '
        Me.CMBVCAMode.Location = New System.Drawing.Point(308, 302)
        Me.CMBVCAMode.Name = "CMBVCAMode"
        Me.CMBVCAMode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBVCAMode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBVCAMode.Size = New System.Drawing.Size(141, 20)
        Me.CMBVCAMode.StyleController = Me.LayoutControl2
        Me.CMBVCAMode.TabIndex = 30
        Me.CMBVCAMode.Tag = "10,123"
        '
        'TESL2
        '
        Me.TESL2.Location = New System.Drawing.Point(308, 278)
        Me.TESL2.Name = "TESL2"
        Me.TESL2.Properties.Mask.EditMask = "(([0-1]?[0-9]{1,2}\.)|(2[0-4][0-9]\.)|(25[0-5]\.)){3}(([0-1]?[0-9]{1,2})|(2[0-4][0-9])|(25[0-5]))"
        Me.TESL2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TESL2.Size = New System.Drawing.Size(141, 20)
        Me.TESL2.StyleController = Me.LayoutControl2
        Me.TESL2.TabIndex = 29
        Me.TESL2.Tag = "2,105,2,106,2,107,2,108"
        '
        'TESL
        '
        Me.TESL.Location = New System.Drawing.Point(308, 254)
        Me.TESL.Name = "TESL"
        Me.TESL.Properties.Mask.EditMask = "(([0-1]?[0-9]{1,2}\.)|(2[0-4][0-9]\.)|(25[0-5]\.)){3}(([0-1]?[0-9]{1,2})|(2[0-4][0-9])|(25[0-5]))"
        Me.TESL.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TESL.Size = New System.Drawing.Size(141, 20)
        Me.TESL.StyleController = Me.LayoutControl2
        Me.TESL.TabIndex = 28
        Me.TESL.Tag = "2,101,2,102,2,103,2,104"
        '
        'TEDNPVersion
        '
        Me.TEDNPVersion.Location = New System.Drawing.Point(308, 230)
        Me.TEDNPVersion.Name = "TEDNPVersion"
        Me.TEDNPVersion.Size = New System.Drawing.Size(141, 20)
        Me.TEDNPVersion.StyleController = Me.LayoutControl2
        Me.TEDNPVersion.TabIndex = 27
        Me.TEDNPVersion.Tag = "10,139"
        '
        'TETCPPort
        '
        Me.TETCPPort.EditValue = ""
        Me.TETCPPort.Location = New System.Drawing.Point(308, 206)
        Me.TETCPPort.Name = "TETCPPort"
        Me.TETCPPort.Size = New System.Drawing.Size(141, 20)
        Me.TETCPPort.StyleController = Me.LayoutControl2
        Me.TETCPPort.TabIndex = 26
        Me.TETCPPort.Tag = "2,100"
        '
        'txtGW
        '
        Me.txtGW.Location = New System.Drawing.Point(308, 182)
        Me.txtGW.Name = "txtGW"
        Me.txtGW.Properties.Mask.EditMask = "(([0-1]?[0-9]{1,2}\.)|(2[0-4][0-9]\.)|(25[0-5]\.)){3}(([0-1]?[0-9]{1,2})|(2[0-4][0-9])|(25[0-5]))"
        Me.txtGW.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtGW.Size = New System.Drawing.Size(141, 20)
        Me.txtGW.StyleController = Me.LayoutControl2
        Me.txtGW.TabIndex = 25
        Me.txtGW.Tag = "2,96,2,97,2,98,2,99"
        '
        'TxtNM
        '
        Me.TxtNM.Location = New System.Drawing.Point(308, 158)
        Me.TxtNM.Name = "TxtNM"
        Me.TxtNM.Properties.Mask.EditMask = "(([0-1]?[0-9]{1,2}\.)|(2[0-4][0-9]\.)|(25[0-5]\.)){3}(([0-1]?[0-9]{1,2})|(2[0-4][0-9])|(25[0-5]))"
        Me.TxtNM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TxtNM.Size = New System.Drawing.Size(141, 20)
        Me.TxtNM.StyleController = Me.LayoutControl2
        Me.TxtNM.TabIndex = 24
        Me.TxtNM.Tag = "2,92,2,93,2,94,2,95"
        '
        'TxtIp
        '
        Me.TxtIp.Location = New System.Drawing.Point(308, 134)
        Me.TxtIp.Name = "TxtIp"
        Me.TxtIp.Properties.Mask.EditMask = "(([0-1]?[0-9]{1,2}\.)|(2[0-4][0-9]\.)|(25[0-5]\.)){3}(([0-1]?[0-9]{1,2})|(2[0-4][0-9])|(25[0-5]))"
        Me.TxtIp.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TxtIp.Size = New System.Drawing.Size(141, 20)
        Me.TxtIp.StyleController = Me.LayoutControl2
        Me.TxtIp.TabIndex = 23
        Me.TxtIp.Tag = "2,88,2,89,2,90,2,91"
        '
        'CmbCommType
        '
        Me.CmbCommType.Location = New System.Drawing.Point(308, 110)
        Me.CmbCommType.Name = "CmbCommType"
        Me.CmbCommType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbCommType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbCommType.Size = New System.Drawing.Size(141, 20)
        Me.CmbCommType.StyleController = Me.LayoutControl2
        Me.CmbCommType.TabIndex = 22
        Me.CmbCommType.Tag = "2,85"
        '
        'TxtDeadbandCL3
        '
        Me.TxtDeadbandCL3.Location = New System.Drawing.Point(308, 86)
        Me.TxtDeadbandCL3.Name = "TxtDeadbandCL3"
        Me.TxtDeadbandCL3.Size = New System.Drawing.Size(141, 20)
        Me.TxtDeadbandCL3.StyleController = Me.LayoutControl2
        Me.TxtDeadbandCL3.TabIndex = 21
        Me.TxtDeadbandCL3.Tag = "2,84"
        '
        'TxtDeadbandCL2
        '
        Me.TxtDeadbandCL2.Location = New System.Drawing.Point(308, 62)
        Me.TxtDeadbandCL2.Name = "TxtDeadbandCL2"
        Me.TxtDeadbandCL2.Size = New System.Drawing.Size(141, 20)
        Me.TxtDeadbandCL2.StyleController = Me.LayoutControl2
        Me.TxtDeadbandCL2.TabIndex = 20
        Me.TxtDeadbandCL2.Tag = "2,83"
        '
        'TxtDeadbandCL1
        '
        Me.TxtDeadbandCL1.Location = New System.Drawing.Point(308, 38)
        Me.TxtDeadbandCL1.Name = "TxtDeadbandCL1"
        Me.TxtDeadbandCL1.Size = New System.Drawing.Size(141, 20)
        Me.TxtDeadbandCL1.StyleController = Me.LayoutControl2
        Me.TxtDeadbandCL1.TabIndex = 19
        Me.TxtDeadbandCL1.Tag = "2,82"
        '
        'CmbDNPSet
        '
        Me.CmbDNPSet.Location = New System.Drawing.Point(93, 398)
        Me.CmbDNPSet.Name = "CmbDNPSet"
        Me.CmbDNPSet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbDNPSet.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbDNPSet.Size = New System.Drawing.Size(130, 20)
        Me.CmbDNPSet.StyleController = Me.LayoutControl2
        Me.CmbDNPSet.TabIndex = 17
        Me.CmbDNPSet.Tag = "10,201"
        '
        'CMBAutoInhEnable
        '
        Me.CMBAutoInhEnable.Location = New System.Drawing.Point(93, 374)
        Me.CMBAutoInhEnable.Name = "CMBAutoInhEnable"
        Me.CMBAutoInhEnable.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBAutoInhEnable.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBAutoInhEnable.Size = New System.Drawing.Size(130, 20)
        Me.CMBAutoInhEnable.StyleController = Me.LayoutControl2
        Me.CMBAutoInhEnable.TabIndex = 16
        Me.CMBAutoInhEnable.Tag = "10,159"
        '
        'CMBCMUnsolicited
        '
        Me.CMBCMUnsolicited.Location = New System.Drawing.Point(93, 350)
        Me.CMBCMUnsolicited.Name = "CMBCMUnsolicited"
        Me.CMBCMUnsolicited.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBCMUnsolicited.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBCMUnsolicited.Size = New System.Drawing.Size(130, 20)
        Me.CMBCMUnsolicited.StyleController = Me.LayoutControl2
        Me.CMBCMUnsolicited.TabIndex = 15
        Me.CMBCMUnsolicited.Tag = "2,81"
        '
        'TEHostAddr
        '
        Me.TEHostAddr.Location = New System.Drawing.Point(93, 326)
        Me.TEHostAddr.Name = "TEHostAddr"
        Me.TEHostAddr.Size = New System.Drawing.Size(130, 20)
        Me.TEHostAddr.StyleController = Me.LayoutControl2
        Me.TEHostAddr.TabIndex = 14
        Me.TEHostAddr.Tag = "2,80"
        '
        'CMBSWRepeat
        '
        Me.CMBSWRepeat.Location = New System.Drawing.Point(93, 302)
        Me.CMBSWRepeat.Name = "CMBSWRepeat"
        Me.CMBSWRepeat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBSWRepeat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBSWRepeat.Size = New System.Drawing.Size(130, 20)
        Me.CMBSWRepeat.StyleController = Me.LayoutControl2
        Me.CMBSWRepeat.TabIndex = 13
        Me.CMBSWRepeat.Tag = "10,157"
        '
        'CmbDnpDlConfirm
        '
        Me.CmbDnpDlConfirm.Location = New System.Drawing.Point(93, 278)
        Me.CmbDnpDlConfirm.Name = "CmbDnpDlConfirm"
        Me.CmbDnpDlConfirm.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbDnpDlConfirm.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbDnpDlConfirm.Size = New System.Drawing.Size(130, 20)
        Me.CmbDnpDlConfirm.StyleController = Me.LayoutControl2
        Me.CmbDnpDlConfirm.TabIndex = 12
        Me.CmbDnpDlConfirm.Tag = "10,152"
        '
        'TEEnDelay
        '
        Me.TEEnDelay.Location = New System.Drawing.Point(93, 254)
        Me.TEEnDelay.Name = "TEEnDelay"
        Me.TEEnDelay.Size = New System.Drawing.Size(130, 20)
        Me.TEEnDelay.StyleController = Me.LayoutControl2
        Me.TEEnDelay.TabIndex = 11
        Me.TEEnDelay.Tag = "2,47"
        '
        'TEResyncTime
        '
        Me.TEResyncTime.Location = New System.Drawing.Point(93, 230)
        Me.TEResyncTime.Name = "TEResyncTime"
        Me.TEResyncTime.Size = New System.Drawing.Size(130, 20)
        Me.TEResyncTime.StyleController = Me.LayoutControl2
        Me.TEResyncTime.TabIndex = 10
        Me.TEResyncTime.Tag = "2,46"
        '
        'TECommAddr
        '
        Me.TECommAddr.Location = New System.Drawing.Point(93, 206)
        Me.TECommAddr.Name = "TECommAddr"
        Me.TECommAddr.Size = New System.Drawing.Size(130, 20)
        Me.TECommAddr.StyleController = Me.LayoutControl2
        Me.TECommAddr.TabIndex = 9
        Me.TECommAddr.Tag = "2,43"
        '
        'CMBCommParity
        '
        Me.CMBCommParity.Location = New System.Drawing.Point(93, 182)
        Me.CMBCommParity.Name = "CMBCommParity"
        Me.CMBCommParity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBCommParity.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBCommParity.Size = New System.Drawing.Size(130, 20)
        Me.CMBCommParity.StyleController = Me.LayoutControl2
        Me.CMBCommParity.TabIndex = 8
        Me.CMBCommParity.Tag = "10,128"
        '
        'CMBCommBaud
        '
        Me.CMBCommBaud.Location = New System.Drawing.Point(93, 158)
        Me.CMBCommBaud.Name = "CMBCommBaud"
        Me.CMBCommBaud.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBCommBaud.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBCommBaud.Size = New System.Drawing.Size(130, 20)
        Me.CMBCommBaud.StyleController = Me.LayoutControl2
        Me.CMBCommBaud.TabIndex = 7
        Me.CMBCommBaud.Tag = "2,44"
        '
        'CMBProtocol
        '
        Me.CMBProtocol.Location = New System.Drawing.Point(93, 134)
        Me.CMBProtocol.Name = "CMBProtocol"
        Me.CMBProtocol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBProtocol.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBProtocol.Size = New System.Drawing.Size(130, 20)
        Me.CMBProtocol.StyleController = Me.LayoutControl2
        Me.CMBProtocol.TabIndex = 6
        Me.CMBProtocol.Tag = "10,127"
        '
        'TERegID
        '
        Me.TERegID.Location = New System.Drawing.Point(93, 110)
        Me.TERegID.Name = "TERegID"
        Me.TERegID.Size = New System.Drawing.Size(130, 20)
        Me.TERegID.StyleController = Me.LayoutControl2
        Me.TERegID.TabIndex = 5
        Me.TERegID.Tag = "2,15"
        '
        'CmbDataPortAddr
        '
        Me.CmbDataPortAddr.Location = New System.Drawing.Point(93, 86)
        Me.CmbDataPortAddr.Name = "CmbDataPortAddr"
        Me.CmbDataPortAddr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbDataPortAddr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbDataPortAddr.Size = New System.Drawing.Size(130, 20)
        Me.CmbDataPortAddr.StyleController = Me.LayoutControl2
        Me.CmbDataPortAddr.TabIndex = 4
        Me.CmbDataPortAddr.Tag = "10,151"
        '
        'CMBDataParity
        '
        Me.CMBDataParity.Location = New System.Drawing.Point(93, 62)
        Me.CMBDataParity.Name = "CMBDataParity"
        Me.CMBDataParity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBDataParity.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBDataParity.Size = New System.Drawing.Size(130, 20)
        Me.CMBDataParity.StyleController = Me.LayoutControl2
        Me.CMBDataParity.TabIndex = 3
        Me.CMBDataParity.Tag = "10,159"
        '
        'CMBPortBaud
        '
        Me.CMBPortBaud.Location = New System.Drawing.Point(93, 38)
        Me.CMBPortBaud.Name = "CMBPortBaud"
        Me.CMBPortBaud.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBPortBaud.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBPortBaud.Size = New System.Drawing.Size(130, 20)
        Me.CMBPortBaud.StyleController = Me.LayoutControl2
        Me.CMBPortBaud.TabIndex = 2
        Me.CMBPortBaud.Tag = "2,40"
        '
        'CmdRead
        '
        Me.CmdRead.Enabled = False
        Me.CmdRead.Location = New System.Drawing.Point(82, 12)
        Me.CmdRead.Name = "CmdRead"
        Me.CmdRead.Size = New System.Drawing.Size(62, 22)
        Me.CmdRead.StyleController = Me.LayoutControl2
        Me.CmdRead.TabIndex = 0
        Me.CmdRead.Tag = "4"
        Me.CmdRead.Text = "Read"
        '
        'CmdWrite
        '
        Me.CmdWrite.Enabled = False
        Me.CmdWrite.Location = New System.Drawing.Point(148, 12)
        Me.CmdWrite.Name = "CmdWrite"
        Me.CmdWrite.Size = New System.Drawing.Size(60, 22)
        Me.CmdWrite.StyleController = Me.LayoutControl2
        Me.CmdWrite.TabIndex = 1
        Me.CmdWrite.Tag = "4"
        Me.CmdWrite.Text = "Write"
        '
        'CBECMSelfTest
        '
        Me.CBECMSelfTest.Location = New System.Drawing.Point(308, 350)
        Me.CBECMSelfTest.Name = "CBECMSelfTest"
        Me.CBECMSelfTest.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBECMSelfTest.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBECMSelfTest.Size = New System.Drawing.Size(141, 20)
        Me.CBECMSelfTest.StyleController = Me.LayoutControl2
        Me.CBECMSelfTest.TabIndex = 32
        Me.CBECMSelfTest.Tag = "2,87"
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup5.GroupBordersVisible = False
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIDatPortBaud, Me.LCIDataParity, Me.LCIDataPortAddr, Me.LCRegId, Me.LCIProtocol, Me.LCICommBaud, Me.LCICommParity, Me.LCICommAddr, Me.EmptySpaceItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LCIResyncTime, Me.LCITxEnDelay, Me.LCIDnpDlConfirm, Me.LCISWrepeat, Me.LCIHostAddr, Me.LCICMUnsolicited, Me.LCIAutoInhEnable, Me.LCIDNPSet, Me.LCIDeadbandCL1, Me.LCIDeadbandCL2, Me.LCIDeadbandCL3, Me.LCICommType, Me.LCIIp, Me.LCINm, Me.LCIGW, Me.LCITCPPort, Me.LCIDNPVersion, Me.LCISL, Me.LCISL2, Me.LCIVCAMode, Me.LCIAutoInhbTout, Me.EmptySpaceItem9, Me.EmptySpaceItem10, Me.EmptySpaceItem11, Me.LCIIPConfig, Me.LCICMSelfTest})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "Root"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(461, 479)
        Me.LayoutControlGroup5.TextVisible = False
        '
        'LCIDatPortBaud
        '
        Me.LCIDatPortBaud.Control = Me.CMBPortBaud
        Me.LCIDatPortBaud.Location = New System.Drawing.Point(0, 26)
        Me.LCIDatPortBaud.Name = "LCIDatPortBaud"
        Me.LCIDatPortBaud.Size = New System.Drawing.Size(215, 24)
        Me.LCIDatPortBaud.Text = "Dat Port Baud:"
        Me.LCIDatPortBaud.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCIDataParity
        '
        Me.LCIDataParity.Control = Me.CMBDataParity
        Me.LCIDataParity.Location = New System.Drawing.Point(0, 50)
        Me.LCIDataParity.Name = "LCIDataParity"
        Me.LCIDataParity.Size = New System.Drawing.Size(215, 24)
        Me.LCIDataParity.Text = "Data Parity:"
        Me.LCIDataParity.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCIDataPortAddr
        '
        Me.LCIDataPortAddr.Control = Me.CmbDataPortAddr
        Me.LCIDataPortAddr.Location = New System.Drawing.Point(0, 74)
        Me.LCIDataPortAddr.Name = "LCIDataPortAddr"
        Me.LCIDataPortAddr.Size = New System.Drawing.Size(215, 24)
        Me.LCIDataPortAddr.Text = "Data PortAddr:"
        Me.LCIDataPortAddr.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCRegId
        '
        Me.LCRegId.Control = Me.TERegID
        Me.LCRegId.Location = New System.Drawing.Point(0, 98)
        Me.LCRegId.MinSize = New System.Drawing.Size(135, 24)
        Me.LCRegId.Name = "LCRegId"
        Me.LCRegId.Size = New System.Drawing.Size(215, 24)
        Me.LCRegId.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCRegId.Text = "Reg ID:"
        Me.LCRegId.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCIProtocol
        '
        Me.LCIProtocol.Control = Me.CMBProtocol
        Me.LCIProtocol.Location = New System.Drawing.Point(0, 122)
        Me.LCIProtocol.MinSize = New System.Drawing.Size(135, 24)
        Me.LCIProtocol.Name = "LCIProtocol"
        Me.LCIProtocol.Size = New System.Drawing.Size(215, 24)
        Me.LCIProtocol.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIProtocol.Text = "Protocol:"
        Me.LCIProtocol.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCICommBaud
        '
        Me.LCICommBaud.Control = Me.CMBCommBaud
        Me.LCICommBaud.Location = New System.Drawing.Point(0, 146)
        Me.LCICommBaud.MinSize = New System.Drawing.Size(135, 24)
        Me.LCICommBaud.Name = "LCICommBaud"
        Me.LCICommBaud.Size = New System.Drawing.Size(215, 24)
        Me.LCICommBaud.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICommBaud.Text = "CommBaud:"
        Me.LCICommBaud.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCICommParity
        '
        Me.LCICommParity.Control = Me.CMBCommParity
        Me.LCICommParity.Location = New System.Drawing.Point(0, 170)
        Me.LCICommParity.MinSize = New System.Drawing.Size(135, 24)
        Me.LCICommParity.Name = "LCICommParity"
        Me.LCICommParity.Size = New System.Drawing.Size(215, 24)
        Me.LCICommParity.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICommParity.Text = "Comm Parity:"
        Me.LCICommParity.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCICommAddr
        '
        Me.LCICommAddr.Control = Me.TECommAddr
        Me.LCICommAddr.Location = New System.Drawing.Point(0, 194)
        Me.LCICommAddr.MinSize = New System.Drawing.Size(135, 24)
        Me.LCICommAddr.Name = "LCICommAddr"
        Me.LCICommAddr.Size = New System.Drawing.Size(215, 24)
        Me.LCICommAddr.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICommAddr.Text = "CommAddr:"
        Me.LCICommAddr.TextSize = New System.Drawing.Size(78, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(72, 26)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.CmdRead
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItemRead"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(72, 0)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(64, 26)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(64, 26)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 2)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(64, 26)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.Text = "LayoutControlItemRead"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.CmdWrite
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItemWrite"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(136, 0)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(64, 26)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(64, 26)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(64, 26)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.Text = "LayoutControlItemWrite"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LCIResyncTime
        '
        Me.LCIResyncTime.Control = Me.TEResyncTime
        Me.LCIResyncTime.Location = New System.Drawing.Point(0, 218)
        Me.LCIResyncTime.MinSize = New System.Drawing.Size(135, 24)
        Me.LCIResyncTime.Name = "LCIResyncTime"
        Me.LCIResyncTime.Size = New System.Drawing.Size(215, 24)
        Me.LCIResyncTime.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIResyncTime.Text = "Resync Time:"
        Me.LCIResyncTime.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCITxEnDelay
        '
        Me.LCITxEnDelay.Control = Me.TEEnDelay
        Me.LCITxEnDelay.Location = New System.Drawing.Point(0, 242)
        Me.LCITxEnDelay.MinSize = New System.Drawing.Size(135, 24)
        Me.LCITxEnDelay.Name = "LCITxEnDelay"
        Me.LCITxEnDelay.Size = New System.Drawing.Size(215, 24)
        Me.LCITxEnDelay.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCITxEnDelay.Text = "TxEnDelay:"
        Me.LCITxEnDelay.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCIDnpDlConfirm
        '
        Me.LCIDnpDlConfirm.Control = Me.CmbDnpDlConfirm
        Me.LCIDnpDlConfirm.Location = New System.Drawing.Point(0, 266)
        Me.LCIDnpDlConfirm.MinSize = New System.Drawing.Size(135, 24)
        Me.LCIDnpDlConfirm.Name = "LCIDnpDlConfirm"
        Me.LCIDnpDlConfirm.Size = New System.Drawing.Size(215, 24)
        Me.LCIDnpDlConfirm.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDnpDlConfirm.Text = "Dnp Dl Confirm:"
        Me.LCIDnpDlConfirm.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCISWrepeat
        '
        Me.LCISWrepeat.Control = Me.CMBSWRepeat
        Me.LCISWrepeat.Location = New System.Drawing.Point(0, 290)
        Me.LCISWrepeat.MinSize = New System.Drawing.Size(135, 24)
        Me.LCISWrepeat.Name = "LCISWrepeat"
        Me.LCISWrepeat.Size = New System.Drawing.Size(215, 24)
        Me.LCISWrepeat.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCISWrepeat.Text = "SW repeat:"
        Me.LCISWrepeat.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCIHostAddr
        '
        Me.LCIHostAddr.Control = Me.TEHostAddr
        Me.LCIHostAddr.Location = New System.Drawing.Point(0, 314)
        Me.LCIHostAddr.MinSize = New System.Drawing.Size(135, 24)
        Me.LCIHostAddr.Name = "LCIHostAddr"
        Me.LCIHostAddr.Size = New System.Drawing.Size(215, 24)
        Me.LCIHostAddr.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIHostAddr.Text = "Host Address:"
        Me.LCIHostAddr.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCICMUnsolicited
        '
        Me.LCICMUnsolicited.Control = Me.CMBCMUnsolicited
        Me.LCICMUnsolicited.Location = New System.Drawing.Point(0, 338)
        Me.LCICMUnsolicited.MaxSize = New System.Drawing.Size(215, 24)
        Me.LCICMUnsolicited.MinSize = New System.Drawing.Size(215, 24)
        Me.LCICMUnsolicited.Name = "LCICMUnsolicited"
        Me.LCICMUnsolicited.Size = New System.Drawing.Size(215, 24)
        Me.LCICMUnsolicited.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCICMUnsolicited.Text = "CM Unsolicited:"
        Me.LCICMUnsolicited.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCIAutoInhEnable
        '
        Me.LCIAutoInhEnable.Control = Me.CMBAutoInhEnable
        Me.LCIAutoInhEnable.Location = New System.Drawing.Point(0, 362)
        Me.LCIAutoInhEnable.MaxSize = New System.Drawing.Size(215, 24)
        Me.LCIAutoInhEnable.MinSize = New System.Drawing.Size(215, 24)
        Me.LCIAutoInhEnable.Name = "LCIAutoInhEnable"
        Me.LCIAutoInhEnable.Size = New System.Drawing.Size(215, 24)
        Me.LCIAutoInhEnable.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIAutoInhEnable.Text = "AutoInh Enable:"
        Me.LCIAutoInhEnable.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCIDNPSet
        '
        Me.LCIDNPSet.Control = Me.CmbDNPSet
        Me.LCIDNPSet.Location = New System.Drawing.Point(0, 386)
        Me.LCIDNPSet.MaxSize = New System.Drawing.Size(215, 25)
        Me.LCIDNPSet.MinSize = New System.Drawing.Size(215, 25)
        Me.LCIDNPSet.Name = "LCIDNPSet"
        Me.LCIDNPSet.Size = New System.Drawing.Size(215, 25)
        Me.LCIDNPSet.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIDNPSet.Text = "DNP Set:"
        Me.LCIDNPSet.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCIDeadbandCL1
        '
        Me.LCIDeadbandCL1.Control = Me.TxtDeadbandCL1
        Me.LCIDeadbandCL1.Location = New System.Drawing.Point(215, 26)
        Me.LCIDeadbandCL1.Name = "LCIDeadbandCL1"
        Me.LCIDeadbandCL1.Size = New System.Drawing.Size(226, 24)
        Me.LCIDeadbandCL1.Text = "Deadband CL-1:"
        Me.LCIDeadbandCL1.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCIDeadbandCL2
        '
        Me.LCIDeadbandCL2.Control = Me.TxtDeadbandCL2
        Me.LCIDeadbandCL2.Location = New System.Drawing.Point(215, 50)
        Me.LCIDeadbandCL2.Name = "LCIDeadbandCL2"
        Me.LCIDeadbandCL2.Size = New System.Drawing.Size(226, 24)
        Me.LCIDeadbandCL2.Text = "Deadband CL-2:"
        Me.LCIDeadbandCL2.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCIDeadbandCL3
        '
        Me.LCIDeadbandCL3.Control = Me.TxtDeadbandCL3
        Me.LCIDeadbandCL3.Location = New System.Drawing.Point(215, 74)
        Me.LCIDeadbandCL3.Name = "LCIDeadbandCL3"
        Me.LCIDeadbandCL3.Size = New System.Drawing.Size(226, 24)
        Me.LCIDeadbandCL3.Text = "Deadband CL-3:"
        Me.LCIDeadbandCL3.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCICommType
        '
        Me.LCICommType.Control = Me.CmbCommType
        Me.LCICommType.Location = New System.Drawing.Point(215, 98)
        Me.LCICommType.Name = "LCICommType"
        Me.LCICommType.Size = New System.Drawing.Size(226, 24)
        Me.LCICommType.Text = "Comm Type:"
        Me.LCICommType.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCIIp
        '
        Me.LCIIp.Control = Me.TxtIp
        Me.LCIIp.Location = New System.Drawing.Point(215, 122)
        Me.LCIIp.Name = "LCIIp"
        Me.LCIIp.Size = New System.Drawing.Size(226, 24)
        Me.LCIIp.Tag = ""
        Me.LCIIp.Text = "IP:"
        Me.LCIIp.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCINm
        '
        Me.LCINm.Control = Me.TxtNM
        Me.LCINm.Location = New System.Drawing.Point(215, 146)
        Me.LCINm.Name = "LCINm"
        Me.LCINm.Size = New System.Drawing.Size(226, 24)
        Me.LCINm.Text = "NM:"
        Me.LCINm.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCIGW
        '
        Me.LCIGW.Control = Me.txtGW
        Me.LCIGW.Location = New System.Drawing.Point(215, 170)
        Me.LCIGW.Name = "LCIGW"
        Me.LCIGW.Size = New System.Drawing.Size(226, 24)
        Me.LCIGW.Text = "GW:"
        Me.LCIGW.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCITCPPort
        '
        Me.LCITCPPort.Control = Me.TETCPPort
        Me.LCITCPPort.Location = New System.Drawing.Point(215, 194)
        Me.LCITCPPort.Name = "LCITCPPort"
        Me.LCITCPPort.Size = New System.Drawing.Size(226, 24)
        Me.LCITCPPort.Text = "TCP Port:"
        Me.LCITCPPort.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCIDNPVersion
        '
        Me.LCIDNPVersion.Control = Me.TEDNPVersion
        Me.LCIDNPVersion.Location = New System.Drawing.Point(215, 218)
        Me.LCIDNPVersion.Name = "LCIDNPVersion"
        Me.LCIDNPVersion.Size = New System.Drawing.Size(226, 24)
        Me.LCIDNPVersion.Text = "DNP Version:"
        Me.LCIDNPVersion.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCISL
        '
        Me.LCISL.Control = Me.TESL
        Me.LCISL.Location = New System.Drawing.Point(215, 242)
        Me.LCISL.Name = "LCISL"
        Me.LCISL.Size = New System.Drawing.Size(226, 24)
        Me.LCISL.Text = "SL:"
        Me.LCISL.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCISL2
        '
        Me.LCISL2.Control = Me.TESL2
        Me.LCISL2.Location = New System.Drawing.Point(215, 266)
        Me.LCISL2.Name = "LCISL2"
        Me.LCISL2.Size = New System.Drawing.Size(226, 24)
        Me.LCISL2.Text = "SL 2:"
        Me.LCISL2.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCIVCAMode
        '
        Me.LCIVCAMode.Control = Me.CMBVCAMode
        Me.LCIVCAMode.Location = New System.Drawing.Point(215, 290)
        Me.LCIVCAMode.Name = "LCIVCAMode"
        Me.LCIVCAMode.Size = New System.Drawing.Size(226, 24)
        Me.LCIVCAMode.Text = "VCA Mode:"
        Me.LCIVCAMode.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCIAutoInhbTout
        '
        Me.LCIAutoInhbTout.Control = Me.TEAutoInhibTout
        Me.LCIAutoInhbTout.Location = New System.Drawing.Point(215, 314)
        Me.LCIAutoInhbTout.Name = "LCIAutoInhbTout"
        Me.LCIAutoInhbTout.Size = New System.Drawing.Size(226, 24)
        Me.LCIAutoInhbTout.Text = "AutoInhb Tout:"
        Me.LCIAutoInhbTout.TextSize = New System.Drawing.Size(78, 13)
        '
        'EmptySpaceItem9
        '
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(215, 362)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(226, 97)
        Me.EmptySpaceItem9.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem10
        '
        Me.EmptySpaceItem10.AllowHotTrack = False
        Me.EmptySpaceItem10.Location = New System.Drawing.Point(200, 0)
        Me.EmptySpaceItem10.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Size = New System.Drawing.Size(241, 26)
        Me.EmptySpaceItem10.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem11
        '
        Me.EmptySpaceItem11.AllowHotTrack = False
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(0, 435)
        Me.EmptySpaceItem11.MinSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(215, 24)
        Me.EmptySpaceItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIIPConfig
        '
        Me.LCIIPConfig.Control = Me.CmbIPConfig
        Me.LCIIPConfig.Location = New System.Drawing.Point(0, 411)
        Me.LCIIPConfig.MaxSize = New System.Drawing.Size(215, 24)
        Me.LCIIPConfig.MinSize = New System.Drawing.Size(215, 24)
        Me.LCIIPConfig.Name = "LCIIPConfig"
        Me.LCIIPConfig.Size = New System.Drawing.Size(215, 24)
        Me.LCIIPConfig.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIIPConfig.Tag = "2,86"
        Me.LCIIPConfig.Text = "IP Config:"
        Me.LCIIPConfig.TextSize = New System.Drawing.Size(78, 13)
        '
        'LCICMSelfTest
        '
        Me.LCICMSelfTest.Control = Me.CBECMSelfTest
        Me.LCICMSelfTest.CustomizationFormText = "VCA Mode:"
        Me.LCICMSelfTest.Location = New System.Drawing.Point(215, 338)
        Me.LCICMSelfTest.Name = "LCICMSelfTest"
        Me.LCICMSelfTest.Size = New System.Drawing.Size(226, 24)
        Me.LCICMSelfTest.Text = "CM Self Test:"
        Me.LCICMSelfTest.TextSize = New System.Drawing.Size(78, 13)
        '
        'UCCommunications
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GCCommunications)
        Me.Name = "UCCommunications"
        Me.Size = New System.Drawing.Size(465, 501)
        CType(Me.GCCommunications, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCCommunications.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.CmbIPConfig.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEAutoInhibTout.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBVCAMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TESL2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TESL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEDNPVersion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TETCPPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtNM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtIp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCommType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDeadbandCL3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDeadbandCL2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDeadbandCL1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDNPSet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBAutoInhEnable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBCMUnsolicited.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEHostAddr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBSWRepeat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDnpDlConfirm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEEnDelay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEResyncTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TECommAddr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBCommParity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBCommBaud.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBProtocol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TERegID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbDataPortAddr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBDataParity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBPortBaud.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBECMSelfTest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDatPortBaud, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDataParity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDataPortAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCRegId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIProtocol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICommBaud, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICommParity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICommAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIResyncTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITxEnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDnpDlConfirm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISWrepeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIHostAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICMUnsolicited, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAutoInhEnable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDNPSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDeadbandCL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDeadbandCL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDeadbandCL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICommType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITCPPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIDNPVersion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVCAMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAutoInhbTout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIPConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICMSelfTest, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCCommunications As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents CmbIPConfig As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TEAutoInhibTout As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CMBVCAMode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TESL2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TESL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEDNPVersion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TETCPPort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtNM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtIp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CmbCommType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TxtDeadbandCL3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtDeadbandCL2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtDeadbandCL1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CmbDNPSet As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMBAutoInhEnable As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMBCMUnsolicited As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TEHostAddr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CMBSWRepeat As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CmbDnpDlConfirm As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TEEnDelay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEResyncTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TECommAddr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CMBCommParity As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMBCommBaud As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMBProtocol As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TERegID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CmbDataPortAddr As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMBDataParity As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMBPortBaud As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CmdRead As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdWrite As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIDatPortBaud As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDataParity As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDataPortAddr As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCRegId As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIProtocol As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICommBaud As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICommParity As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICommAddr As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIResyncTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITxEnDelay As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDnpDlConfirm As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISWrepeat As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIHostAddr As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICMUnsolicited As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAutoInhEnable As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDNPSet As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDeadbandCL1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDeadbandCL2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDeadbandCL3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICommType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIIp As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCINm As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGW As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCITCPPort As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIDNPVersion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISL As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCISL2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIVCAMode As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAutoInhbTout As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem9 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem10 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem11 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCIIPConfig As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CBECMSelfTest As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCICMSelfTest As DevExpress.XtraLayout.LayoutControlItem

End Class
