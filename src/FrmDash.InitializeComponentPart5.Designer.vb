Partial Class FrmDash
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'TextEdit17
        '
        Me.TextEdit17.StyleController = Me.LayoutControl6
        Me.TextEdit17.TabIndex = 30
        Me.TextEdit17.Tag = "2,28"
        '
        'TextEdit18
        '
        Me.TextEdit18.Location = New System.Drawing.Point(347, 476)
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.Size = New System.Drawing.Size(146, 20)
        Me.TextEdit18.StyleController = Me.LayoutControl6
        Me.TextEdit18.TabIndex = 29
        Me.TextEdit18.Tag = "2,27"
        '
        'ComboBoxEdit42
        '
        Me.ComboBoxEdit42.Location = New System.Drawing.Point(347, 452)
        Me.ComboBoxEdit42.Name = "ComboBoxEdit42"
        Me.ComboBoxEdit42.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit42.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit42.Size = New System.Drawing.Size(146, 20)
        Me.ComboBoxEdit42.StyleController = Me.LayoutControl6
        Me.ComboBoxEdit42.TabIndex = 28
        Me.ComboBoxEdit42.Tag = "2,26"
        '
        'TextEdit19
        '
        Me.TextEdit19.Location = New System.Drawing.Point(335, 350)
        Me.TextEdit19.Name = "TextEdit19"
        Me.TextEdit19.Size = New System.Drawing.Size(170, 20)
        Me.TextEdit19.StyleController = Me.LayoutControl6
        Me.TextEdit19.TabIndex = 27
        Me.TextEdit19.Tag = "2,34"
        '
        'TextEdit20
        '
        Me.TextEdit20.Location = New System.Drawing.Point(335, 326)
        Me.TextEdit20.Name = "TextEdit20"
        Me.TextEdit20.Size = New System.Drawing.Size(170, 20)
        Me.TextEdit20.StyleController = Me.LayoutControl6
        Me.TextEdit20.TabIndex = 26
        Me.TextEdit20.Tag = "2,37"
        '
        'TextEdit21
        '
        Me.TextEdit21.Location = New System.Drawing.Point(335, 302)
        Me.TextEdit21.Name = "TextEdit21"
        Me.TextEdit21.Size = New System.Drawing.Size(170, 20)
        Me.TextEdit21.StyleController = Me.LayoutControl6
        Me.TextEdit21.TabIndex = 25
        Me.TextEdit21.Tag = "2,36"
        '
        'TextEdit22
        '
        Me.TextEdit22.Location = New System.Drawing.Point(335, 278)
        Me.TextEdit22.Name = "TextEdit22"
        Me.TextEdit22.Size = New System.Drawing.Size(170, 20)
        Me.TextEdit22.StyleController = Me.LayoutControl6
        Me.TextEdit22.TabIndex = 24
        Me.TextEdit22.Tag = "10,15"
        '
        'ComboBoxEdit43
        '
        Me.ComboBoxEdit43.Location = New System.Drawing.Point(335, 254)
        Me.ComboBoxEdit43.Name = "ComboBoxEdit43"
        Me.ComboBoxEdit43.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit43.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit43.Size = New System.Drawing.Size(170, 20)
        Me.ComboBoxEdit43.StyleController = Me.LayoutControl6
        Me.ComboBoxEdit43.TabIndex = 23
        Me.ComboBoxEdit43.Tag = "10,14"
        '
        'TextEdit23
        '
        Me.TextEdit23.Location = New System.Drawing.Point(335, 230)
        Me.TextEdit23.Name = "TextEdit23"
        Me.TextEdit23.Size = New System.Drawing.Size(170, 20)
        Me.TextEdit23.StyleController = Me.LayoutControl6
        Me.TextEdit23.TabIndex = 22
        Me.TextEdit23.Tag = "2,33"
        '
        'TextEdit24
        '
        Me.TextEdit24.Location = New System.Drawing.Point(335, 206)
        Me.TextEdit24.Name = "TextEdit24"
        Me.TextEdit24.Size = New System.Drawing.Size(170, 20)
        Me.TextEdit24.StyleController = Me.LayoutControl6
        Me.TextEdit24.TabIndex = 21
        Me.TextEdit24.Tag = "2,32"
        '
        'TextEdit25
        '
        Me.TextEdit25.Location = New System.Drawing.Point(335, 182)
        Me.TextEdit25.Name = "TextEdit25"
        Me.TextEdit25.Size = New System.Drawing.Size(170, 20)
        Me.TextEdit25.StyleController = Me.LayoutControl6
        Me.TextEdit25.TabIndex = 20
        Me.TextEdit25.Tag = "2,31"
        '
        'TextEdit26
        '
        Me.TextEdit26.Location = New System.Drawing.Point(335, 158)
        Me.TextEdit26.Name = "TextEdit26"
        Me.TextEdit26.Size = New System.Drawing.Size(170, 20)
        Me.TextEdit26.StyleController = Me.LayoutControl6
        Me.TextEdit26.TabIndex = 19
        Me.TextEdit26.Tag = "2,30"
        '
        'ComboBoxEdit44
        '
        Me.ComboBoxEdit44.Location = New System.Drawing.Point(335, 134)
        Me.ComboBoxEdit44.Name = "ComboBoxEdit44"
        Me.ComboBoxEdit44.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit44.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit44.Size = New System.Drawing.Size(170, 20)
        Me.ComboBoxEdit44.StyleController = Me.LayoutControl6
        Me.ComboBoxEdit44.TabIndex = 18
        Me.ComboBoxEdit44.Tag = "2,29"
        '
        'ComboBoxEdit45
        '
        Me.ComboBoxEdit45.Location = New System.Drawing.Point(335, 110)
        Me.ComboBoxEdit45.Name = "ComboBoxEdit45"
        Me.ComboBoxEdit45.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit45.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit45.Size = New System.Drawing.Size(170, 20)
        Me.ComboBoxEdit45.StyleController = Me.LayoutControl6
        Me.ComboBoxEdit45.TabIndex = 17
        Me.ComboBoxEdit45.Tag = "10,155"
        '
        'ComboBoxEdit46
        '
        Me.ComboBoxEdit46.Location = New System.Drawing.Point(335, 86)
        Me.ComboBoxEdit46.Name = "ComboBoxEdit46"
        Me.ComboBoxEdit46.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit46.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit46.Size = New System.Drawing.Size(170, 20)
        Me.ComboBoxEdit46.StyleController = Me.LayoutControl6
        Me.ComboBoxEdit46.TabIndex = 16
        Me.ComboBoxEdit46.Tag = "10,154"
        '
        'TextEdit27
        '
        Me.TextEdit27.Location = New System.Drawing.Point(335, 62)
        Me.TextEdit27.Name = "TextEdit27"
        Me.TextEdit27.Size = New System.Drawing.Size(170, 20)
        Me.TextEdit27.StyleController = Me.LayoutControl6
        Me.TextEdit27.TabIndex = 15
        Me.TextEdit27.Tag = "10,41"
        '
        'TextEdit28
        '
        Me.TextEdit28.Location = New System.Drawing.Point(335, 38)
        Me.TextEdit28.Name = "TextEdit28"
        Me.TextEdit28.Size = New System.Drawing.Size(170, 20)
        Me.TextEdit28.StyleController = Me.LayoutControl6
        Me.TextEdit28.TabIndex = 14
        Me.TextEdit28.Tag = "10,156"
        '
        'TextEdit29
        '
        Me.TextEdit29.Location = New System.Drawing.Point(335, 398)
        Me.TextEdit29.Name = "TextEdit29"
        Me.TextEdit29.Size = New System.Drawing.Size(170, 20)
        Me.TextEdit29.StyleController = Me.LayoutControl6
        Me.TextEdit29.TabIndex = 13
        Me.TextEdit29.Tag = "2,9"
        '
        'TextEdit30
        '
        Me.TextEdit30.Location = New System.Drawing.Point(91, 230)
        Me.TextEdit30.Name = "TextEdit30"
        Me.TextEdit30.Size = New System.Drawing.Size(161, 20)
        Me.TextEdit30.StyleController = Me.LayoutControl6
        Me.TextEdit30.TabIndex = 12
        Me.TextEdit30.Tag = "2,10"
        '
        'TextEdit31
        '
        Me.TextEdit31.Location = New System.Drawing.Point(91, 206)
        Me.TextEdit31.Name = "TextEdit31"
        Me.TextEdit31.Size = New System.Drawing.Size(161, 20)
        Me.TextEdit31.StyleController = Me.LayoutControl6
        Me.TextEdit31.TabIndex = 11
        Me.TextEdit31.Tag = "2,13"
        '
        'TextEdit32
        '
        Me.TextEdit32.Location = New System.Drawing.Point(91, 182)
        Me.TextEdit32.Name = "TextEdit32"
        Me.TextEdit32.Size = New System.Drawing.Size(161, 20)
        Me.TextEdit32.StyleController = Me.LayoutControl6
        Me.TextEdit32.TabIndex = 10
        Me.TextEdit32.Tag = "2,8"
        '
        'TextEdit33
        '
        Me.TextEdit33.Location = New System.Drawing.Point(91, 158)
        Me.TextEdit33.Name = "TextEdit33"
        Me.TextEdit33.Size = New System.Drawing.Size(161, 20)
        Me.TextEdit33.StyleController = Me.LayoutControl6
        Me.TextEdit33.TabIndex = 9
        Me.TextEdit33.Tag = "2,12"
        '
        'TextEdit34
        '
        Me.TextEdit34.Location = New System.Drawing.Point(91, 134)
        Me.TextEdit34.Name = "TextEdit34"
        Me.TextEdit34.Size = New System.Drawing.Size(161, 20)
        Me.TextEdit34.StyleController = Me.LayoutControl6
        Me.TextEdit34.TabIndex = 8
        Me.TextEdit34.Tag = "2,21"
        '
        'TextEdit35
        '
        Me.TextEdit35.Location = New System.Drawing.Point(91, 86)
        Me.TextEdit35.Name = "TextEdit35"
        Me.TextEdit35.Size = New System.Drawing.Size(161, 20)
        Me.TextEdit35.StyleController = Me.LayoutControl6
        Me.TextEdit35.TabIndex = 7
        Me.TextEdit35.Tag = "2,25"
        '
        'TextEdit36
        '
        Me.TextEdit36.Location = New System.Drawing.Point(91, 62)
        Me.TextEdit36.Name = "TextEdit36"
        Me.TextEdit36.Size = New System.Drawing.Size(161, 20)
        Me.TextEdit36.StyleController = Me.LayoutControl6
        Me.TextEdit36.TabIndex = 6
        Me.TextEdit36.Tag = "2,20"
        '
        'TextEdit37
        '
        Me.TextEdit37.Location = New System.Drawing.Point(91, 38)
        Me.TextEdit37.Name = "TextEdit37"
        Me.TextEdit37.Size = New System.Drawing.Size(161, 20)
        Me.TextEdit37.StyleController = Me.LayoutControl6
        Me.TextEdit37.TabIndex = 5
        Me.TextEdit37.Tag = "2,24"
        '
        'TextEdit38
        '
        Me.TextEdit38.Location = New System.Drawing.Point(91, 110)
        Me.TextEdit38.Name = "TextEdit38"
        Me.TextEdit38.Size = New System.Drawing.Size(161, 20)
        Me.TextEdit38.StyleController = Me.LayoutControl6
        Me.TextEdit38.TabIndex = 4
        Me.TextEdit38.Tag = "2,22"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Enabled = False
        Me.SimpleButton6.Location = New System.Drawing.Point(172, 12)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(80, 22)
        Me.SimpleButton6.StyleController = Me.LayoutControl6
        Me.SimpleButton6.TabIndex = 16
        Me.SimpleButton6.Tag = "3"
        Me.SimpleButton6.Text = "Write"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Enabled = False
        Me.SimpleButton7.Location = New System.Drawing.Point(97, 12)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(71, 22)
        Me.SimpleButton7.StyleController = Me.LayoutControl6
        Me.SimpleButton7.TabIndex = 12
        Me.SimpleButton7.Tag = "3"
        Me.SimpleButton7.Text = "Read"
        '
        'LayoutControlGroup12
        '
        Me.LayoutControlGroup12.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup12.GroupBordersVisible = False
        Me.LayoutControlGroup12.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem76, Me.LayoutControlItem77, Me.LayoutControlItem78, Me.LayoutControlItem79, Me.LayoutControlItem80, Me.LayoutControlItem81, Me.LayoutControlItem82, Me.LayoutControlItem83, Me.LayoutControlItem84, Me.LayoutControlItem85, Me.LayoutControlItem86, Me.LayoutControlItem87, Me.LayoutControlItem88, Me.LayoutControlItem89, Me.LayoutControlItem90, Me.LayoutControlItem91, Me.LayoutControlItem92, Me.LayoutControlItem93, Me.LayoutControlItem94, Me.LayoutControlItem95, Me.LayoutControlItem96, Me.LayoutControlItem97, Me.LayoutControlItem98, Me.LayoutControlItem99, Me.LayoutControlGroup13, Me.EmptySpaceItem15, Me.EmptySpaceItem16, Me.LayoutControlItem103, Me.LayoutControlItem104, Me.LayoutControlItem105, Me.EmptySpaceItem17, Me.EmptySpaceItem18})
        Me.LayoutControlGroup12.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup12.Name = "Root"
        Me.LayoutControlGroup12.Size = New System.Drawing.Size(517, 544)
        Me.LayoutControlGroup12.TextVisible = False
        '
        'LayoutControlItem76
        '
        Me.LayoutControlItem76.Control = Me.TextEdit38
        Me.LayoutControlItem76.Location = New System.Drawing.Point(0, 98)
        Me.LayoutControlItem76.Name = "LCIFwdCompR"
        Me.LayoutControlItem76.Size = New System.Drawing.Size(244, 24)
        Me.LayoutControlItem76.Text = "Fwd Comp(R):"
        Me.LayoutControlItem76.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem77
        '
        Me.LayoutControlItem77.Control = Me.TextEdit37
        Me.LayoutControlItem77.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem77.Name = "LCIFwdVolts"
        Me.LayoutControlItem77.Size = New System.Drawing.Size(244, 24)
        Me.LayoutControlItem77.Text = "Fwd Volts:"
        Me.LayoutControlItem77.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem78
        '
        Me.LayoutControlItem78.Control = Me.TextEdit36
        Me.LayoutControlItem78.CustomizationFormText = "Fwd BW:"
        Me.LayoutControlItem78.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem78.Name = "LCIFwdBW"
        Me.LayoutControlItem78.Size = New System.Drawing.Size(244, 24)
        Me.LayoutControlItem78.Text = "Fwd BW:"
        Me.LayoutControlItem78.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem79
        '
        Me.LayoutControlItem79.Control = Me.TextEdit35
        Me.LayoutControlItem79.Location = New System.Drawing.Point(0, 74)
        Me.LayoutControlItem79.Name = "LCIFwdDelay"
        Me.LayoutControlItem79.Size = New System.Drawing.Size(244, 24)
        Me.LayoutControlItem79.Text = "Fwd Delay:"
        Me.LayoutControlItem79.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem80
        '
        Me.LayoutControlItem80.Control = Me.TextEdit34
        Me.LayoutControlItem80.Location = New System.Drawing.Point(0, 122)
        Me.LayoutControlItem80.Name = "LCIFwdCompX"
        Me.LayoutControlItem80.Size = New System.Drawing.Size(244, 24)
        Me.LayoutControlItem80.Text = "Fwd Comp(X):"
        Me.LayoutControlItem80.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem81
        '
        Me.LayoutControlItem81.Control = Me.TextEdit33
        Me.LayoutControlItem81.Location = New System.Drawing.Point(0, 146)
        Me.LayoutControlItem81.Name = "LCIRevVolts"
        Me.LayoutControlItem81.Size = New System.Drawing.Size(244, 24)
        Me.LayoutControlItem81.Text = "Rev Volts:"
        Me.LayoutControlItem81.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem82
        '
        Me.LayoutControlItem82.Control = Me.TextEdit32
        Me.LayoutControlItem82.Location = New System.Drawing.Point(0, 170)
        Me.LayoutControlItem82.Name = "LCIRevBW"
        Me.LayoutControlItem82.Size = New System.Drawing.Size(244, 24)
        Me.LayoutControlItem82.Text = "Rew BW:"
        Me.LayoutControlItem82.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem83
        '
        Me.LayoutControlItem83.Control = Me.TextEdit31
        Me.LayoutControlItem83.Location = New System.Drawing.Point(0, 194)
        Me.LayoutControlItem83.Name = "LCIRevDelay"
        Me.LayoutControlItem83.Size = New System.Drawing.Size(244, 24)
        Me.LayoutControlItem83.Text = "Rev Delay:"
        Me.LayoutControlItem83.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem84
        '
        Me.LayoutControlItem84.Control = Me.TextEdit30
        Me.LayoutControlItem84.Location = New System.Drawing.Point(0, 218)
        Me.LayoutControlItem84.Name = "LCIRevCompR"
        Me.LayoutControlItem84.Size = New System.Drawing.Size(244, 24)
        Me.LayoutControlItem84.Text = "Rev Comp(R):"
        Me.LayoutControlItem84.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem85
        '
        Me.LayoutControlItem85.Control = Me.TextEdit28
        Me.LayoutControlItem85.Location = New System.Drawing.Point(244, 26)
        Me.LayoutControlItem85.Name = "LCIAltDelay"
        Me.LayoutControlItem85.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem85.Text = "Alt Delay:"
        Me.LayoutControlItem85.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem86
        '
        Me.LayoutControlItem86.Control = Me.TextEdit27
        Me.LayoutControlItem86.Location = New System.Drawing.Point(244, 50)
        Me.LayoutControlItem86.Name = "LCIVRCStat"
        Me.LayoutControlItem86.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem86.Text = "VRC Stat:"
        Me.LayoutControlItem86.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem87
        '
        Me.LayoutControlItem87.Control = Me.ComboBoxEdit46
        Me.LayoutControlItem87.Location = New System.Drawing.Point(244, 74)
        Me.LayoutControlItem87.Name = "LCIVRC1In"
        Me.LayoutControlItem87.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem87.Text = "VRC1 In:"
        Me.LayoutControlItem87.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem88
        '
        Me.LayoutControlItem88.Control = Me.ComboBoxEdit45
        Me.LayoutControlItem88.Location = New System.Drawing.Point(244, 98)
        Me.LayoutControlItem88.Name = "LCIVRC2In"
        Me.LayoutControlItem88.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem88.Text = "VRC2 In:"
        Me.LayoutControlItem88.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem89
        '
        Me.LayoutControlItem89.Control = Me.ComboBoxEdit44
        Me.LayoutControlItem89.Location = New System.Drawing.Point(244, 122)
        Me.LayoutControlItem89.Name = "LCIVRCMode"
        Me.LayoutControlItem89.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem89.Text = "VRC Mode:"
        Me.LayoutControlItem89.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem90
        '
        Me.LayoutControlItem90.Control = Me.TextEdit26
        Me.LayoutControlItem90.Location = New System.Drawing.Point(244, 146)
        Me.LayoutControlItem90.Name = "LCILocalVRCP"
        Me.LayoutControlItem90.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem90.Text = "Local VRC %:"
        Me.LayoutControlItem90.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem91
        '
        Me.LayoutControlItem91.Control = Me.TextEdit25
        Me.LayoutControlItem91.Location = New System.Drawing.Point(244, 170)
        Me.LayoutControlItem91.Name = "LCIVrcStage1"
        Me.LayoutControlItem91.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem91.Text = "VRC Stage 1:"
        Me.LayoutControlItem91.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem92
        '
        Me.LayoutControlItem92.Control = Me.TextEdit24
        Me.LayoutControlItem92.Location = New System.Drawing.Point(244, 194)
        Me.LayoutControlItem92.Name = "LCIVRCStage2"
        Me.LayoutControlItem92.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem92.Text = "VRC Stage 2:"
        Me.LayoutControlItem92.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem93
        '
        Me.LayoutControlItem93.Control = Me.TextEdit23
        Me.LayoutControlItem93.Location = New System.Drawing.Point(244, 218)
        Me.LayoutControlItem93.Name = "LCIVRCStage3"
        Me.LayoutControlItem93.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem93.Text = "VRC Stage 3:"
        Me.LayoutControlItem93.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem94
        '
        Me.LayoutControlItem94.Control = Me.ComboBoxEdit43
        Me.LayoutControlItem94.Location = New System.Drawing.Point(244, 242)
        Me.LayoutControlItem94.Name = "LCIVRCRemote"
        Me.LayoutControlItem94.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem94.Text = "VRC Remote:"
        Me.LayoutControlItem94.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem95
        '
        Me.LayoutControlItem95.Control = Me.TextEdit22
        Me.LayoutControlItem95.Location = New System.Drawing.Point(244, 266)
        Me.LayoutControlItem95.Name = "LCIMJ3AVRCP"
        Me.LayoutControlItem95.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem95.Text = "MJ3A VRC%:"
        Me.LayoutControlItem95.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem96
        '
        Me.LayoutControlItem96.Control = Me.TextEdit21
        Me.LayoutControlItem96.Location = New System.Drawing.Point(244, 290)
        Me.LayoutControlItem96.Name = "LCIAutoVRCSet1"
        Me.LayoutControlItem96.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem96.Text = "AUTOVRC set1:"
        Me.LayoutControlItem96.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem97
        '
        Me.LayoutControlItem97.Control = Me.TextEdit20
        Me.LayoutControlItem97.Location = New System.Drawing.Point(244, 314)
        Me.LayoutControlItem97.Name = "LCIAutoVRCSet2"
        Me.LayoutControlItem97.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem97.Text = "AUTOVRC set2:"
        Me.LayoutControlItem97.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem98
        '
        Me.LayoutControlItem98.Control = Me.TextEdit19
        Me.LayoutControlItem98.Location = New System.Drawing.Point(244, 338)
        Me.LayoutControlItem98.Name = "LCIAutoVRC1PI"
        Me.LayoutControlItem98.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem98.Text = "AUTOVRC1 %I:"
        Me.LayoutControlItem98.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem99
        '
        Me.LayoutControlItem99.Control = Me.TextEdit16
        Me.LayoutControlItem99.Location = New System.Drawing.Point(244, 362)
        Me.LayoutControlItem99.Name = "LCIAutoVRC2PI"
        Me.LayoutControlItem99.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem99.Text = "AUTOVRC2 %I:"
        Me.LayoutControlItem99.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlGroup13
        '
        Me.LayoutControlGroup13.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem100, Me.LayoutControlItem101, Me.LayoutControlItem102})
        Me.LayoutControlGroup13.Location = New System.Drawing.Point(244, 410)
        Me.LayoutControlGroup13.Name = "LCIGroupVLC"
        Me.LayoutControlGroup13.Size = New System.Drawing.Size(253, 114)
        Me.LayoutControlGroup13.Text = " "
        '
        'LayoutControlItem100
        '
        Me.LayoutControlItem100.Control = Me.TextEdit17
        Me.LayoutControlItem100.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem100.Name = "LCIVLCLower"
        Me.LayoutControlItem100.Size = New System.Drawing.Size(229, 24)
        Me.LayoutControlItem100.Text = "VLC Lower:"
        Me.LayoutControlItem100.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem101
        '
        Me.LayoutControlItem101.Control = Me.TextEdit18
        Me.LayoutControlItem101.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem101.Name = "LCIVLCUpper"
        Me.LayoutControlItem101.Size = New System.Drawing.Size(229, 24)
        Me.LayoutControlItem101.Text = "VLC Upper:"
        Me.LayoutControlItem101.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutControlItem102
        '
        Me.LayoutControlItem102.Control = Me.ComboBoxEdit42
        Me.LayoutControlItem102.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem102.Name = "LCIVLCEnable"
        Me.LayoutControlItem102.Size = New System.Drawing.Size(229, 24)
        Me.LayoutControlItem102.Text = "VLC Enable:"
        Me.LayoutControlItem102.TextSize = New System.Drawing.Size(76, 13)
        '
        'EmptySpaceItem15
        '
        Me.EmptySpaceItem15.AllowHotTrack = False
        Me.EmptySpaceItem15.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem15.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem15.Size = New System.Drawing.Size(87, 26)
        Me.EmptySpaceItem15.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem16
        '
        Me.EmptySpaceItem16.AllowHotTrack = False
        Me.EmptySpaceItem16.Location = New System.Drawing.Point(244, 0)
        Me.EmptySpaceItem16.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem16.Size = New System.Drawing.Size(253, 26)
        Me.EmptySpaceItem16.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem103
        '
        Me.LayoutControlItem103.Control = Me.SimpleButton7
        Me.LayoutControlItem103.CustomizationFormText = "LayoutControlItemRead"
        Me.LayoutControlItem103.Location = New System.Drawing.Point(87, 0)
        Me.LayoutControlItem103.Name = "LayoutControlItem4"
        Me.LayoutControlItem103.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 2)
        Me.LayoutControlItem103.Size = New System.Drawing.Size(73, 26)
        Me.LayoutControlItem103.Text = "LayoutControlItemRead"
        Me.LayoutControlItem103.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem103.TextVisible = False
        '
        'LayoutControlItem104
        '
        Me.LayoutControlItem104.Control = Me.SimpleButton6
        Me.LayoutControlItem104.CustomizationFormText = "LayoutControlItemWrite"
        Me.LayoutControlItem104.Location = New System.Drawing.Point(160, 0)
        Me.LayoutControlItem104.Name = "LayoutControlItem3"
        Me.LayoutControlItem104.Size = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem104.Text = "LayoutControlItemWrite"
        Me.LayoutControlItem104.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem104.TextVisible = False
        '
        'LayoutControlItem105
        '
        Me.LayoutControlItem105.Control = Me.TextEdit29
        Me.LayoutControlItem105.Location = New System.Drawing.Point(244, 386)
        Me.LayoutControlItem105.Name = "LCIRevCompX"
        Me.LayoutControlItem105.Size = New System.Drawing.Size(253, 24)
        Me.LayoutControlItem105.Text = "Rev Comp(X):"
        Me.LayoutControlItem105.TextSize = New System.Drawing.Size(76, 13)
        '
        'EmptySpaceItem17
        '
        Me.EmptySpaceItem17.AllowHotTrack = False
        Me.EmptySpaceItem17.Location = New System.Drawing.Point(0, 242)
        Me.EmptySpaceItem17.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem17.Size = New System.Drawing.Size(244, 168)
        Me.EmptySpaceItem17.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem18
        '
        Me.EmptySpaceItem18.AllowHotTrack = False
        Me.EmptySpaceItem18.Location = New System.Drawing.Point(0, 410)
        Me.EmptySpaceItem18.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem18.Size = New System.Drawing.Size(244, 114)
        Me.EmptySpaceItem18.TextSize = New System.Drawing.Size(0, 0)
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.LayoutControl7)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(532, 542)
        Me.GroupControl6.TabIndex = 0
        Me.GroupControl6.Text = "Communications"
        '
        'LayoutControl7
        '
        Me.LayoutControl7.Controls.Add(Me.ComboBoxEdit47)
        Me.LayoutControl7.Controls.Add(Me.TextEdit39)
        Me.LayoutControl7.Controls.Add(Me.ComboBoxEdit48)
        Me.LayoutControl7.Controls.Add(Me.TextEdit40)
        Me.LayoutControl7.Controls.Add(Me.TextEdit41)
        Me.LayoutControl7.Controls.Add(Me.TextEdit42)
        Me.LayoutControl7.Controls.Add(Me.TextEdit43)
        Me.LayoutControl7.Controls.Add(Me.TextEdit44)
        Me.LayoutControl7.Controls.Add(Me.TextEdit45)
        Me.LayoutControl7.Controls.Add(Me.TextEdit46)
        Me.LayoutControl7.Controls.Add(Me.ComboBoxEdit49)
        Me.LayoutControl7.Controls.Add(Me.TextEdit47)
        Me.LayoutControl7.Controls.Add(Me.TextEdit48)
        Me.LayoutControl7.Controls.Add(Me.TextBox1)
        Me.LayoutControl7.Controls.Add(Me.ComboBoxEdit50)
        Me.LayoutControl7.Controls.Add(Me.ComboBoxEdit51)
        Me.LayoutControl7.Controls.Add(Me.ComboBoxEdit52)
        Me.LayoutControl7.Controls.Add(Me.TextEdit49)
        Me.LayoutControl7.Controls.Add(Me.ComboBoxEdit53)
        Me.LayoutControl7.Controls.Add(Me.ComboBoxEdit54)
        Me.LayoutControl7.Controls.Add(Me.TextEdit50)
        Me.LayoutControl7.Controls.Add(Me.TextEdit51)
        Me.LayoutControl7.Controls.Add(Me.TextEdit52)
        Me.LayoutControl7.Controls.Add(Me.ComboBoxEdit55)
        Me.LayoutControl7.Controls.Add(Me.ComboBoxEdit56)
        Me.LayoutControl7.Controls.Add(Me.ComboBoxEdit57)
        Me.LayoutControl7.Controls.Add(Me.TextEdit53)
        Me.LayoutControl7.Controls.Add(Me.ComboBoxEdit58)
        Me.LayoutControl7.Controls.Add(Me.ComboBoxEdit59)
        Me.LayoutControl7.Controls.Add(Me.ComboBoxEdit60)
        Me.LayoutControl7.Controls.Add(Me.SimpleButton8)
        Me.LayoutControl7.Controls.Add(Me.SimpleButton9)
        Me.LayoutControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl7.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl7.Name = "LayoutControl7"
        Me.LayoutControl7.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(1912, -8, 1936, 1096))
        Me.LayoutControl7.Root = Me.LayoutControlGroup14
        Me.LayoutControl7.Size = New System.Drawing.Size(528, 520)
        Me.LayoutControl7.TabIndex = 0
        Me.LayoutControl7.Text = "LayoutControl2"
        '
        'ComboBoxEdit47
        '
        Me.ComboBoxEdit47.Location = New System.Drawing.Point(93, 423)
        Me.ComboBoxEdit47.Name = "ComboBoxEdit47"
        Me.ComboBoxEdit47.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit47.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit47.Size = New System.Drawing.Size(163, 20)
        Me.ComboBoxEdit47.StyleController = Me.LayoutControl7
        Me.ComboBoxEdit47.TabIndex = 38
        Me.ComboBoxEdit47.Tag = "2,86"
        '
        'TextEdit39
        '
        Me.TextEdit39.Location = New System.Drawing.Point(341, 327)
        Me.TextEdit39.Name = "TextEdit39"
        Me.TextEdit39.Size = New System.Drawing.Size(175, 20)
        Me.TextEdit39.StyleController = Me.LayoutControl7
        Me.TextEdit39.TabIndex = 37
        Me.TextEdit39.Tag = "2,105"
        '
        'ComboBoxEdit48
        '
        Me.ComboBoxEdit48.Location = New System.Drawing.Point(341, 303)
        Me.ComboBoxEdit48.Name = "ComboBoxEdit48"
        Me.ComboBoxEdit48.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit48.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit48.Size = New System.Drawing.Size(175, 20)
        Me.ComboBoxEdit48.StyleController = Me.LayoutControl7
        Me.ComboBoxEdit48.TabIndex = 36
        Me.ComboBoxEdit48.Tag = "2,104"
        '
        'TextEdit40
        '
        Me.TextEdit40.Location = New System.Drawing.Point(341, 279)
        Me.TextEdit40.Name = "TextEdit40"
        Me.TextEdit40.Size = New System.Drawing.Size(175, 20)
        Me.TextEdit40.StyleController = Me.LayoutControl7
        Me.TextEdit40.TabIndex = 35
        Me.TextEdit40.Tag = "2,102"
        '
        'TextEdit41
        '
        Me.TextEdit41.Location = New System.Drawing.Point(341, 255)
        Me.TextEdit41.Name = "TextEdit41"
        Me.TextEdit41.Size = New System.Drawing.Size(175, 20)
        Me.TextEdit41.StyleController = Me.LayoutControl7
        Me.TextEdit41.TabIndex = 34
        Me.TextEdit41.Tag = "2,100"
        '
        'TextEdit42
        '
        Me.TextEdit42.Location = New System.Drawing.Point(341, 231)
        Me.TextEdit42.Name = "TextEdit42"
        Me.TextEdit42.Size = New System.Drawing.Size(175, 20)
        Me.TextEdit42.StyleController = Me.LayoutControl7
        Me.TextEdit42.TabIndex = 33
        Me.TextEdit42.Tag = "10,139"
        '
        'TextEdit43
        '
        Me.TextEdit43.EditValue = ""
        Me.TextEdit43.Location = New System.Drawing.Point(341, 207)
        Me.TextEdit43.Name = "TextEdit43"
        Me.TextEdit43.Size = New System.Drawing.Size(175, 20)
        Me.TextEdit43.StyleController = Me.LayoutControl7
        Me.TextEdit43.TabIndex = 32
        Me.TextEdit43.Tag = "2,95"
        '
        'TextEdit44
        '
        Me.TextEdit44.Location = New System.Drawing.Point(341, 183)
        Me.TextEdit44.Name = "TextEdit44"
        Me.TextEdit44.Size = New System.Drawing.Size(175, 20)
        Me.TextEdit44.StyleController = Me.LayoutControl7
        Me.TextEdit44.TabIndex = 31
        Me.TextEdit44.Tag = "2,92"
        '
        'TextEdit45
        '
        Me.TextEdit45.Location = New System.Drawing.Point(341, 159)
        Me.TextEdit45.Name = "TextEdit45"
        Me.TextEdit45.Size = New System.Drawing.Size(175, 20)
        Me.TextEdit45.StyleController = Me.LayoutControl7
        Me.TextEdit45.TabIndex = 30
        Me.TextEdit45.Tag = "2,90"
        '
        'TextEdit46
        '
        Me.TextEdit46.Location = New System.Drawing.Point(341, 135)
        Me.TextEdit46.Name = "TextEdit46"
        Me.TextEdit46.Properties.Mask.EditMask = "(([0-1]?[0-9]{1,2}\.)|(2[0-4][0-9]\.)|(25[0-5]\.)){3}(([0-1]?[0-9]{1,2})|(2[0-4][" & _
    "0-9])|(25[0-5]))"
        Me.TextEdit46.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TextEdit46.Size = New System.Drawing.Size(175, 20)
        Me.TextEdit46.StyleController = Me.LayoutControl7
        Me.TextEdit46.TabIndex = 29
        Me.TextEdit46.Tag = "2,88"
        '
        'ComboBoxEdit49
        '
        Me.ComboBoxEdit49.Location = New System.Drawing.Point(341, 111)
        Me.ComboBoxEdit49.Name = "ComboBoxEdit49"
        Me.ComboBoxEdit49.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit49.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit49.Size = New System.Drawing.Size(175, 20)
        Me.ComboBoxEdit49.StyleController = Me.LayoutControl7
        Me.ComboBoxEdit49.TabIndex = 28
        Me.ComboBoxEdit49.Tag = "2,85"
        '
        'TextEdit47
        '
        Me.TextEdit47.Location = New System.Drawing.Point(341, 87)
        Me.TextEdit47.Name = "TextEdit47"
        Me.TextEdit47.Size = New System.Drawing.Size(175, 20)
        Me.TextEdit47.StyleController = Me.LayoutControl7
        Me.TextEdit47.TabIndex = 27
        Me.TextEdit47.Tag = "2,84"
        '
        'TextEdit48
        '
        Me.TextEdit48.Location = New System.Drawing.Point(341, 63)
        Me.TextEdit48.Name = "TextEdit48"
        Me.TextEdit48.Size = New System.Drawing.Size(175, 20)
        Me.TextEdit48.StyleController = Me.LayoutControl7
        Me.TextEdit48.TabIndex = 26
        Me.TextEdit48.Tag = "2,83"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(341, 38)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(175, 20)
        Me.TextBox1.StyleController = Me.LayoutControl7
        Me.TextBox1.TabIndex = 25
        Me.TextBox1.Tag = "2,82"
        '
        'ComboBoxEdit50
        '
        Me.ComboBoxEdit50.Location = New System.Drawing.Point(93, 399)
        Me.ComboBoxEdit50.Name = "ComboBoxEdit50"
        Me.ComboBoxEdit50.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit50.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit50.Size = New System.Drawing.Size(163, 20)
        Me.ComboBoxEdit50.StyleController = Me.LayoutControl7
        Me.ComboBoxEdit50.TabIndex = 24
        Me.ComboBoxEdit50.Tag = "10,201"
        '
        'ComboBoxEdit51
        '
        Me.ComboBoxEdit51.Location = New System.Drawing.Point(93, 375)
        Me.ComboBoxEdit51.Name = "ComboBoxEdit51"
        Me.ComboBoxEdit51.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit51.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit51.Size = New System.Drawing.Size(163, 20)
        Me.ComboBoxEdit51.StyleController = Me.LayoutControl7
        Me.ComboBoxEdit51.TabIndex = 23
        Me.ComboBoxEdit51.Tag = "10,159"
        '
        'ComboBoxEdit52
        '
        Me.ComboBoxEdit52.Location = New System.Drawing.Point(93, 351)
        Me.ComboBoxEdit52.Name = "ComboBoxEdit52"
        Me.ComboBoxEdit52.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit52.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit52.Size = New System.Drawing.Size(163, 20)
        Me.ComboBoxEdit52.StyleController = Me.LayoutControl7
        Me.ComboBoxEdit52.TabIndex = 22
        Me.ComboBoxEdit52.Tag = "2,81"
    End Sub

End Class
