Partial Class FrmDash
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'TextEdit49
        '
        Me.TextEdit49.Location = New System.Drawing.Point(93, 327)
        Me.TextEdit49.Name = "TextEdit49"
        Me.TextEdit49.Size = New System.Drawing.Size(163, 20)
        Me.TextEdit49.StyleController = Me.LayoutControl7
        Me.TextEdit49.TabIndex = 21
        Me.TextEdit49.Tag = "2,80"
        '
        'ComboBoxEdit53
        '
        Me.ComboBoxEdit53.Location = New System.Drawing.Point(93, 303)
        Me.ComboBoxEdit53.Name = "ComboBoxEdit53"
        Me.ComboBoxEdit53.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit53.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit53.Size = New System.Drawing.Size(163, 20)
        Me.ComboBoxEdit53.StyleController = Me.LayoutControl7
        Me.ComboBoxEdit53.TabIndex = 20
        Me.ComboBoxEdit53.Tag = "10,157"
        '
        'ComboBoxEdit54
        '
        Me.ComboBoxEdit54.Location = New System.Drawing.Point(93, 279)
        Me.ComboBoxEdit54.Name = "ComboBoxEdit54"
        Me.ComboBoxEdit54.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit54.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit54.Size = New System.Drawing.Size(163, 20)
        Me.ComboBoxEdit54.StyleController = Me.LayoutControl7
        Me.ComboBoxEdit54.TabIndex = 19
        Me.ComboBoxEdit54.Tag = "10,152"
        '
        'TextEdit50
        '
        Me.TextEdit50.Location = New System.Drawing.Point(93, 255)
        Me.TextEdit50.Name = "TextEdit50"
        Me.TextEdit50.Size = New System.Drawing.Size(163, 20)
        Me.TextEdit50.StyleController = Me.LayoutControl7
        Me.TextEdit50.TabIndex = 18
        Me.TextEdit50.Tag = "2,47"
        '
        'TextEdit51
        '
        Me.TextEdit51.Location = New System.Drawing.Point(93, 231)
        Me.TextEdit51.Name = "TextEdit51"
        Me.TextEdit51.Size = New System.Drawing.Size(163, 20)
        Me.TextEdit51.StyleController = Me.LayoutControl7
        Me.TextEdit51.TabIndex = 17
        Me.TextEdit51.Tag = "2,46"
        '
        'TextEdit52
        '
        Me.TextEdit52.Location = New System.Drawing.Point(93, 207)
        Me.TextEdit52.Name = "TextEdit52"
        Me.TextEdit52.Size = New System.Drawing.Size(163, 20)
        Me.TextEdit52.StyleController = Me.LayoutControl7
        Me.TextEdit52.TabIndex = 16
        Me.TextEdit52.Tag = "2,43"
        '
        'ComboBoxEdit55
        '
        Me.ComboBoxEdit55.Location = New System.Drawing.Point(93, 183)
        Me.ComboBoxEdit55.Name = "ComboBoxEdit55"
        Me.ComboBoxEdit55.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit55.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit55.Size = New System.Drawing.Size(163, 20)
        Me.ComboBoxEdit55.StyleController = Me.LayoutControl7
        Me.ComboBoxEdit55.TabIndex = 14
        Me.ComboBoxEdit55.Tag = "10,128"
        '
        'ComboBoxEdit56
        '
        Me.ComboBoxEdit56.Location = New System.Drawing.Point(93, 159)
        Me.ComboBoxEdit56.Name = "ComboBoxEdit56"
        Me.ComboBoxEdit56.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit56.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit56.Size = New System.Drawing.Size(163, 20)
        Me.ComboBoxEdit56.StyleController = Me.LayoutControl7
        Me.ComboBoxEdit56.TabIndex = 13
        Me.ComboBoxEdit56.Tag = "2,44"
        '
        'ComboBoxEdit57
        '
        Me.ComboBoxEdit57.Location = New System.Drawing.Point(93, 135)
        Me.ComboBoxEdit57.Name = "ComboBoxEdit57"
        Me.ComboBoxEdit57.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit57.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit57.Size = New System.Drawing.Size(163, 20)
        Me.ComboBoxEdit57.StyleController = Me.LayoutControl7
        Me.ComboBoxEdit57.TabIndex = 12
        Me.ComboBoxEdit57.Tag = "10,127"
        '
        'TextEdit53
        '
        Me.TextEdit53.Location = New System.Drawing.Point(93, 111)
        Me.TextEdit53.Name = "TextEdit53"
        Me.TextEdit53.Size = New System.Drawing.Size(163, 20)
        Me.TextEdit53.StyleController = Me.LayoutControl7
        Me.TextEdit53.TabIndex = 9
        Me.TextEdit53.Tag = "2,15"
        '
        'ComboBoxEdit58
        '
        Me.ComboBoxEdit58.Location = New System.Drawing.Point(93, 87)
        Me.ComboBoxEdit58.Name = "ComboBoxEdit58"
        Me.ComboBoxEdit58.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit58.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit58.Size = New System.Drawing.Size(163, 20)
        Me.ComboBoxEdit58.StyleController = Me.LayoutControl7
        Me.ComboBoxEdit58.TabIndex = 8
        Me.ComboBoxEdit58.Tag = "10,151"
        '
        'ComboBoxEdit59
        '
        Me.ComboBoxEdit59.Location = New System.Drawing.Point(93, 63)
        Me.ComboBoxEdit59.Name = "ComboBoxEdit59"
        Me.ComboBoxEdit59.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit59.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit59.Size = New System.Drawing.Size(163, 20)
        Me.ComboBoxEdit59.StyleController = Me.LayoutControl7
        Me.ComboBoxEdit59.TabIndex = 7
        Me.ComboBoxEdit59.Tag = "10,159"
        '
        'ComboBoxEdit60
        '
        Me.ComboBoxEdit60.Location = New System.Drawing.Point(93, 38)
        Me.ComboBoxEdit60.Name = "ComboBoxEdit60"
        Me.ComboBoxEdit60.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit60.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit60.Size = New System.Drawing.Size(163, 20)
        Me.ComboBoxEdit60.StyleController = Me.LayoutControl7
        Me.ComboBoxEdit60.TabIndex = 6
        Me.ComboBoxEdit60.Tag = "2,4"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Enabled = False
        Me.SimpleButton8.Location = New System.Drawing.Point(95, 12)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(72, 22)
        Me.SimpleButton8.StyleController = Me.LayoutControl7
        Me.SimpleButton8.TabIndex = 12
        Me.SimpleButton8.Tag = "4"
        Me.SimpleButton8.Text = "Read"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Enabled = False
        Me.SimpleButton9.Location = New System.Drawing.Point(171, 12)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(85, 22)
        Me.SimpleButton9.StyleController = Me.LayoutControl7
        Me.SimpleButton9.TabIndex = 16
        Me.SimpleButton9.Tag = "4"
        Me.SimpleButton9.Text = "Write"
        '
        'LayoutControlGroup14
        '
        Me.LayoutControlGroup14.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup14.GroupBordersVisible = False
        Me.LayoutControlGroup14.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem106, Me.LayoutControlItem107, Me.LayoutControlItem108, Me.LayoutControlItem109, Me.LayoutControlItem110, Me.LayoutControlItem111, Me.LayoutControlItem112, Me.LayoutControlItem113, Me.EmptySpaceItem19, Me.LayoutControlItem114, Me.LayoutControlItem115, Me.LayoutControlItem116, Me.LayoutControlItem117, Me.LayoutControlItem118, Me.LayoutControlItem119, Me.LayoutControlItem120, Me.LayoutControlItem121, Me.LayoutControlItem122, Me.LayoutControlItem123, Me.LayoutControlItem124, Me.LayoutControlItem125, Me.LayoutControlItem126, Me.LayoutControlItem127, Me.LayoutControlItem128, Me.LayoutControlItem129, Me.LayoutControlItem130, Me.LayoutControlItem131, Me.LayoutControlItem132, Me.LayoutControlItem133, Me.LayoutControlItem134, Me.LayoutControlItem135, Me.LayoutControlItem136, Me.EmptySpaceItem20, Me.EmptySpaceItem21, Me.EmptySpaceItem22, Me.LayoutControlItem137})
        Me.LayoutControlGroup14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup14.Name = "Root"
        Me.LayoutControlGroup14.Size = New System.Drawing.Size(528, 520)
        Me.LayoutControlGroup14.TextVisible = False
        '
        'LayoutControlItem106
        '
        Me.LayoutControlItem106.Control = Me.ComboBoxEdit60
        Me.LayoutControlItem106.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem106.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem106.Name = "LCIDatPortBaud"
        Me.LayoutControlItem106.Size = New System.Drawing.Size(248, 25)
        Me.LayoutControlItem106.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem106.Text = "Dat Port Baud:"
        Me.LayoutControlItem106.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem107
        '
        Me.LayoutControlItem107.Control = Me.ComboBoxEdit59
        Me.LayoutControlItem107.Location = New System.Drawing.Point(0, 51)
        Me.LayoutControlItem107.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem107.Name = "LCIDataParity"
        Me.LayoutControlItem107.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem107.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem107.Text = "Data Parity:"
        Me.LayoutControlItem107.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem108
        '
        Me.LayoutControlItem108.Control = Me.ComboBoxEdit58
        Me.LayoutControlItem108.Location = New System.Drawing.Point(0, 75)
        Me.LayoutControlItem108.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem108.Name = "LCIDataPortAddr"
        Me.LayoutControlItem108.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem108.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem108.Text = "Data PortAddr:"
        Me.LayoutControlItem108.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem109
        '
        Me.LayoutControlItem109.Control = Me.TextEdit53
        Me.LayoutControlItem109.Location = New System.Drawing.Point(0, 99)
        Me.LayoutControlItem109.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem109.Name = "LCRegId"
        Me.LayoutControlItem109.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem109.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem109.Text = "Reg ID:"
        Me.LayoutControlItem109.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem110
        '
        Me.LayoutControlItem110.Control = Me.ComboBoxEdit57
        Me.LayoutControlItem110.Location = New System.Drawing.Point(0, 123)
        Me.LayoutControlItem110.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem110.Name = "LCIProtocol"
        Me.LayoutControlItem110.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem110.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem110.Text = "Protocol:"
        Me.LayoutControlItem110.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem111
        '
        Me.LayoutControlItem111.Control = Me.ComboBoxEdit56
        Me.LayoutControlItem111.Location = New System.Drawing.Point(0, 147)
        Me.LayoutControlItem111.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem111.Name = "LCICommBaud"
        Me.LayoutControlItem111.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem111.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem111.Text = "CommBaud:"
        Me.LayoutControlItem111.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem112
        '
        Me.LayoutControlItem112.Control = Me.ComboBoxEdit55
        Me.LayoutControlItem112.Location = New System.Drawing.Point(0, 171)
        Me.LayoutControlItem112.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem112.Name = "LCICommParity"
        Me.LayoutControlItem112.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem112.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem112.Text = "Comm Parity:"
        Me.LayoutControlItem112.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem113
        '
        Me.LayoutControlItem113.Control = Me.TextEdit52
        Me.LayoutControlItem113.Location = New System.Drawing.Point(0, 195)
        Me.LayoutControlItem113.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem113.Name = "LCICommAddr"
        Me.LayoutControlItem113.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem113.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem113.Text = "CommAddr:"
        Me.LayoutControlItem113.TextSize = New System.Drawing.Size(78, 13)
        '
        'EmptySpaceItem19
        '
        Me.EmptySpaceItem19.AllowHotTrack = False
        Me.EmptySpaceItem19.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem19.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem19.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem19.Size = New System.Drawing.Size(85, 26)
        Me.EmptySpaceItem19.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem19.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem114
        '
        Me.LayoutControlItem114.Control = Me.SimpleButton8
        Me.LayoutControlItem114.CustomizationFormText = "LayoutControlItemRead"
        Me.LayoutControlItem114.Location = New System.Drawing.Point(85, 0)
        Me.LayoutControlItem114.Name = "LayoutControlItem5"
        Me.LayoutControlItem114.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 2)
        Me.LayoutControlItem114.Size = New System.Drawing.Size(74, 26)
        Me.LayoutControlItem114.Text = "LayoutControlItemRead"
        Me.LayoutControlItem114.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem114.TextVisible = False
        '
        'LayoutControlItem115
        '
        Me.LayoutControlItem115.Control = Me.SimpleButton9
        Me.LayoutControlItem115.CustomizationFormText = "LayoutControlItemWrite"
        Me.LayoutControlItem115.Location = New System.Drawing.Point(159, 0)
        Me.LayoutControlItem115.Name = "LayoutControlItem6"
        Me.LayoutControlItem115.Size = New System.Drawing.Size(89, 26)
        Me.LayoutControlItem115.Text = "LayoutControlItemWrite"
        Me.LayoutControlItem115.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem115.TextVisible = False
        '
        'LayoutControlItem116
        '
        Me.LayoutControlItem116.Control = Me.TextEdit51
        Me.LayoutControlItem116.Location = New System.Drawing.Point(0, 219)
        Me.LayoutControlItem116.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem116.Name = "LCIResyncTime"
        Me.LayoutControlItem116.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem116.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem116.Text = "Resync Time:"
        Me.LayoutControlItem116.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem117
        '
        Me.LayoutControlItem117.Control = Me.TextEdit50
        Me.LayoutControlItem117.Location = New System.Drawing.Point(0, 243)
        Me.LayoutControlItem117.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem117.Name = "LCITxEnDelay"
        Me.LayoutControlItem117.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem117.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem117.Text = "TxEnDelay:"
        Me.LayoutControlItem117.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem118
        '
        Me.LayoutControlItem118.Control = Me.ComboBoxEdit54
        Me.LayoutControlItem118.Location = New System.Drawing.Point(0, 267)
        Me.LayoutControlItem118.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem118.Name = "LCIDnpDlConfirm"
        Me.LayoutControlItem118.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem118.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem118.Text = "Dnp Dl Confirm:"
        Me.LayoutControlItem118.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem119
        '
        Me.LayoutControlItem119.Control = Me.ComboBoxEdit53
        Me.LayoutControlItem119.Location = New System.Drawing.Point(0, 291)
        Me.LayoutControlItem119.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem119.Name = "LCISWrepeat"
        Me.LayoutControlItem119.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem119.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem119.Text = "SW repeat:"
        Me.LayoutControlItem119.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem120
        '
        Me.LayoutControlItem120.Control = Me.TextEdit49
        Me.LayoutControlItem120.Location = New System.Drawing.Point(0, 315)
        Me.LayoutControlItem120.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem120.Name = "LCIHostAddr"
        Me.LayoutControlItem120.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem120.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem120.Text = "Host Address:"
        Me.LayoutControlItem120.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem121
        '
        Me.LayoutControlItem121.Control = Me.ComboBoxEdit52
        Me.LayoutControlItem121.Location = New System.Drawing.Point(0, 339)
        Me.LayoutControlItem121.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem121.Name = "LCICMUnsolicited"
        Me.LayoutControlItem121.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem121.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem121.Text = "CM Unsolicited:"
        Me.LayoutControlItem121.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem122
        '
        Me.LayoutControlItem122.Control = Me.ComboBoxEdit51
        Me.LayoutControlItem122.Location = New System.Drawing.Point(0, 363)
        Me.LayoutControlItem122.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem122.Name = "LCIAutoInhEnable"
        Me.LayoutControlItem122.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem122.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem122.Text = "AutoInh Enable:"
        Me.LayoutControlItem122.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem123
        '
        Me.LayoutControlItem123.Control = Me.ComboBoxEdit50
        Me.LayoutControlItem123.Location = New System.Drawing.Point(0, 387)
        Me.LayoutControlItem123.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem123.Name = "LCIDNPSet"
        Me.LayoutControlItem123.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem123.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem123.Text = "DNP Set:"
        Me.LayoutControlItem123.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem124
        '
        Me.LayoutControlItem124.Control = Me.TextBox1
        Me.LayoutControlItem124.Location = New System.Drawing.Point(248, 26)
        Me.LayoutControlItem124.MinSize = New System.Drawing.Size(105, 24)
        Me.LayoutControlItem124.Name = "LCIDeadbandCL1"
        Me.LayoutControlItem124.Size = New System.Drawing.Size(260, 25)
        Me.LayoutControlItem124.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem124.Text = "Deadband CL-1:"
        Me.LayoutControlItem124.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem125
        '
        Me.LayoutControlItem125.Control = Me.TextEdit48
        Me.LayoutControlItem125.Location = New System.Drawing.Point(248, 51)
        Me.LayoutControlItem125.Name = "LCIDeadbandCL2"
        Me.LayoutControlItem125.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem125.Text = "Deadband CL-2:"
        Me.LayoutControlItem125.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem126
        '
        Me.LayoutControlItem126.Control = Me.TextEdit47
        Me.LayoutControlItem126.Location = New System.Drawing.Point(248, 75)
        Me.LayoutControlItem126.Name = "LCIDeadbandCL3"
        Me.LayoutControlItem126.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem126.Text = "Deadband CL-3:"
        Me.LayoutControlItem126.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem127
        '
        Me.LayoutControlItem127.Control = Me.ComboBoxEdit49
        Me.LayoutControlItem127.Location = New System.Drawing.Point(248, 99)
        Me.LayoutControlItem127.Name = "LCICommType"
        Me.LayoutControlItem127.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem127.Text = "Comm Type:"
        Me.LayoutControlItem127.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem128
        '
        Me.LayoutControlItem128.Control = Me.TextEdit46
        Me.LayoutControlItem128.Location = New System.Drawing.Point(248, 123)
        Me.LayoutControlItem128.Name = "LCIIp"
        Me.LayoutControlItem128.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem128.Tag = ""
        Me.LayoutControlItem128.Text = "Ip:"
        Me.LayoutControlItem128.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem129
        '
        Me.LayoutControlItem129.Control = Me.TextEdit45
        Me.LayoutControlItem129.Location = New System.Drawing.Point(248, 147)
        Me.LayoutControlItem129.Name = "LCINm"
        Me.LayoutControlItem129.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem129.Text = "NM:"
        Me.LayoutControlItem129.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem130
        '
        Me.LayoutControlItem130.Control = Me.TextEdit44
        Me.LayoutControlItem130.Location = New System.Drawing.Point(248, 171)
        Me.LayoutControlItem130.Name = "LCIGW"
        Me.LayoutControlItem130.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem130.Text = "GW:"
        Me.LayoutControlItem130.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem131
        '
        Me.LayoutControlItem131.Control = Me.TextEdit43
        Me.LayoutControlItem131.Location = New System.Drawing.Point(248, 195)
        Me.LayoutControlItem131.Name = "LCITCPPort"
        Me.LayoutControlItem131.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem131.Text = "TCP Port:"
        Me.LayoutControlItem131.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem132
        '
        Me.LayoutControlItem132.Control = Me.TextEdit42
        Me.LayoutControlItem132.Location = New System.Drawing.Point(248, 219)
        Me.LayoutControlItem132.Name = "LCIDNPVersion"
        Me.LayoutControlItem132.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem132.Text = "DNP Version:"
        Me.LayoutControlItem132.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem133
        '
        Me.LayoutControlItem133.Control = Me.TextEdit41
        Me.LayoutControlItem133.Location = New System.Drawing.Point(248, 243)
        Me.LayoutControlItem133.Name = "LCISL"
        Me.LayoutControlItem133.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem133.Text = "SL:"
        Me.LayoutControlItem133.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem134
        '
        Me.LayoutControlItem134.Control = Me.TextEdit40
        Me.LayoutControlItem134.Location = New System.Drawing.Point(248, 267)
        Me.LayoutControlItem134.Name = "LCISL2"
        Me.LayoutControlItem134.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem134.Text = "SL 2:"
        Me.LayoutControlItem134.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem135
        '
        Me.LayoutControlItem135.Control = Me.ComboBoxEdit48
        Me.LayoutControlItem135.Location = New System.Drawing.Point(248, 291)
        Me.LayoutControlItem135.Name = "LCIVCAMode"
        Me.LayoutControlItem135.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem135.Text = "VCA Mode:"
        Me.LayoutControlItem135.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem136
        '
        Me.LayoutControlItem136.Control = Me.TextEdit39
        Me.LayoutControlItem136.Location = New System.Drawing.Point(248, 315)
        Me.LayoutControlItem136.Name = "LCIAutoInhbTout"
        Me.LayoutControlItem136.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem136.Text = "AutoInhb Tout:"
        Me.LayoutControlItem136.TextSize = New System.Drawing.Size(78, 13)
        '
        'EmptySpaceItem20
        '
        Me.EmptySpaceItem20.AllowHotTrack = False
        Me.EmptySpaceItem20.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem20.Location = New System.Drawing.Point(248, 339)
        Me.EmptySpaceItem20.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem20.Size = New System.Drawing.Size(260, 161)
        Me.EmptySpaceItem20.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem20.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem21
        '
        Me.EmptySpaceItem21.AllowHotTrack = False
        Me.EmptySpaceItem21.Location = New System.Drawing.Point(248, 0)
        Me.EmptySpaceItem21.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem21.Size = New System.Drawing.Size(260, 26)
        Me.EmptySpaceItem21.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem22
        '
        Me.EmptySpaceItem22.AllowHotTrack = False
        Me.EmptySpaceItem22.Location = New System.Drawing.Point(0, 435)
        Me.EmptySpaceItem22.MinSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem22.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem22.Size = New System.Drawing.Size(248, 65)
        Me.EmptySpaceItem22.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem22.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem137
        '
        Me.LayoutControlItem137.Control = Me.ComboBoxEdit47
        Me.LayoutControlItem137.Location = New System.Drawing.Point(0, 411)
        Me.LayoutControlItem137.MinSize = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem137.Name = "LCIIPConfig"
        Me.LayoutControlItem137.Size = New System.Drawing.Size(248, 24)
        Me.LayoutControlItem137.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem137.Tag = "2,86"
        Me.LayoutControlItem137.Text = "IP Config:"
        Me.LayoutControlItem137.TextSize = New System.Drawing.Size(78, 13)
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupControl7)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1062, 567)
        Me.XtraTabPage3.Text = "Metering and Counters"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.Controls.Add(Me.SplitContainerControl10)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(1062, 567)
        Me.GroupControl7.TabIndex = 0
        Me.GroupControl7.Text = "Metering and Counters"
        '
        'SplitContainerControl10
        '
        Me.SplitContainerControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl10.Horizontal = False
        Me.SplitContainerControl10.Location = New System.Drawing.Point(2, 23)
        Me.SplitContainerControl10.Name = "SplitContainerControl10"
        '
        'SplitContainerControl10.Panel1
        '
        Me.SplitContainerControl10.Panel1.Controls.Add(Me.GroupControl8)
        Me.SplitContainerControl10.Panel1.Text = "Panel1"
        '
        'SplitContainerControl10.Panel2
        '
        Me.SplitContainerControl10.Panel2.Controls.Add(Me.SplitContainerControl11)
        Me.SplitContainerControl10.Panel2.Text = "Panel2"
        Me.SplitContainerControl10.Size = New System.Drawing.Size(1058, 542)
        Me.SplitContainerControl10.TabIndex = 0
        Me.SplitContainerControl10.Text = "SplitContainerControl3"
        '
        'GroupControl8
        '
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl8.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(1058, 100)
        Me.GroupControl8.TabIndex = 0
        Me.GroupControl8.Text = "Common Controls"
        '
        'SplitContainerControl11
        '
        Me.SplitContainerControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl11.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl11.Name = "SplitContainerControl11"
        '
        'SplitContainerControl11.Panel1
        '
        Me.SplitContainerControl11.Panel1.Controls.Add(Me.GroupControl9)
        Me.SplitContainerControl11.Panel1.Text = "Panel1"
        '
        'SplitContainerControl11.Panel2
        '
        Me.SplitContainerControl11.Panel2.Controls.Add(Me.SplitContainerControl12)
        Me.SplitContainerControl11.Panel2.Text = "Panel2"
        Me.SplitContainerControl11.Size = New System.Drawing.Size(1058, 437)
        Me.SplitContainerControl11.SplitterPosition = 431
        Me.SplitContainerControl11.TabIndex = 0
        Me.SplitContainerControl11.Text = "SplitContainerControl4"
        '
        'GroupControl9
        '
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl9.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(431, 437)
        Me.GroupControl9.TabIndex = 1
        Me.GroupControl9.Text = "Meter"
        '
        'SplitContainerControl12
        '
        Me.SplitContainerControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl12.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl12.Name = "SplitContainerControl12"
        '
        'SplitContainerControl12.Panel1
        '
        Me.SplitContainerControl12.Panel1.Controls.Add(Me.GroupControl10)
        Me.SplitContainerControl12.Panel1.Text = "Panel1"
        '
        'SplitContainerControl12.Panel2
        '
        Me.SplitContainerControl12.Panel2.Controls.Add(Me.GroupControl11)
        Me.SplitContainerControl12.Panel2.Text = "Panel2"
        Me.SplitContainerControl12.Size = New System.Drawing.Size(622, 437)
        Me.SplitContainerControl12.SplitterPosition = 287
        Me.SplitContainerControl12.TabIndex = 0
        Me.SplitContainerControl12.Text = "SplitContainerControl5"
        '
        'GroupControl10
        '
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl10.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(287, 437)
        Me.GroupControl10.TabIndex = 1
        Me.GroupControl10.Text = "Forward/Reverse Demand"
        '
        'GroupControl11
        '
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl11.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(330, 437)
        Me.GroupControl11.TabIndex = 1
        Me.GroupControl11.Text = "Counters"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.GroupControl12)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1062, 567)
        Me.XtraTabPage4.Text = "Logs and Quick Key"
        '
        'GroupControl12
        '
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.Controls.Add(Me.SplitContainerControl13)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl12.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(1062, 567)
        Me.GroupControl12.TabIndex = 0
        Me.GroupControl12.Text = "Logs and Quick Key"
        '
        'SplitContainerControl13
        '
        Me.SplitContainerControl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl13.Location = New System.Drawing.Point(2, 23)
        Me.SplitContainerControl13.Name = "SplitContainerControl13"
        '
        'SplitContainerControl13.Panel1
        '
        Me.SplitContainerControl13.Panel1.Controls.Add(Me.GroupControl13)
        Me.SplitContainerControl13.Panel1.Text = "Panel1"
        '
        'SplitContainerControl13.Panel2
        '
        Me.SplitContainerControl13.Panel2.Controls.Add(Me.SplitContainerControl14)
        Me.SplitContainerControl13.Panel2.Text = "Panel2"
        Me.SplitContainerControl13.Size = New System.Drawing.Size(1058, 542)
        Me.SplitContainerControl13.SplitterPosition = 439
        Me.SplitContainerControl13.TabIndex = 0
        Me.SplitContainerControl13.Text = "SplitContainerControl1"
        '
        'GroupControl13
        '
        Me.GroupControl13.Controls.Add(Me.LayoutControl8)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl13.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(439, 542)
        Me.GroupControl13.TabIndex = 0
        Me.GroupControl13.Text = "Log Setup"
        '
        'LayoutControl8
        '
        Me.LayoutControl8.Controls.Add(Me.ComboBoxEdit61)
        Me.LayoutControl8.Controls.Add(Me.ComboBoxEdit62)
        Me.LayoutControl8.Controls.Add(Me.ComboBoxEdit63)
        Me.LayoutControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl8.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl8.Name = "LayoutControl8"
        Me.LayoutControl8.Root = Me.LayoutControlGroup15
        Me.LayoutControl8.Size = New System.Drawing.Size(435, 520)
        Me.LayoutControl8.TabIndex = 0
        Me.LayoutControl8.Text = "LayoutControl3"
        '
        'ComboBoxEdit61
        '
        Me.ComboBoxEdit61.Location = New System.Drawing.Point(117, 60)
        Me.ComboBoxEdit61.Name = "ComboBoxEdit61"
        Me.ComboBoxEdit61.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit61.Size = New System.Drawing.Size(306, 20)
        Me.ComboBoxEdit61.StyleController = Me.LayoutControl8
        Me.ComboBoxEdit61.TabIndex = 6
        '
        'ComboBoxEdit62
        '
        Me.ComboBoxEdit62.Location = New System.Drawing.Point(117, 36)
        Me.ComboBoxEdit62.Name = "ComboBoxEdit62"
        Me.ComboBoxEdit62.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit62.Size = New System.Drawing.Size(306, 20)
        Me.ComboBoxEdit62.StyleController = Me.LayoutControl8
        Me.ComboBoxEdit62.TabIndex = 5
        '
        'ComboBoxEdit63
        '
        Me.ComboBoxEdit63.Location = New System.Drawing.Point(117, 12)
        Me.ComboBoxEdit63.Name = "ComboBoxEdit63"
        Me.ComboBoxEdit63.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit63.Size = New System.Drawing.Size(306, 20)
        Me.ComboBoxEdit63.StyleController = Me.LayoutControl8
        Me.ComboBoxEdit63.TabIndex = 4
        '
        'LayoutControlGroup15
        '
        Me.LayoutControlGroup15.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup15.GroupBordersVisible = False
        Me.LayoutControlGroup15.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem138, Me.LayoutControlItem139, Me.LayoutControlItem140})
        Me.LayoutControlGroup15.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup15.Name = "Root"
        Me.LayoutControlGroup15.Size = New System.Drawing.Size(435, 520)
        Me.LayoutControlGroup15.TextVisible = False
        '
        'LayoutControlItem138
        '
        Me.LayoutControlItem138.Control = Me.ComboBoxEdit63
        Me.LayoutControlItem138.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem138.Name = "LayoutControlItem12"
        Me.LayoutControlItem138.Size = New System.Drawing.Size(415, 24)
        Me.LayoutControlItem138.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem139
        '
        Me.LayoutControlItem139.Control = Me.ComboBoxEdit62
        Me.LayoutControlItem139.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem139.Name = "LayoutControlItem13"
        Me.LayoutControlItem139.Size = New System.Drawing.Size(415, 24)
        Me.LayoutControlItem139.TextSize = New System.Drawing.Size(102, 13)
        '
        'LayoutControlItem140
        '
        Me.LayoutControlItem140.Control = Me.ComboBoxEdit61
        Me.LayoutControlItem140.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem140.Name = "LayoutControlItem14"
        Me.LayoutControlItem140.Size = New System.Drawing.Size(415, 452)
        Me.LayoutControlItem140.TextSize = New System.Drawing.Size(102, 13)
        '
        'SplitContainerControl14
        '
        Me.SplitContainerControl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl14.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl14.Name = "SplitContainerControl14"
        '
        'SplitContainerControl14.Panel1
        '
        Me.SplitContainerControl14.Panel1.Controls.Add(Me.GroupControl14)
        Me.SplitContainerControl14.Panel1.Text = "Panel1"
        '
        'SplitContainerControl14.Panel2
        '
        Me.SplitContainerControl14.Panel2.Controls.Add(Me.GroupControl15)
        Me.SplitContainerControl14.Panel2.Text = "Panel2"
        Me.SplitContainerControl14.Size = New System.Drawing.Size(614, 542)
        Me.SplitContainerControl14.TabIndex = 0
        Me.SplitContainerControl14.Text = "SplitContainerControl2"
        '
        'GroupControl14
        '
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl14.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(100, 542)
        Me.GroupControl14.TabIndex = 1
        Me.GroupControl14.Text = "Logs"
        '
        'GroupControl15
        '
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl15.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(509, 542)
        Me.GroupControl15.TabIndex = 1
        Me.GroupControl15.Text = "Quick Key Config"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.GroupControl16)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(1062, 567)
        Me.XtraTabPage5.Text = "Diag, Pwds and Alerts"
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.Controls.Add(Me.SplitContainerControl15)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl16.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(1062, 567)
        Me.GroupControl16.TabIndex = 0
        Me.GroupControl16.Text = "Diag, Pwds and Alerts"
        '
        'SplitContainerControl15
        '
        Me.SplitContainerControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl15.Location = New System.Drawing.Point(2, 23)
    End Sub

End Class
