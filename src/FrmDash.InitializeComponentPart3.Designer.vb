Partial Class FrmDash
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        'LayoutControl4
        '
        Me.LayoutControl4.Controls.Add(Me.LabelControl6)
        Me.LayoutControl4.Controls.Add(Me.ComboBoxEdit13)
        Me.LayoutControl4.Controls.Add(Me.ComboBoxEdit14)
        Me.LayoutControl4.Controls.Add(Me.ComboBoxEdit15)
        Me.LayoutControl4.Controls.Add(Me.ComboBoxEdit16)
        Me.LayoutControl4.Controls.Add(Me.ComboBoxEdit17)
        Me.LayoutControl4.Controls.Add(Me.ComboBoxEdit18)
        Me.LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl4.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.Root = Me.LayoutControlGroup8
        Me.LayoutControl4.Size = New System.Drawing.Size(301, 520)
        Me.LayoutControl4.TabIndex = 0
        Me.LayoutControl4.Text = "LayoutControl1"

        'SimpleButton1
        '
        Me.SimpleButton1.Enabled = False
        Me.SimpleButton1.Location = New System.Drawing.Point(91, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 22)
        Me.SimpleButton1.StyleController = Me.LayoutControl4
        Me.SimpleButton1.TabIndex = 12
        Me.SimpleButton1.Tag = "1"
        Me.SimpleButton1.Text = "Read"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Enabled = False
        Me.SimpleButton2.Location = New System.Drawing.Point(170, 12)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(75, 22)
        Me.SimpleButton2.StyleController = Me.LayoutControl4
        Me.SimpleButton2.TabIndex = 16
        Me.SimpleButton2.Tag = "1"
        Me.SimpleButton2.Text = "Write"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {50, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(77, 308)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit1.Properties.IsFloatValue = False
        Me.SpinEdit1.Properties.Mask.EditMask = "N00"
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {7200, 0, 0, 0})
        Me.SpinEdit1.Properties.MinValue = New Decimal(New Integer() {50, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(75, 20)
        Me.SpinEdit1.StyleController = Me.LayoutControl4
        Me.SpinEdit1.TabIndex = 33
        Me.SpinEdit1.Tag = "2,2"
        '
        'SpinEdit2
        '
        Me.SpinEdit2.EditValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SpinEdit2.Location = New System.Drawing.Point(77, 268)
        Me.SpinEdit2.Name = "SpinEdit2"
        Me.SpinEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit2.Properties.IsFloatValue = False
        Me.SpinEdit2.Properties.Mask.EditMask = "N00"
        Me.SpinEdit2.Properties.MaxValue = New Decimal(New Integer() {40000, 0, 0, 0})
        Me.SpinEdit2.Properties.MinValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SpinEdit2.Size = New System.Drawing.Size(75, 20)
        Me.SpinEdit2.StyleController = Me.LayoutControl4
        Me.SpinEdit2.TabIndex = 32
        Me.SpinEdit2.Tag = "10,7"
        '
        'SpinEdit3
        '
        Me.SpinEdit3.EditValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SpinEdit3.Location = New System.Drawing.Point(77, 228)
        Me.SpinEdit3.Name = "SpinEdit3"
        Me.SpinEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit3.Properties.IsFloatValue = False
        Me.SpinEdit3.Properties.Mask.EditMask = "N00"
        Me.SpinEdit3.Properties.MaxValue = New Decimal(New Integer() {40000, 0, 0, 0})
        Me.SpinEdit3.Properties.MinValue = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.SpinEdit3.Size = New System.Drawing.Size(75, 20)
        Me.SpinEdit3.StyleController = Me.LayoutControl4
        Me.SpinEdit3.TabIndex = 31
        Me.SpinEdit3.Tag = "10,5"
        '
        'SpinEdit4
        '
        Me.SpinEdit4.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit4.Location = New System.Drawing.Point(164, 308)
        Me.SpinEdit4.Name = "SpinEdit4"
        Me.SpinEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit4.Properties.IsFloatValue = False
        Me.SpinEdit4.Properties.Mask.EditMask = "N00"
        Me.SpinEdit4.Properties.MaxValue = New Decimal(New Integer() {95, 0, 0, 0})
        Me.SpinEdit4.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit4.Size = New System.Drawing.Size(75, 20)
        Me.SpinEdit4.StyleController = Me.LayoutControl4
        Me.SpinEdit4.TabIndex = 30
        Me.SpinEdit4.Tag = "10,9"
        '
        'SpinEdit5
        '
        Me.SpinEdit5.EditValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEdit5.Location = New System.Drawing.Point(164, 268)
        Me.SpinEdit5.Name = "SpinEdit5"
        Me.SpinEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit5.Properties.IsFloatValue = False
        Me.SpinEdit5.Properties.Mask.EditMask = "n00"
        Me.SpinEdit5.Properties.MaxValue = New Decimal(New Integer() {150, 0, 0, 0})
        Me.SpinEdit5.Properties.MinValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEdit5.Size = New System.Drawing.Size(75, 20)
        Me.SpinEdit5.StyleController = Me.LayoutControl4
        Me.SpinEdit5.TabIndex = 29
        Me.SpinEdit5.Tag = "10,8"
        '
        'SpinEdit6
        '
        Me.SpinEdit6.EditValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEdit6.Location = New System.Drawing.Point(164, 228)
        Me.SpinEdit6.Name = "SpinEdit6"
        Me.SpinEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit6.Properties.IsFloatValue = False
        Me.SpinEdit6.Properties.Mask.EditMask = "n00"
        Me.SpinEdit6.Properties.MaxValue = New Decimal(New Integer() {150, 0, 0, 0})
        Me.SpinEdit6.Properties.MinValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEdit6.Size = New System.Drawing.Size(75, 20)
        Me.SpinEdit6.StyleController = Me.LayoutControl4
        Me.SpinEdit6.TabIndex = 28
        Me.SpinEdit6.Tag = "10,6"
        '
        'ComboBoxEdit6
        '
        Me.ComboBoxEdit6.Location = New System.Drawing.Point(87, 392)
        Me.ComboBoxEdit6.Name = "ComboBoxEdit6"
        Me.ComboBoxEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit6.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit6.Size = New System.Drawing.Size(164, 20)
        Me.ComboBoxEdit6.StyleController = Me.LayoutControl4
        Me.ComboBoxEdit6.TabIndex = 27
        Me.ComboBoxEdit6.Tag = "10,64"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(87, 488)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(164, 20)
        Me.TextEdit1.StyleController = Me.LayoutControl4
        Me.TextEdit1.TabIndex = 26
        Me.TextEdit1.Tag = "10,32"
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(87, 464)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Size = New System.Drawing.Size(164, 20)
        Me.TextEdit2.StyleController = Me.LayoutControl4
        Me.TextEdit2.TabIndex = 25
        Me.TextEdit2.Tag = "10,31"
        '
        'TextEdit3
        '
        Me.TextEdit3.Location = New System.Drawing.Point(87, 440)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Size = New System.Drawing.Size(164, 20)
        Me.TextEdit3.StyleController = Me.LayoutControl4
        Me.TextEdit3.TabIndex = 24
        Me.TextEdit3.Tag = "10,30"
        '
        'TextEdit4
        '
        Me.TextEdit4.Location = New System.Drawing.Point(87, 416)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Size = New System.Drawing.Size(164, 20)
        Me.TextEdit4.StyleController = Me.LayoutControl4
        Me.TextEdit4.TabIndex = 23
        Me.TextEdit4.Tag = "10,190"
        '
        'ComboBoxEdit12
        '
        Me.ComboBoxEdit12.Location = New System.Drawing.Point(87, 368)
        Me.ComboBoxEdit12.Name = "ComboBoxEdit12"
        Me.ComboBoxEdit12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit12.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit12.Size = New System.Drawing.Size(164, 20)
        Me.ComboBoxEdit12.StyleController = Me.LayoutControl4
        Me.ComboBoxEdit12.TabIndex = 21
        Me.ComboBoxEdit12.Tag = "2,11"
        '
        'TextEdit5
        '
        Me.TextEdit5.Location = New System.Drawing.Point(87, 344)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Size = New System.Drawing.Size(164, 20)
        Me.TextEdit5.StyleController = Me.LayoutControl4
        Me.TextEdit5.TabIndex = 19
        Me.TextEdit5.Tag = "10,122"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(24, 292)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl4.StyleController = Me.LayoutControl4
        Me.LabelControl4.TabIndex = 18
        Me.LabelControl4.Text = "CT Ratio"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(24, 252)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl5.StyleController = Me.LayoutControl4
        Me.LabelControl5.TabIndex = PACKED_MONTH_MASK
        Me.LabelControl5.Text = "P2 PT:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(24, 212)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl6.StyleController = Me.LayoutControl4
        Me.LabelControl6.TabIndex = 12
        Me.LabelControl6.Text = "U2 PT:"
        '
        'ComboBoxEdit13
        '
        Me.ComboBoxEdit13.Location = New System.Drawing.Point(87, 158)
        Me.ComboBoxEdit13.Name = "ComboBoxEdit13"
        Me.ComboBoxEdit13.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit13.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit13.Size = New System.Drawing.Size(164, 20)
        Me.ComboBoxEdit13.StyleController = Me.LayoutControl4
        Me.ComboBoxEdit13.TabIndex = 9
        Me.ComboBoxEdit13.Tag = "10,160"
        '
        'ComboBoxEdit14
        '
        Me.ComboBoxEdit14.Location = New System.Drawing.Point(87, 134)
        Me.ComboBoxEdit14.Name = "ComboBoxEdit14"
        Me.ComboBoxEdit14.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit14.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit14.Size = New System.Drawing.Size(164, 20)
        Me.ComboBoxEdit14.StyleController = Me.LayoutControl4
        Me.ComboBoxEdit14.TabIndex = 8
        Me.ComboBoxEdit14.Tag = "10,2"
        '
        'ComboBoxEdit15
        '
        Me.ComboBoxEdit15.Location = New System.Drawing.Point(87, 110)
        Me.ComboBoxEdit15.Name = "ComboBoxEdit15"
        Me.ComboBoxEdit15.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit15.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit15.Size = New System.Drawing.Size(164, 20)
        Me.ComboBoxEdit15.StyleController = Me.LayoutControl4
        Me.ComboBoxEdit15.TabIndex = 7
        Me.ComboBoxEdit15.Tag = "10,153"
        '
        'ComboBoxEdit16
        '
        Me.ComboBoxEdit16.Location = New System.Drawing.Point(87, 86)
        Me.ComboBoxEdit16.Name = "ComboBoxEdit16"
        Me.ComboBoxEdit16.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit16.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit16.Size = New System.Drawing.Size(164, 20)
        Me.ComboBoxEdit16.StyleController = Me.LayoutControl4
        Me.ComboBoxEdit16.TabIndex = 6
        Me.ComboBoxEdit16.Tag = "2,19"
        '
        'ComboBoxEdit17
        '
        Me.ComboBoxEdit17.Location = New System.Drawing.Point(87, 62)
        Me.ComboBoxEdit17.Name = "ComboBoxEdit17"
        Me.ComboBoxEdit17.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit17.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit17.Size = New System.Drawing.Size(164, 20)
        Me.ComboBoxEdit17.StyleController = Me.LayoutControl4
        Me.ComboBoxEdit17.TabIndex = 5
        Me.ComboBoxEdit17.Tag = "10,1"
        '
        'ComboBoxEdit18
        '
        Me.ComboBoxEdit18.Location = New System.Drawing.Point(87, 38)
        Me.ComboBoxEdit18.Name = "ComboBoxEdit18"
        Me.ComboBoxEdit18.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit18.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit18.Size = New System.Drawing.Size(164, 20)
        Me.ComboBoxEdit18.StyleController = Me.LayoutControl4
        Me.ComboBoxEdit18.TabIndex = 4
        Me.ComboBoxEdit18.Tag = "10,120"
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup8.GroupBordersVisible = False
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem16, Me.LayoutControlItem17, Me.LayoutControlItem18, Me.LayoutControlItem19, Me.LayoutControlItem20, Me.LayoutControlItem21, Me.LayoutControlItem22, Me.LayoutControlItem23, Me.LayoutControlItem24, Me.LayoutControlItem25, Me.LayoutControlItem26, Me.LayoutControlItem27, Me.LayoutControlItem28, Me.LayoutControlGroup9, Me.LayoutControlItem38, Me.LayoutControlItem39, Me.EmptySpaceItem12})
        Me.LayoutControlGroup8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup8.Name = "Root"
        Me.LayoutControlGroup8.Size = New System.Drawing.Size(301, 520)
        Me.LayoutControlGroup8.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.ComboBoxEdit18
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem16.Name = "LCITapChnger"
        Me.LayoutControlItem16.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LayoutControlItem16.Size = New System.Drawing.Size(281, 24)
        Me.LayoutControlItem16.Text = "Tap Changer:"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.ComboBoxEdit17
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem17.Name = "LCIConfigType"
        Me.LayoutControlItem17.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LayoutControlItem17.Size = New System.Drawing.Size(281, 24)
        Me.LayoutControlItem17.Text = "Type:"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.ComboBoxEdit16
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 74)
        Me.LayoutControlItem18.Name = "LCISystem"
        Me.LayoutControlItem18.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LayoutControlItem18.Size = New System.Drawing.Size(281, 24)
        Me.LayoutControlItem18.Text = "LCISystem:"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.ComboBoxEdit15
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 98)
        Me.LayoutControlItem19.Name = "LCIDeltaPower"
        Me.LayoutControlItem19.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LayoutControlItem19.Size = New System.Drawing.Size(281, 24)
        Me.LayoutControlItem19.Text = "Delta Power:"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.ComboBoxEdit14
        Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 122)
        Me.LayoutControlItem20.Name = "LCIUtilityPolarity"
        Me.LayoutControlItem20.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LayoutControlItem20.Size = New System.Drawing.Size(281, 24)
        Me.LayoutControlItem20.Text = "Utility Polarity:"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.ComboBoxEdit13
        Me.LayoutControlItem21.Location = New System.Drawing.Point(0, 146)
        Me.LayoutControlItem21.Name = "LCIVPrimaryMax"
        Me.LayoutControlItem21.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LayoutControlItem21.Size = New System.Drawing.Size(281, 24)
        Me.LayoutControlItem21.Text = "V Primary Max:"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.TextEdit5
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 332)
        Me.LayoutControlItem22.Name = "LCIIFullLoad"
        Me.LayoutControlItem22.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LayoutControlItem22.Size = New System.Drawing.Size(281, 24)
        Me.LayoutControlItem22.Text = "I Full Load:"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.ComboBoxEdit12
        Me.LayoutControlItem23.Location = New System.Drawing.Point(0, 356)
        Me.LayoutControlItem23.Name = "LCIPowerFlow"
        Me.LayoutControlItem23.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LayoutControlItem23.Size = New System.Drawing.Size(281, 24)
        Me.LayoutControlItem23.Text = "Power Flow:"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.TextEdit4
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 404)
        Me.LayoutControlItem24.Name = "LCINeutOvrun"
        Me.LayoutControlItem24.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LayoutControlItem24.Size = New System.Drawing.Size(281, 24)
        Me.LayoutControlItem24.Text = "NeutOvrun:"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.TextEdit3
        Me.LayoutControlItem25.Location = New System.Drawing.Point(0, 428)
        Me.LayoutControlItem25.Name = "LCIMemo1"
        Me.LayoutControlItem25.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LayoutControlItem25.Size = New System.Drawing.Size(281, 24)
        Me.LayoutControlItem25.Text = "Memo 1:"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.TextEdit2
        Me.LayoutControlItem26.Location = New System.Drawing.Point(0, 452)
        Me.LayoutControlItem26.Name = "LCIMemo2"
        Me.LayoutControlItem26.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LayoutControlItem26.Size = New System.Drawing.Size(281, 24)
        Me.LayoutControlItem26.Text = "Memo 2:"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.TextEdit1
        Me.LayoutControlItem27.Location = New System.Drawing.Point(0, 476)
        Me.LayoutControlItem27.Name = "LCIMemo3"
        Me.LayoutControlItem27.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LayoutControlItem27.Size = New System.Drawing.Size(281, 24)
        Me.LayoutControlItem27.Text = "Memo 3:"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.ComboBoxEdit6
        Me.LayoutControlItem28.Location = New System.Drawing.Point(0, 380)
        Me.LayoutControlItem28.Name = "LCIBasisVolts"
        Me.LayoutControlItem28.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LayoutControlItem28.Size = New System.Drawing.Size(281, 24)
        Me.LayoutControlItem28.Text = "Basis Volts:"
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlGroup9
        '
        Me.LayoutControlGroup9.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem29, Me.LayoutControlItem30, Me.LayoutControlItem31, Me.LayoutControlItem32, Me.LayoutControlItem33, Me.LayoutControlItem34, Me.LayoutControlItem35, Me.LayoutControlItem36, Me.LayoutControlItem37})
        Me.LayoutControlGroup9.Location = New System.Drawing.Point(0, 170)
        Me.LayoutControlGroup9.Name = "LCGIPrimSecond"
        Me.LayoutControlGroup9.Size = New System.Drawing.Size(281, 162)
        Me.LayoutControlGroup9.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LayoutControlGroup9.Text = "Primary Secondary"
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.LabelControl4
        Me.LayoutControlItem29.Location = New System.Drawing.Point(0, 80)
        Me.LayoutControlItem29.Name = "LCICTRatioDisp"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(45, 40)
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem29.TextVisible = False
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.Control = Me.LabelControl5
        Me.LayoutControlItem30.Location = New System.Drawing.Point(0, 40)
        Me.LayoutControlItem30.Name = "LCIP2PTDisp"
        Me.LayoutControlItem30.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 12, 2, 2)
        Me.LayoutControlItem30.Size = New System.Drawing.Size(45, 40)
        Me.LayoutControlItem30.Text = "P2 PT:"
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem30.TextVisible = False
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Control = Me.LabelControl6
        Me.LayoutControlItem31.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem31.Name = "LCIU2PTDisp"
        Me.LayoutControlItem31.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 11, 2, 2)
        Me.LayoutControlItem31.Size = New System.Drawing.Size(45, 40)
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem31.TextVisible = False
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Control = Me.SpinEdit6
        Me.LayoutControlItem32.Location = New System.Drawing.Point(132, 0)
        Me.LayoutControlItem32.Name = "SIU2PTSecondary"
        Me.LayoutControlItem32.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.LayoutControlItem32.Size = New System.Drawing.Size(87, 40)
        Me.LayoutControlItem32.Tag = ""
        Me.LayoutControlItem32.Text = "Secondary:"
        Me.LayoutControlItem32.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Control = Me.SpinEdit5
        Me.LayoutControlItem33.Location = New System.Drawing.Point(132, 40)
        Me.LayoutControlItem33.Name = "LCISecondaryP2PT"
        Me.LayoutControlItem33.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.LayoutControlItem33.Size = New System.Drawing.Size(87, 40)
        Me.LayoutControlItem33.Text = "Secondary:"
        Me.LayoutControlItem33.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem34
        '
        Me.LayoutControlItem34.Control = Me.SpinEdit4
        Me.LayoutControlItem34.Location = New System.Drawing.Point(132, 80)
        Me.LayoutControlItem34.Name = "LCICTRatioSecondary"
        Me.LayoutControlItem34.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.LayoutControlItem34.Size = New System.Drawing.Size(87, 40)
        Me.LayoutControlItem34.Text = "Secondary:"
        Me.LayoutControlItem34.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem34.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem35
        '
        Me.LayoutControlItem35.Control = Me.SpinEdit3
        Me.LayoutControlItem35.Location = New System.Drawing.Point(45, 0)
        Me.LayoutControlItem35.Name = "LCIU2PTPrimary"
        Me.LayoutControlItem35.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.LayoutControlItem35.Size = New System.Drawing.Size(87, 40)
        Me.LayoutControlItem35.Text = "Primary:"
        Me.LayoutControlItem35.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem35.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem36
        '
        Me.LayoutControlItem36.Control = Me.SpinEdit2
        Me.LayoutControlItem36.Location = New System.Drawing.Point(45, 40)
        Me.LayoutControlItem36.Name = "LCIPrimaryP2PT"
        Me.LayoutControlItem36.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.LayoutControlItem36.Size = New System.Drawing.Size(87, 40)
        Me.LayoutControlItem36.Text = "Primary"
        Me.LayoutControlItem36.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem36.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem37
        '
        Me.LayoutControlItem37.Control = Me.SpinEdit1
        Me.LayoutControlItem37.Location = New System.Drawing.Point(45, 80)
        Me.LayoutControlItem37.Name = "LCICTRatioPrimary"
        Me.LayoutControlItem37.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.LayoutControlItem37.Size = New System.Drawing.Size(87, 40)
        Me.LayoutControlItem37.Text = "Primary:"
        Me.LayoutControlItem37.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem37.TextSize = New System.Drawing.Size(72, 13)
        '
        'LayoutControlItem38
        '
        Me.LayoutControlItem38.Control = Me.SimpleButton2
        Me.LayoutControlItem38.Location = New System.Drawing.Point(158, 0)
        Me.LayoutControlItem38.Name = "LayoutControlItemWrite"
        Me.LayoutControlItem38.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 46, 2, 2)
        Me.LayoutControlItem38.Size = New System.Drawing.Size(123, 26)
        Me.LayoutControlItem38.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem38.TextVisible = False
        '
        'LayoutControlItem39
        '
        Me.LayoutControlItem39.Control = Me.SimpleButton1
        Me.LayoutControlItem39.Location = New System.Drawing.Point(71, 0)
        Me.LayoutControlItem39.Name = "LayoutControlItemRead"
        Me.LayoutControlItem39.Padding = New DevExpress.XtraLayout.Utils.Padding(10, 2, 2, 2)
        Me.LayoutControlItem39.Size = New System.Drawing.Size(87, 26)
        Me.LayoutControlItem39.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem39.TextVisible = False
        '
        'EmptySpaceItem12
        '
        Me.EmptySpaceItem12.AllowHotTrack = False
        Me.EmptySpaceItem12.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem12.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem12.Size = New System.Drawing.Size(71, 26)
        Me.EmptySpaceItem12.TextSize = New System.Drawing.Size(0, 0)
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LayoutControl5)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(748, 542)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Advanced Configuration"
        '
        'LayoutControl5
        '
        Me.LayoutControl5.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.Color.Black
        Me.LayoutControl5.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl5.Controls.Add(Me.SimpleButton3)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit19)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit20)
        Me.LayoutControl5.Controls.Add(Me.TextEdit6)
        Me.LayoutControl5.Controls.Add(Me.SimpleButton4)
        Me.LayoutControl5.Controls.Add(Me.TextEdit7)
        Me.LayoutControl5.Controls.Add(Me.TextEdit8)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit21)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit22)
        Me.LayoutControl5.Controls.Add(Me.TextEdit9)
        Me.LayoutControl5.Controls.Add(Me.TextEdit10)
        Me.LayoutControl5.Controls.Add(Me.TextEdit11)
        Me.LayoutControl5.Controls.Add(Me.TextEdit12)
        Me.LayoutControl5.Controls.Add(Me.TextEdit13)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit23)
        Me.LayoutControl5.Controls.Add(Me.TextEdit14)
        Me.LayoutControl5.Controls.Add(Me.TextEdit15)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit24)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit25)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit26)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit27)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit28)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit29)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit30)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit31)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit32)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit33)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit34)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit35)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit36)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit37)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit38)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit39)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit40)
        Me.LayoutControl5.Controls.Add(Me.ComboBoxEdit41)
        Me.LayoutControl5.Controls.Add(Me.SimpleButton5)
        Me.LayoutControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl5.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl5.Name = "LayoutControl5"
        Me.LayoutControl5.Root = Me.LayoutControlGroup10
        Me.LayoutControl5.Size = New System.Drawing.Size(744, 520)
        Me.LayoutControl5.TabIndex = 0
        Me.LayoutControl5.Text = "Adv Config"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Enabled = False
        Me.SimpleButton3.Location = New System.Drawing.Point(136, 12)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(79, 22)
        Me.SimpleButton3.StyleController = Me.LayoutControl5
        Me.SimpleButton3.TabIndex = 40
        Me.SimpleButton3.Tag = "2"
        Me.SimpleButton3.Text = "Read"
        '
        'ComboBoxEdit19
        '
        Me.ComboBoxEdit19.Location = New System.Drawing.Point(132, 134)
        Me.ComboBoxEdit19.Name = "ComboBoxEdit19"
        Me.ComboBoxEdit19.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit19.Size = New System.Drawing.Size(173, 20)
        Me.ComboBoxEdit19.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit19.TabIndex = 39
        Me.ComboBoxEdit19.Tag = "10,10"
        '
        'ComboBoxEdit20
        '
        Me.ComboBoxEdit20.Location = New System.Drawing.Point(477, 38)
        Me.ComboBoxEdit20.Name = "ComboBoxEdit20"
        Me.ComboBoxEdit20.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit20.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit20.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit20.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit20.TabIndex = 38
        Me.ComboBoxEdit20.Tag = "10,203"
        '
        'TextEdit6
        '
        Me.TextEdit6.Location = New System.Drawing.Point(132, 466)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Size = New System.Drawing.Size(173, 20)
        Me.TextEdit6.StyleController = Me.LayoutControl5
        Me.TextEdit6.TabIndex = 37
        Me.TextEdit6.Tag = "10,176"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(24, 188)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(279, 22)
        Me.SimpleButton4.StyleController = Me.LayoutControl5
        Me.SimpleButton4.TabIndex = 36
        Me.SimpleButton4.Text = "Sync PC Date and Time"
        '
        'TextEdit7
        '
        Me.TextEdit7.Enabled = False
        Me.TextEdit7.Location = New System.Drawing.Point(144, 214)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Size = New System.Drawing.Size(159, 20)
        Me.TextEdit7.StyleController = Me.LayoutControl5
        Me.TextEdit7.TabIndex = 35
        Me.TextEdit7.Tag = "10,16"
        '
        'TextEdit8
        '
        Me.TextEdit8.Enabled = False
        Me.TextEdit8.Location = New System.Drawing.Point(144, 238)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Size = New System.Drawing.Size(159, 20)
        Me.TextEdit8.StyleController = Me.LayoutControl5
        Me.TextEdit8.TabIndex = 34
        Me.TextEdit8.Tag = "10,17"
        '
        'ComboBoxEdit21
        '
        Me.ComboBoxEdit21.EditValue = ""
        Me.ComboBoxEdit21.Location = New System.Drawing.Point(144, 262)
        Me.ComboBoxEdit21.Name = "ComboBoxEdit21"
        Me.ComboBoxEdit21.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit21.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit21.Size = New System.Drawing.Size(159, 20)
        Me.ComboBoxEdit21.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit21.TabIndex = 33
        Me.ComboBoxEdit21.Tag = "10,11"
        '
        'ComboBoxEdit22
        '
        Me.ComboBoxEdit22.Location = New System.Drawing.Point(144, 286)
        Me.ComboBoxEdit22.Name = "ComboBoxEdit22"
        Me.ComboBoxEdit22.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit22.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit22.Size = New System.Drawing.Size(159, 20)
        Me.ComboBoxEdit22.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit22.TabIndex = 32
        Me.ComboBoxEdit22.Tag = "10,202"
        '
        'TextEdit9
        '
        Me.TextEdit9.Location = New System.Drawing.Point(132, 442)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Size = New System.Drawing.Size(173, 20)
        Me.TextEdit9.StyleController = Me.LayoutControl5
        Me.TextEdit9.TabIndex = 31
        Me.TextEdit9.Tag = "10,177"
        '
        'TextEdit10
        '
        Me.TextEdit10.Location = New System.Drawing.Point(132, 418)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Size = New System.Drawing.Size(173, 20)
        Me.TextEdit10.StyleController = Me.LayoutControl5
        Me.TextEdit10.TabIndex = 30
        Me.TextEdit10.Tag = "10,63"
        '
        'TextEdit11
        '
        Me.TextEdit11.Location = New System.Drawing.Point(132, 394)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Size = New System.Drawing.Size(173, 20)
        Me.TextEdit11.StyleController = Me.LayoutControl5
        Me.TextEdit11.TabIndex = 29
        Me.TextEdit11.Tag = "10,62"
        '
        'TextEdit12
        '
        Me.TextEdit12.Location = New System.Drawing.Point(132, 370)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Size = New System.Drawing.Size(173, 20)
        Me.TextEdit12.StyleController = Me.LayoutControl5
        Me.TextEdit12.TabIndex = 28
        Me.TextEdit12.Tag = "10,13"
        '
        'TextEdit13
        '
        Me.TextEdit13.Location = New System.Drawing.Point(132, 346)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Size = New System.Drawing.Size(173, 20)
        Me.TextEdit13.StyleController = Me.LayoutControl5
    End Sub


End Class
