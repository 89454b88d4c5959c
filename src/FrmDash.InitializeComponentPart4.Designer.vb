Partial Class FrmDash
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.TextEdit13.TabIndex = 27
        Me.TextEdit13.Tag = "2,1"
        Me.ComboBoxEdit23.Location = New System.Drawing.Point(132, 322)
        Me.ComboBoxEdit23.Name = "ComboBoxEdit23"
        Me.ComboBoxEdit23.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit23.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit23.Size = New System.Drawing.Size(173, 20)
        Me.ComboBoxEdit23.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit23.TabIndex = 26
        Me.ComboBoxEdit23.Tag = "10,12"
        Me.TextEdit14.Location = New System.Drawing.Point(132, 110)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Size = New System.Drawing.Size(173, 20)
        Me.TextEdit14.StyleController = Me.LayoutControl5
        Me.TextEdit14.TabIndex = 24
        Me.TextEdit14.Tag = "10,121"
        Me.TextEdit15.Location = New System.Drawing.Point(132, 86)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Size = New System.Drawing.Size(173, 20)
        Me.TextEdit15.StyleController = Me.LayoutControl5
        Me.TextEdit15.TabIndex = 23
        Me.TextEdit15.Tag = "10,4"
        Me.ComboBoxEdit24.Enabled = False
        Me.ComboBoxEdit24.Location = New System.Drawing.Point(477, 422)
        Me.ComboBoxEdit24.Name = "ComboBoxEdit24"
        Me.ComboBoxEdit24.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit24.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit24.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit24.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit24.TabIndex = 22
        Me.ComboBoxEdit25.Enabled = False
        Me.ComboBoxEdit25.Location = New System.Drawing.Point(477, 398)
        Me.ComboBoxEdit25.Name = "ComboBoxEdit25"
        Me.ComboBoxEdit25.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit25.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit25.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit25.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit25.TabIndex = 21
        Me.ComboBoxEdit26.Enabled = False
        Me.ComboBoxEdit26.Location = New System.Drawing.Point(477, 374)
        Me.ComboBoxEdit26.Name = "ComboBoxEdit26"
        Me.ComboBoxEdit26.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit26.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit26.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit26.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit26.TabIndex = 20
        Me.ComboBoxEdit27.Enabled = False
        Me.ComboBoxEdit27.Location = New System.Drawing.Point(477, 350)
        Me.ComboBoxEdit27.Name = "ComboBoxEdit27"
        Me.ComboBoxEdit27.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit27.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit27.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit27.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit27.TabIndex = 19
        Me.ComboBoxEdit28.Enabled = False
        Me.ComboBoxEdit28.Location = New System.Drawing.Point(477, 326)
        Me.ComboBoxEdit28.Name = "ComboBoxEdit28"
        Me.ComboBoxEdit28.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit28.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit28.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit28.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit28.TabIndex = 18
        Me.ComboBoxEdit29.Enabled = False
        Me.ComboBoxEdit29.Location = New System.Drawing.Point(477, 302)
        Me.ComboBoxEdit29.Name = "ComboBoxEdit29"
        Me.ComboBoxEdit29.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit29.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit29.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit29.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit29.TabIndex = 17
        Me.ComboBoxEdit29.Tag = "10,207"
        Me.ComboBoxEdit30.Location = New System.Drawing.Point(477, 278)
        Me.ComboBoxEdit30.Name = "ComboBoxEdit30"
        Me.ComboBoxEdit30.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit30.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit30.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit30.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit30.TabIndex = 16
        Me.ComboBoxEdit30.Tag = "10,133"
        Me.ComboBoxEdit31.Location = New System.Drawing.Point(477, 254)
        Me.ComboBoxEdit31.Name = "ComboBoxEdit31"
        Me.ComboBoxEdit31.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit31.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit31.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit31.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit31.TabIndex = 15
        Me.ComboBoxEdit31.Tag = "10,191"
        Me.ComboBoxEdit32.Location = New System.Drawing.Point(477, 230)
        Me.ComboBoxEdit32.Name = "ComboBoxEdit32"
        Me.ComboBoxEdit32.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit32.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit32.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit32.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit32.TabIndex = 14
        Me.ComboBoxEdit33.Location = New System.Drawing.Point(477, 206)
        Me.ComboBoxEdit33.Name = "ComboBoxEdit33"
        Me.ComboBoxEdit33.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit33.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit33.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit33.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit33.TabIndex = 13
        Me.ComboBoxEdit34.Location = New System.Drawing.Point(477, 182)
        Me.ComboBoxEdit34.Name = "ComboBoxEdit34"
        Me.ComboBoxEdit34.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit34.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit34.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit34.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit34.TabIndex = 12
        Me.ComboBoxEdit34.Tag = "10,178"
        Me.ComboBoxEdit35.Location = New System.Drawing.Point(477, 158)
        Me.ComboBoxEdit35.Name = "ComboBoxEdit35"
        Me.ComboBoxEdit35.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit35.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit35.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit35.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit35.TabIndex = 11
        Me.ComboBoxEdit35.Tag = "10,158"
        Me.ComboBoxEdit36.Location = New System.Drawing.Point(477, 134)
        Me.ComboBoxEdit36.Name = "ComboBoxEdit36"
        Me.ComboBoxEdit36.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit36.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit36.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit36.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit36.TabIndex = 10
        Me.ComboBoxEdit36.Tag = "10,205"
        Me.ComboBoxEdit37.Location = New System.Drawing.Point(477, 110)
        Me.ComboBoxEdit37.Name = "ComboBoxEdit37"
        Me.ComboBoxEdit37.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit37.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit37.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit37.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit37.TabIndex = 9
        Me.ComboBoxEdit37.Tag = "10,137"
        Me.ComboBoxEdit38.Location = New System.Drawing.Point(477, 86)
        Me.ComboBoxEdit38.Name = "ComboBoxEdit38"
        Me.ComboBoxEdit38.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit38.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit38.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit38.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit38.TabIndex = 8
        Me.ComboBoxEdit38.Tag = "10,136"
        Me.ComboBoxEdit39.Location = New System.Drawing.Point(477, 62)
        Me.ComboBoxEdit39.Name = "ComboBoxEdit39"
        Me.ComboBoxEdit39.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit39.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit39.Size = New System.Drawing.Size(207, 20)
        Me.ComboBoxEdit39.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit39.TabIndex = 7
        Me.ComboBoxEdit39.Tag = "10,204"
        Me.ComboBoxEdit40.Location = New System.Drawing.Point(132, 62)
        Me.ComboBoxEdit40.Name = "ComboBoxEdit40"
        Me.ComboBoxEdit40.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit40.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit40.Size = New System.Drawing.Size(173, 20)
        Me.ComboBoxEdit40.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit40.TabIndex = 6
        Me.ComboBoxEdit40.Tag = "2,14"
        Me.ComboBoxEdit41.Location = New System.Drawing.Point(132, 38)
        Me.ComboBoxEdit41.Name = "ComboBoxEdit41"
        Me.ComboBoxEdit41.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit41.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit41.Size = New System.Drawing.Size(173, 20)
        Me.ComboBoxEdit41.StyleController = Me.LayoutControl5
        Me.ComboBoxEdit41.TabIndex = 4
        Me.ComboBoxEdit41.Tag = "10,3"
        Me.SimpleButton5.Enabled = False
        Me.SimpleButton5.Location = New System.Drawing.Point(219, 12)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(79, 22)
        Me.SimpleButton5.StyleController = Me.LayoutControl5
        Me.SimpleButton5.TabIndex = 16
        Me.SimpleButton5.Tag = "2"
        Me.SimpleButton5.Text = "Write"
        Me.LayoutControlGroup10.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup10.GroupBordersVisible = False
        Me.LayoutControlGroup10.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem40, Me.LayoutControlItem41, Me.LayoutControlItem42, Me.LayoutControlItem43, Me.LayoutControlItem44, Me.LayoutControlItem45, Me.LayoutControlItem46, Me.LayoutControlItem47, Me.LayoutControlItem48, Me.LayoutControlItem49, Me.LayoutControlItem50, Me.LayoutControlItem51, Me.LayoutControlItem52, Me.LayoutControlItem53, Me.LayoutControlItem54, Me.LayoutControlItem55, Me.LayoutControlItem56, Me.LayoutControlItem57, Me.LayoutControlItem58, Me.LayoutControlItem59, Me.LayoutControlGroup11, Me.LayoutControlItem65, Me.LayoutControlItem66, Me.LayoutControlItem67, Me.LayoutControlItem68, Me.LayoutControlItem69, Me.LayoutControlItem70, Me.LayoutControlItem71, Me.LayoutControlItem72, Me.EmptySpaceItem13, Me.LayoutControlItem73, Me.LayoutControlItem74, Me.LayoutControlItem75, Me.EmptySpaceItem14})
        Me.LayoutControlGroup10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup10.Name = "LCGAdvConfig"
        Me.LayoutControlGroup10.Size = New System.Drawing.Size(744, 520)
        Me.LayoutControlGroup10.TextVisible = False
        Me.LayoutControlItem40.Control = Me.ComboBoxEdit41
        Me.LayoutControlItem40.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem40.Name = "LCIMeterVolts"
        Me.LayoutControlItem40.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem40.Size = New System.Drawing.Size(345, 24)
        Me.LayoutControlItem40.Text = "Meter Volts"
        Me.LayoutControlItem40.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem41.Control = Me.ComboBoxEdit40
        Me.LayoutControlItem41.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem41.Name = "LCIIThreshold"
        Me.LayoutControlItem41.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem41.Size = New System.Drawing.Size(345, 24)
        Me.LayoutControlItem41.Text = "I Threshold:"
        Me.LayoutControlItem41.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem42.Control = Me.ComboBoxEdit39
        Me.LayoutControlItem42.Location = New System.Drawing.Point(345, 50)
        Me.LayoutControlItem42.Name = "LCISoftVariamp"
        Me.LayoutControlItem42.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem42.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem42.Text = "Soft Variamp:"
        Me.LayoutControlItem42.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem43.Control = Me.ComboBoxEdit38
        Me.LayoutControlItem43.Location = New System.Drawing.Point(345, 74)
        Me.LayoutControlItem43.Name = "LCIRaiseLimit"
        Me.LayoutControlItem43.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem43.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem43.Text = "Raise Limit %:"
        Me.LayoutControlItem43.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem44.Control = Me.ComboBoxEdit37
        Me.LayoutControlItem44.Location = New System.Drawing.Point(345, 98)
        Me.LayoutControlItem44.Name = "LCILowerLimit"
        Me.LayoutControlItem44.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem44.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem44.Text = "Lower Limit %:"
        Me.LayoutControlItem44.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem45.Control = Me.ComboBoxEdit36
        Me.LayoutControlItem45.Location = New System.Drawing.Point(345, 122)
        Me.LayoutControlItem45.Name = "LCISlaveMaster"
        Me.LayoutControlItem45.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem45.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem45.Text = "Slave-Master:"
        Me.LayoutControlItem45.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem46.Control = Me.ComboBoxEdit35
        Me.LayoutControlItem46.Location = New System.Drawing.Point(345, 146)
        Me.LayoutControlItem46.Name = "LCIAlertsTapAlert"
        Me.LayoutControlItem46.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem46.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem46.Text = "Alerts-Tap Alert:"
        Me.LayoutControlItem46.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem47.Control = Me.ComboBoxEdit34
        Me.LayoutControlItem47.Location = New System.Drawing.Point(345, 170)
        Me.LayoutControlItem47.Name = "LCIAlertsMetering"
        Me.LayoutControlItem47.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem47.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem47.Text = "Alerts-Metering:"
        Me.LayoutControlItem47.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem48.Control = Me.ComboBoxEdit33
        Me.LayoutControlItem48.Location = New System.Drawing.Point(345, 194)
        Me.LayoutControlItem48.Name = "LCIAlertsControlComm"
        Me.LayoutControlItem48.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem48.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem48.Text = "Alerts-Control/Comm:"
        Me.LayoutControlItem48.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem49.Control = Me.ComboBoxEdit32
        Me.LayoutControlItem49.Location = New System.Drawing.Point(345, 218)
        Me.LayoutControlItem49.Name = "LCIAlertsSystemStatus"
        Me.LayoutControlItem49.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem49.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem49.Text = "Alerts-System Status:"
        Me.LayoutControlItem49.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem50.Control = Me.ComboBoxEdit31
        Me.LayoutControlItem50.Location = New System.Drawing.Point(345, 242)
        Me.LayoutControlItem50.Name = "LCITapResync"
        Me.LayoutControlItem50.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem50.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem50.Text = "Tap Resync:"
        Me.LayoutControlItem50.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem51.Control = Me.ComboBoxEdit30
        Me.LayoutControlItem51.Location = New System.Drawing.Point(345, 266)
        Me.LayoutControlItem51.Name = "LCICommAutoInhibit"
        Me.LayoutControlItem51.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem51.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem51.Text = "Comm Auto Inhibit:"
        Me.LayoutControlItem51.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem52.Control = Me.ComboBoxEdit29
        Me.LayoutControlItem52.Location = New System.Drawing.Point(345, 290)
        Me.LayoutControlItem52.Name = "LCITimeoutDisplayScreen"
        Me.LayoutControlItem52.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem52.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem52.Text = "Timeout Display Screen:"
        Me.LayoutControlItem52.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem53.Control = Me.ComboBoxEdit28
        Me.LayoutControlItem53.Location = New System.Drawing.Point(345, 314)
        Me.LayoutControlItem53.Name = "LCIRemoteAuto"
        Me.LayoutControlItem53.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem53.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem53.Text = "Remote - Auto:"
        Me.LayoutControlItem53.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem54.Control = Me.ComboBoxEdit27
        Me.LayoutControlItem54.Location = New System.Drawing.Point(345, 338)
        Me.LayoutControlItem54.Name = "LCILowerLED"
        Me.LayoutControlItem54.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem54.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem54.Text = "Lower LED (MJ-4A):"
        Me.LayoutControlItem54.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem55.Control = Me.ComboBoxEdit26
        Me.LayoutControlItem55.Location = New System.Drawing.Point(345, 362)
        Me.LayoutControlItem55.Name = "LCIP2Calc"
        Me.LayoutControlItem55.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem55.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem55.Text = "P2 Calc (MJ-4A):"
        Me.LayoutControlItem55.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem56.Control = Me.ComboBoxEdit25
        Me.LayoutControlItem56.Location = New System.Drawing.Point(345, 386)
        Me.LayoutControlItem56.Name = "LCIU2P2Out"
        Me.LayoutControlItem56.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem56.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem56.Text = "U2/P2 out (MJ-4A):"
        Me.LayoutControlItem56.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem57.Control = Me.ComboBoxEdit24
        Me.LayoutControlItem57.Location = New System.Drawing.Point(345, 410)
        Me.LayoutControlItem57.Name = "LCIRemoteButton"
        Me.LayoutControlItem57.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem57.Size = New System.Drawing.Size(379, 90)
        Me.LayoutControlItem57.Text = "Remote Button (MJ-4A):"
        Me.LayoutControlItem57.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem58.Control = Me.TextEdit15
        Me.LayoutControlItem58.Location = New System.Drawing.Point(0, 74)
        Me.LayoutControlItem58.Name = "LCIIShift"
        Me.LayoutControlItem58.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem58.Size = New System.Drawing.Size(345, 24)
        Me.LayoutControlItem58.Text = "I Shift:"
        Me.LayoutControlItem58.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem59.Control = Me.TextEdit14
        Me.LayoutControlItem59.Location = New System.Drawing.Point(0, 98)
        Me.LayoutControlItem59.Name = "LCIILoadMax"
        Me.LayoutControlItem59.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem59.Size = New System.Drawing.Size(345, 24)
        Me.LayoutControlItem59.Text = "I Load Max:"
        Me.LayoutControlItem59.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlGroup11.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem60, Me.LayoutControlItem61, Me.LayoutControlItem62, Me.LayoutControlItem63, Me.LayoutControlItem64})
        Me.LayoutControlGroup11.Location = New System.Drawing.Point(0, 146)
        Me.LayoutControlGroup11.Name = "LCGIDateTime"
        Me.LayoutControlGroup11.Size = New System.Drawing.Size(345, 164)
        Me.LayoutControlGroup11.Spacing = New DevExpress.XtraLayout.Utils.Padding(2, 40, 2, 2)
        Me.LayoutControlGroup11.Text = "Date and Time"
        Me.LayoutControlItem60.Control = Me.ComboBoxEdit22
        Me.LayoutControlItem60.Location = New System.Drawing.Point(0, 98)
        Me.LayoutControlItem60.Name = "LCIDaylightSavingsTime"
        Me.LayoutControlItem60.Size = New System.Drawing.Size(283, 24)
        Me.LayoutControlItem60.Text = "Daylight Savings Time:"
        Me.LayoutControlItem60.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem61.Control = Me.ComboBoxEdit21
        Me.LayoutControlItem61.Location = New System.Drawing.Point(0, 74)
        Me.LayoutControlItem61.Name = "LCIFormat"
        Me.LayoutControlItem61.Size = New System.Drawing.Size(283, 24)
        Me.LayoutControlItem61.Text = "Format:"
        Me.LayoutControlItem61.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem62.Control = Me.TextEdit8
        Me.LayoutControlItem62.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem62.Name = "LCIDate"
        Me.LayoutControlItem62.Size = New System.Drawing.Size(283, 24)
        Me.LayoutControlItem62.Text = "Date:"
        Me.LayoutControlItem62.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem63.Control = Me.TextEdit7
        Me.LayoutControlItem63.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem63.Name = "LCITime"
        Me.LayoutControlItem63.Size = New System.Drawing.Size(283, 24)
        Me.LayoutControlItem63.Text = "Time:"
        Me.LayoutControlItem63.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem64.Control = Me.SimpleButton4
        Me.LayoutControlItem64.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem64.Name = "LCISyncPCDateTime"
        Me.LayoutControlItem64.Size = New System.Drawing.Size(283, 26)
        Me.LayoutControlItem64.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem64.TextVisible = False
        Me.LayoutControlItem65.Control = Me.ComboBoxEdit23
        Me.LayoutControlItem65.Location = New System.Drawing.Point(0, 310)
        Me.LayoutControlItem65.Name = "LCIDmdType"
        Me.LayoutControlItem65.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem65.Size = New System.Drawing.Size(345, 24)
        Me.LayoutControlItem65.Text = "Dmd Type:"
        Me.LayoutControlItem65.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem66.Control = Me.TextEdit13
        Me.LayoutControlItem66.Location = New System.Drawing.Point(0, 334)
        Me.LayoutControlItem66.Name = "LCIDmdTime"
        Me.LayoutControlItem66.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem66.Size = New System.Drawing.Size(345, 24)
        Me.LayoutControlItem66.Text = "Dmd Time:"
        Me.LayoutControlItem66.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem67.Control = Me.TextEdit12
        Me.LayoutControlItem67.Location = New System.Drawing.Point(0, 358)
        Me.LayoutControlItem67.Name = "LCIDmdSubperiods"
        Me.LayoutControlItem67.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem67.Size = New System.Drawing.Size(345, 24)
        Me.LayoutControlItem67.Text = "Dmd Subperiods:"
        Me.LayoutControlItem67.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem68.Control = Me.TextEdit11
        Me.LayoutControlItem68.Location = New System.Drawing.Point(0, 382)
        Me.LayoutControlItem68.Name = "LCIMinMaxTO"
        Me.LayoutControlItem68.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem68.Size = New System.Drawing.Size(345, 24)
        Me.LayoutControlItem68.Text = "Min/Max t.o.:"
        Me.LayoutControlItem68.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem69.Control = Me.TextEdit10
        Me.LayoutControlItem69.Location = New System.Drawing.Point(0, 406)
        Me.LayoutControlItem69.Name = "LCIScreenTO"
        Me.LayoutControlItem69.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem69.Size = New System.Drawing.Size(345, 24)
        Me.LayoutControlItem69.Text = "Screen t.o.:"
        Me.LayoutControlItem69.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem70.Control = Me.TextEdit9
        Me.LayoutControlItem70.Location = New System.Drawing.Point(0, 430)
        Me.LayoutControlItem70.Name = "LCIQuickTo"
        Me.LayoutControlItem70.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem70.Size = New System.Drawing.Size(345, 24)
        Me.LayoutControlItem70.Text = "Quick t.o.:"
        Me.LayoutControlItem70.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem71.Control = Me.TextEdit6
        Me.LayoutControlItem71.Location = New System.Drawing.Point(0, 454)
        Me.LayoutControlItem71.Name = "LCIQuickDispTime"
        Me.LayoutControlItem71.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem71.Size = New System.Drawing.Size(345, 46)
        Me.LayoutControlItem71.Text = "Quick Disp Time:"
        Me.LayoutControlItem71.TextSize = New System.Drawing.Size(117, 13)
        Me.LayoutControlItem72.Control = Me.ComboBoxEdit19
        Me.LayoutControlItem72.Location = New System.Drawing.Point(0, 122)
        Me.LayoutControlItem72.Name = "LCIPTThreshold"
        Me.LayoutControlItem72.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem72.Size = New System.Drawing.Size(345, 24)
        Me.LayoutControlItem72.Tag = ""
        Me.LayoutControlItem72.TextSize = New System.Drawing.Size(117, 13)
        Me.EmptySpaceItem13.AllowHotTrack = False
        Me.EmptySpaceItem13.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem13.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem13.Size = New System.Drawing.Size(124, 26)
        Me.EmptySpaceItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem73.Control = Me.SimpleButton3
        Me.LayoutControlItem73.Location = New System.Drawing.Point(124, 0)
        Me.LayoutControlItem73.Name = "LayoutControlItem1"
        Me.LayoutControlItem73.Size = New System.Drawing.Size(83, 26)
        Me.LayoutControlItem73.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem73.TextVisible = False
        Me.LayoutControlItem74.Control = Me.SimpleButton5
        Me.LayoutControlItem74.CustomizationFormText = "LayoutControlItemWrite"
        Me.LayoutControlItem74.Location = New System.Drawing.Point(207, 0)
        Me.LayoutControlItem74.Name = "LayoutControlItem2"
        Me.LayoutControlItem74.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 57, 2, 2)
        Me.LayoutControlItem74.Size = New System.Drawing.Size(138, 26)
        Me.LayoutControlItem74.Text = "LayoutControlItemWrite"
        Me.LayoutControlItem74.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem74.TextVisible = False
        Me.LayoutControlItem75.Control = Me.ComboBoxEdit20
        Me.LayoutControlItem75.Location = New System.Drawing.Point(345, 26)
        Me.LayoutControlItem75.Name = "LCIAutoVariamp"
        Me.LayoutControlItem75.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 50, 2, 2)
        Me.LayoutControlItem75.Size = New System.Drawing.Size(379, 24)
        Me.LayoutControlItem75.Text = "Auto Variamp:"
        Me.LayoutControlItem75.TextSize = New System.Drawing.Size(117, 13)
        Me.EmptySpaceItem14.AllowHotTrack = False
        Me.EmptySpaceItem14.Location = New System.Drawing.Point(345, 0)
        Me.EmptySpaceItem14.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem14.Size = New System.Drawing.Size(379, 26)
        Me.EmptySpaceItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1062, 567)
        Me.XtraTabPage2.Text = "Regulator and Comm"
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.SplitContainerControl9)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(1062, 567)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Regulator and Comm"
        Me.SplitContainerControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl9.Location = New System.Drawing.Point(2, 23)
        Me.SplitContainerControl9.Name = "SplitContainerControl9"
        Me.SplitContainerControl9.Panel1.Controls.Add(Me.GroupControl5)
        Me.SplitContainerControl9.Panel1.Text = "Panel1"
        Me.SplitContainerControl9.Panel2.Controls.Add(Me.GroupControl6)
        Me.SplitContainerControl9.Panel2.Text = "Panel2"
        Me.SplitContainerControl9.Size = New System.Drawing.Size(1058, 542)
        Me.SplitContainerControl9.SplitterPosition = 521
        Me.SplitContainerControl9.TabIndex = 1
        Me.SplitContainerControl9.Text = "SplitContainerControl1"
        Me.GroupControl5.Controls.Add(Me.LayoutControl6)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(521, 542)
        Me.GroupControl5.TabIndex = 0
        Me.GroupControl5.Text = "Regulator"
        Me.LayoutControl6.Controls.Add(Me.TextEdit16)
        Me.LayoutControl6.Controls.Add(Me.TextEdit17)
        Me.LayoutControl6.Controls.Add(Me.TextEdit18)
        Me.LayoutControl6.Controls.Add(Me.ComboBoxEdit42)
        Me.LayoutControl6.Controls.Add(Me.TextEdit19)
        Me.LayoutControl6.Controls.Add(Me.TextEdit20)
        Me.LayoutControl6.Controls.Add(Me.TextEdit21)
        Me.LayoutControl6.Controls.Add(Me.TextEdit22)
        Me.LayoutControl6.Controls.Add(Me.ComboBoxEdit43)
        Me.LayoutControl6.Controls.Add(Me.TextEdit23)
        Me.LayoutControl6.Controls.Add(Me.TextEdit24)
        Me.LayoutControl6.Controls.Add(Me.TextEdit25)
        Me.LayoutControl6.Controls.Add(Me.TextEdit26)
        Me.LayoutControl6.Controls.Add(Me.ComboBoxEdit44)
        Me.LayoutControl6.Controls.Add(Me.ComboBoxEdit45)
        Me.LayoutControl6.Controls.Add(Me.ComboBoxEdit46)
        Me.LayoutControl6.Controls.Add(Me.TextEdit27)
        Me.LayoutControl6.Controls.Add(Me.TextEdit28)
        Me.LayoutControl6.Controls.Add(Me.TextEdit29)
        Me.LayoutControl6.Controls.Add(Me.TextEdit30)
        Me.LayoutControl6.Controls.Add(Me.TextEdit31)
        Me.LayoutControl6.Controls.Add(Me.TextEdit32)
        Me.LayoutControl6.Controls.Add(Me.TextEdit33)
        Me.LayoutControl6.Controls.Add(Me.TextEdit34)
        Me.LayoutControl6.Controls.Add(Me.TextEdit35)
        Me.LayoutControl6.Controls.Add(Me.TextEdit36)
        Me.LayoutControl6.Controls.Add(Me.TextEdit37)
        Me.LayoutControl6.Controls.Add(Me.TextEdit38)
        Me.LayoutControl6.Controls.Add(Me.SimpleButton6)
        Me.LayoutControl6.Controls.Add(Me.SimpleButton7)
        Me.LayoutControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl6.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl6.Name = "LayoutControl6"
        Me.LayoutControl6.Root = Me.LayoutControlGroup12
        Me.LayoutControl6.Size = New System.Drawing.Size(517, 520)
        Me.LayoutControl6.TabIndex = 0
        Me.LayoutControl6.Text = "LayoutControl1"
        Me.TextEdit16.Location = New System.Drawing.Point(335, 374)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Size = New System.Drawing.Size(170, 20)
        Me.TextEdit16.StyleController = Me.LayoutControl6
        Me.TextEdit16.TabIndex = 31
        Me.TextEdit16.Tag = "2,35"
        Me.TextEdit17.Location = New System.Drawing.Point(347, 500)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Size = New System.Drawing.Size(146, 20)

    End Sub

End Class
