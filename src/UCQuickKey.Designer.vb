<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UCQuickKey
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.GCQuickKey = New DevExpress.XtraEditors.GroupControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CmdWriteQuickKeyConfig = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdReadQuickKeyConfig = New DevExpress.XtraEditors.SimpleButton()
        Me.txtQuickTO = New DevExpress.XtraEditors.TextEdit()
        Me.txtQuickDispTime = New DevExpress.XtraEditors.TextEdit()
        Me.CmdClearQuickKeyScreens = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdSetQuickKeyScreens = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdGetQuickKeyScreens = New DevExpress.XtraEditors.SimpleButton()
        Me.ComboBoxEdit15 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit14 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit13 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit12 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit11 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit10 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit9 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit8 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit7 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit6 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit5 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit4 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIQucikMenuItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQucikMenuItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQucikMenuItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQucikMenuItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQucikMenuItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQucikMenuItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQucikMenuItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQucikMenuItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQucikMenuItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQucikMenuItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQucikMenuItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQucikMenuItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQucikMenuItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQucikMenuItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQucikMenuItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQuickDisplayTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIQuickTO = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.GCQuickKey, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCQuickKey.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtQuickTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQuickDispTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQucikMenuItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQucikMenuItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQucikMenuItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQucikMenuItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQucikMenuItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQucikMenuItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQucikMenuItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQucikMenuItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQucikMenuItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQucikMenuItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQucikMenuItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQucikMenuItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQucikMenuItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQucikMenuItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQucikMenuItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQuickDisplayTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIQuickTO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCQuickKey
        '
        Me.GCQuickKey.Controls.Add(Me.LayoutControl1)
        Me.GCQuickKey.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCQuickKey.Location = New System.Drawing.Point(0, 0)
        Me.GCQuickKey.Name = "GCQuickKey"
        Me.GCQuickKey.Size = New System.Drawing.Size(355, 515)
        Me.GCQuickKey.TabIndex = 0
        Me.GCQuickKey.Text = "Quick Key Config"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.CmdWriteQuickKeyConfig)
        Me.LayoutControl1.Controls.Add(Me.CmdReadQuickKeyConfig)
        Me.LayoutControl1.Controls.Add(Me.txtQuickTO)
        Me.LayoutControl1.Controls.Add(Me.txtQuickDispTime)
        Me.LayoutControl1.Controls.Add(Me.CmdClearQuickKeyScreens)
        Me.LayoutControl1.Controls.Add(Me.CmdSetQuickKeyScreens)
        Me.LayoutControl1.Controls.Add(Me.CmdGetQuickKeyScreens)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit15)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit14)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit13)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit12)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit11)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit10)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit9)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit8)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit7)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit6)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit5)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit4)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit3)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit2)
        Me.LayoutControl1.Controls.Add(Me.ComboBoxEdit1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(351, 493)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'CmdWriteQuickKeyConfig
        '
        Me.CmdWriteQuickKeyConfig.Enabled = False
        Me.CmdWriteQuickKeyConfig.Location = New System.Drawing.Point(209, 12)
        Me.CmdWriteQuickKeyConfig.Name = "CmdWriteQuickKeyConfig"
        Me.CmdWriteQuickKeyConfig.Size = New System.Drawing.Size(130, 22)
        Me.CmdWriteQuickKeyConfig.StyleController = Me.LayoutControl1
        Me.CmdWriteQuickKeyConfig.TabIndex = 25
        Me.CmdWriteQuickKeyConfig.Text = "Write"
        '
        'CmdReadQuickKeyConfig
        '
        Me.CmdReadQuickKeyConfig.Enabled = False
        Me.CmdReadQuickKeyConfig.Location = New System.Drawing.Point(75, 12)
        Me.CmdReadQuickKeyConfig.Name = "CmdReadQuickKeyConfig"
        Me.CmdReadQuickKeyConfig.Size = New System.Drawing.Size(130, 22)
        Me.CmdReadQuickKeyConfig.StyleController = Me.LayoutControl1
        Me.CmdReadQuickKeyConfig.TabIndex = 24
        Me.CmdReadQuickKeyConfig.Text = "Read"
        '
        'txtQuickTO
        '
        Me.txtQuickTO.Enabled = False
        Me.txtQuickTO.Location = New System.Drawing.Point(114, 450)
        Me.txtQuickTO.Name = "txtQuickTO"
        Me.txtQuickTO.Size = New System.Drawing.Size(60, 20)
        Me.txtQuickTO.StyleController = Me.LayoutControl1
        Me.txtQuickTO.TabIndex = 23
        '
        'txtQuickDispTime
        '
        Me.txtQuickDispTime.Enabled = False
        Me.txtQuickDispTime.Location = New System.Drawing.Point(280, 450)
        Me.txtQuickDispTime.Name = "txtQuickDispTime"
        Me.txtQuickDispTime.Size = New System.Drawing.Size(59, 20)
        Me.txtQuickDispTime.StyleController = Me.LayoutControl1
        Me.txtQuickDispTime.TabIndex = 22
        '
        'CmdClearQuickKeyScreens
        '
        Me.CmdClearQuickKeyScreens.Location = New System.Drawing.Point(178, 424)
        Me.CmdClearQuickKeyScreens.Name = "CmdClearQuickKeyScreens"
        Me.CmdClearQuickKeyScreens.Size = New System.Drawing.Size(161, 22)
        Me.CmdClearQuickKeyScreens.StyleController = Me.LayoutControl1
        Me.CmdClearQuickKeyScreens.TabIndex = 21
        Me.CmdClearQuickKeyScreens.Text = "Clear Quick Key Screens"
        '
        'CmdSetQuickKeyScreens
        '
        Me.CmdSetQuickKeyScreens.Location = New System.Drawing.Point(178, 398)
        Me.CmdSetQuickKeyScreens.Name = "CmdSetQuickKeyScreens"
        Me.CmdSetQuickKeyScreens.Size = New System.Drawing.Size(161, 22)
        Me.CmdSetQuickKeyScreens.StyleController = Me.LayoutControl1
        Me.CmdSetQuickKeyScreens.TabIndex = 20
        Me.CmdSetQuickKeyScreens.Text = "Set Quick Key Screens"
        '
        'CmdGetQuickKeyScreens
        '
        Me.CmdGetQuickKeyScreens.Location = New System.Drawing.Point(12, 398)
        Me.CmdGetQuickKeyScreens.Name = "CmdGetQuickKeyScreens"
        Me.CmdGetQuickKeyScreens.Size = New System.Drawing.Size(162, 22)
        Me.CmdGetQuickKeyScreens.StyleController = Me.LayoutControl1
        Me.CmdGetQuickKeyScreens.TabIndex = 19
        Me.CmdGetQuickKeyScreens.Text = "Get Quick Key Screens"
        '
        'ComboBoxEdit15
        '
        Me.ComboBoxEdit15.Location = New System.Drawing.Point(114, 374)
        Me.ComboBoxEdit15.Name = "ComboBoxEdit15"
        Me.ComboBoxEdit15.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit15.Size = New System.Drawing.Size(225, 20)
        Me.ComboBoxEdit15.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit15.TabIndex = 18
        '
        'ComboBoxEdit14
        '
        Me.ComboBoxEdit14.Location = New System.Drawing.Point(114, 350)
        Me.ComboBoxEdit14.Name = "ComboBoxEdit14"
        Me.ComboBoxEdit14.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit14.Size = New System.Drawing.Size(225, 20)
        Me.ComboBoxEdit14.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit14.TabIndex = 17
        '
        'ComboBoxEdit13
        '
        Me.ComboBoxEdit13.Location = New System.Drawing.Point(114, 326)
        Me.ComboBoxEdit13.Name = "ComboBoxEdit13"
        Me.ComboBoxEdit13.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit13.Size = New System.Drawing.Size(225, 20)
        Me.ComboBoxEdit13.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit13.TabIndex = 16
        '
        'ComboBoxEdit12
        '
        Me.ComboBoxEdit12.Location = New System.Drawing.Point(114, 302)
        Me.ComboBoxEdit12.Name = "ComboBoxEdit12"
        Me.ComboBoxEdit12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit12.Size = New System.Drawing.Size(225, 20)
        Me.ComboBoxEdit12.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit12.TabIndex = 15
        '
        'ComboBoxEdit11
        '
        Me.ComboBoxEdit11.Location = New System.Drawing.Point(114, 278)
        Me.ComboBoxEdit11.Name = "ComboBoxEdit11"
        Me.ComboBoxEdit11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit11.Size = New System.Drawing.Size(225, 20)
        Me.ComboBoxEdit11.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit11.TabIndex = 14
        '
        'ComboBoxEdit10
        '
        Me.ComboBoxEdit10.Location = New System.Drawing.Point(114, 254)
        Me.ComboBoxEdit10.Name = "ComboBoxEdit10"
        Me.ComboBoxEdit10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit10.Size = New System.Drawing.Size(225, 20)
        Me.ComboBoxEdit10.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit10.TabIndex = 13
        '
        'ComboBoxEdit9
        '
        Me.ComboBoxEdit9.Location = New System.Drawing.Point(114, 230)
        Me.ComboBoxEdit9.Name = "ComboBoxEdit9"
        Me.ComboBoxEdit9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit9.Size = New System.Drawing.Size(225, 20)
        Me.ComboBoxEdit9.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit9.TabIndex = 12
        '
        'ComboBoxEdit8
        '
        Me.ComboBoxEdit8.Location = New System.Drawing.Point(114, 206)
        Me.ComboBoxEdit8.Name = "ComboBoxEdit8"
        Me.ComboBoxEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit8.Size = New System.Drawing.Size(225, 20)
        Me.ComboBoxEdit8.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit8.TabIndex = 11
        '
        'ComboBoxEdit7
        '
        Me.ComboBoxEdit7.Location = New System.Drawing.Point(114, 182)
        Me.ComboBoxEdit7.Name = "ComboBoxEdit7"
        Me.ComboBoxEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit7.Size = New System.Drawing.Size(225, 20)
        Me.ComboBoxEdit7.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit7.TabIndex = 10
        '
        'ComboBoxEdit6
        '
        Me.ComboBoxEdit6.Location = New System.Drawing.Point(114, 158)
        Me.ComboBoxEdit6.Name = "ComboBoxEdit6"
        Me.ComboBoxEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit6.Size = New System.Drawing.Size(225, 20)
        Me.ComboBoxEdit6.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit6.TabIndex = 9
        '
        'ComboBoxEdit5
        '
        Me.ComboBoxEdit5.Location = New System.Drawing.Point(114, 134)
        Me.ComboBoxEdit5.Name = "ComboBoxEdit5"
        Me.ComboBoxEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit5.Size = New System.Drawing.Size(225, 20)
        Me.ComboBoxEdit5.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit5.TabIndex = 8
        '
        'ComboBoxEdit4
        '
        Me.ComboBoxEdit4.Location = New System.Drawing.Point(114, 110)
        Me.ComboBoxEdit4.Name = "ComboBoxEdit4"
        Me.ComboBoxEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit4.Size = New System.Drawing.Size(225, 20)
        Me.ComboBoxEdit4.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit4.TabIndex = 7
        '
        'ComboBoxEdit3
        '
        Me.ComboBoxEdit3.Location = New System.Drawing.Point(114, 86)
        Me.ComboBoxEdit3.Name = "ComboBoxEdit3"
        Me.ComboBoxEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit3.Size = New System.Drawing.Size(225, 20)
        Me.ComboBoxEdit3.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit3.TabIndex = 6
        '
        'ComboBoxEdit2
        '
        Me.ComboBoxEdit2.Location = New System.Drawing.Point(114, 62)
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit2.Size = New System.Drawing.Size(225, 20)
        Me.ComboBoxEdit2.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit2.TabIndex = 5
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(114, 38)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(225, 20)
        Me.ComboBoxEdit1.StyleController = Me.LayoutControl1
        Me.ComboBoxEdit1.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIQucikMenuItem1, Me.LCIQucikMenuItem2, Me.LCIQucikMenuItem3, Me.LCIQucikMenuItem4, Me.LCIQucikMenuItem5, Me.LCIQucikMenuItem6, Me.LCIQucikMenuItem7, Me.LCIQucikMenuItem8, Me.LCIQucikMenuItem9, Me.LCIQucikMenuItem10, Me.LCIQucikMenuItem11, Me.LCIQucikMenuItem12, Me.LCIQucikMenuItem13, Me.LCIQucikMenuItem14, Me.LCIQucikMenuItem15, Me.LayoutControlItem16, Me.LayoutControlItem17, Me.LayoutControlItem18, Me.LCIQuickDisplayTime, Me.LCIQuickTO, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.EmptySpaceItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(351, 493)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCIQucikMenuItem1
        '
        Me.LCIQucikMenuItem1.Control = Me.ComboBoxEdit1
        Me.LCIQucikMenuItem1.Location = New System.Drawing.Point(0, 26)
        Me.LCIQucikMenuItem1.Name = "LCIQucikMenuItem1"
        Me.LCIQucikMenuItem1.Size = New System.Drawing.Size(331, 24)
        Me.LCIQucikMenuItem1.Text = "Qucik Menu Item 1:"
        Me.LCIQucikMenuItem1.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIQucikMenuItem2
        '
        Me.LCIQucikMenuItem2.Control = Me.ComboBoxEdit2
        Me.LCIQucikMenuItem2.Location = New System.Drawing.Point(0, 50)
        Me.LCIQucikMenuItem2.Name = "LCIQucikMenuItem2"
        Me.LCIQucikMenuItem2.Size = New System.Drawing.Size(331, 24)
        Me.LCIQucikMenuItem2.Text = "Qucik Menu Item 2:"
        Me.LCIQucikMenuItem2.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIQucikMenuItem3
        '
        Me.LCIQucikMenuItem3.Control = Me.ComboBoxEdit3
        Me.LCIQucikMenuItem3.Location = New System.Drawing.Point(0, 74)
        Me.LCIQucikMenuItem3.Name = "LCIQucikMenuItem3"
        Me.LCIQucikMenuItem3.Size = New System.Drawing.Size(331, 24)
        Me.LCIQucikMenuItem3.Text = "Qucik Menu Item 3:"
        Me.LCIQucikMenuItem3.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIQucikMenuItem4
        '
        Me.LCIQucikMenuItem4.Control = Me.ComboBoxEdit4
        Me.LCIQucikMenuItem4.Location = New System.Drawing.Point(0, 98)
        Me.LCIQucikMenuItem4.Name = "LCIQucikMenuItem4"
        Me.LCIQucikMenuItem4.Size = New System.Drawing.Size(331, 24)
        Me.LCIQucikMenuItem4.Text = "Qucik Menu Item 4:"
        Me.LCIQucikMenuItem4.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIQucikMenuItem5
        '
        Me.LCIQucikMenuItem5.Control = Me.ComboBoxEdit5
        Me.LCIQucikMenuItem5.Location = New System.Drawing.Point(0, 122)
        Me.LCIQucikMenuItem5.Name = "LCIQucikMenuItem5"
        Me.LCIQucikMenuItem5.Size = New System.Drawing.Size(331, 24)
        Me.LCIQucikMenuItem5.Text = "Qucik Menu Item 5:"
        Me.LCIQucikMenuItem5.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIQucikMenuItem6
        '
        Me.LCIQucikMenuItem6.Control = Me.ComboBoxEdit6
        Me.LCIQucikMenuItem6.Location = New System.Drawing.Point(0, 146)
        Me.LCIQucikMenuItem6.Name = "LCIQucikMenuItem6"
        Me.LCIQucikMenuItem6.Size = New System.Drawing.Size(331, 24)
        Me.LCIQucikMenuItem6.Text = "Qucik Menu Item 6:"
        Me.LCIQucikMenuItem6.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIQucikMenuItem7
        '
        Me.LCIQucikMenuItem7.Control = Me.ComboBoxEdit7
        Me.LCIQucikMenuItem7.Location = New System.Drawing.Point(0, 170)
        Me.LCIQucikMenuItem7.Name = "LCIQucikMenuItem7"
        Me.LCIQucikMenuItem7.Size = New System.Drawing.Size(331, 24)
        Me.LCIQucikMenuItem7.Text = "Qucik Menu Item 7:"
        Me.LCIQucikMenuItem7.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIQucikMenuItem8
        '
        Me.LCIQucikMenuItem8.Control = Me.ComboBoxEdit8
        Me.LCIQucikMenuItem8.Location = New System.Drawing.Point(0, 194)
        Me.LCIQucikMenuItem8.Name = "LCIQucikMenuItem8"
        Me.LCIQucikMenuItem8.Size = New System.Drawing.Size(331, 24)
        Me.LCIQucikMenuItem8.Text = "Qucik Menu Item 8:"
        Me.LCIQucikMenuItem8.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIQucikMenuItem9
        '
        Me.LCIQucikMenuItem9.Control = Me.ComboBoxEdit9
        Me.LCIQucikMenuItem9.Location = New System.Drawing.Point(0, 218)
        Me.LCIQucikMenuItem9.Name = "LCIQucikMenuItem9"
        Me.LCIQucikMenuItem9.Size = New System.Drawing.Size(331, 24)
        Me.LCIQucikMenuItem9.Text = "Qucik Menu Item 9:"
        Me.LCIQucikMenuItem9.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIQucikMenuItem10
        '
        Me.LCIQucikMenuItem10.Control = Me.ComboBoxEdit10
        Me.LCIQucikMenuItem10.Location = New System.Drawing.Point(0, 242)
        Me.LCIQucikMenuItem10.Name = "LCIQucikMenuItem10"
        Me.LCIQucikMenuItem10.Size = New System.Drawing.Size(331, 24)
        Me.LCIQucikMenuItem10.Text = "Qucik Menu Item 10:"
        Me.LCIQucikMenuItem10.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIQucikMenuItem11
        '
        Me.LCIQucikMenuItem11.Control = Me.ComboBoxEdit11
        Me.LCIQucikMenuItem11.Location = New System.Drawing.Point(0, 266)
        Me.LCIQucikMenuItem11.Name = "LCIQucikMenuItem11"
        Me.LCIQucikMenuItem11.Size = New System.Drawing.Size(331, 24)
        Me.LCIQucikMenuItem11.Text = "Qucik Menu Item 11:"
        Me.LCIQucikMenuItem11.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIQucikMenuItem12
        '
        Me.LCIQucikMenuItem12.Control = Me.ComboBoxEdit12
        Me.LCIQucikMenuItem12.Location = New System.Drawing.Point(0, 290)
        Me.LCIQucikMenuItem12.Name = "LCIQucikMenuItem12"
        Me.LCIQucikMenuItem12.Size = New System.Drawing.Size(331, 24)
        Me.LCIQucikMenuItem12.Text = "Qucik Menu Item 12:"
        Me.LCIQucikMenuItem12.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIQucikMenuItem13
        '
        Me.LCIQucikMenuItem13.Control = Me.ComboBoxEdit13
        Me.LCIQucikMenuItem13.Location = New System.Drawing.Point(0, 314)
        Me.LCIQucikMenuItem13.Name = "LCIQucikMenuItem13"
        Me.LCIQucikMenuItem13.Size = New System.Drawing.Size(331, 24)
        Me.LCIQucikMenuItem13.Text = "Qucik Menu Item 13:"
        Me.LCIQucikMenuItem13.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIQucikMenuItem14
        '
        Me.LCIQucikMenuItem14.Control = Me.ComboBoxEdit14
        Me.LCIQucikMenuItem14.Location = New System.Drawing.Point(0, 338)
        Me.LCIQucikMenuItem14.Name = "LCIQucikMenuItem14"
        Me.LCIQucikMenuItem14.Size = New System.Drawing.Size(331, 24)
        Me.LCIQucikMenuItem14.Text = "Qucik Menu Item 14:"
        Me.LCIQucikMenuItem14.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIQucikMenuItem15
        '
        Me.LCIQucikMenuItem15.Control = Me.ComboBoxEdit15
        Me.LCIQucikMenuItem15.Location = New System.Drawing.Point(0, 362)
        Me.LCIQucikMenuItem15.Name = "LCIQucikMenuItem15"
        Me.LCIQucikMenuItem15.Size = New System.Drawing.Size(331, 24)
        Me.LCIQucikMenuItem15.Text = "Qucik Menu Item 15:"
        Me.LCIQucikMenuItem15.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.CmdGetQuickKeyScreens
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 386)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(166, 26)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.CmdSetQuickKeyScreens
        Me.LayoutControlItem17.Location = New System.Drawing.Point(166, 386)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(165, 26)
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.CmdClearQuickKeyScreens
        Me.LayoutControlItem18.Location = New System.Drawing.Point(166, 412)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(165, 26)
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'LCIQuickDisplayTime
        '
        Me.LCIQuickDisplayTime.Control = Me.txtQuickDispTime
        Me.LCIQuickDisplayTime.Location = New System.Drawing.Point(166, 438)
        Me.LCIQuickDisplayTime.Name = "LCIQuickDisplayTime"
        Me.LCIQuickDisplayTime.Size = New System.Drawing.Size(165, 24)
        Me.LCIQuickDisplayTime.Text = "Quick Disp Time:"
        Me.LCIQuickDisplayTime.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIQuickTO
        '
        Me.LCIQuickTO.Control = Me.txtQuickTO
        Me.LCIQuickTO.Location = New System.Drawing.Point(0, 438)
        Me.LCIQuickTO.Name = "LCIQuickTO"
        Me.LCIQuickTO.Size = New System.Drawing.Size(166, 24)
        Me.LCIQuickTO.Text = "Quick t.o.:"
        Me.LCIQuickTO.TextSize = New System.Drawing.Size(99, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 412)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(166, 26)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 462)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(331, 11)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.CmdReadQuickKeyConfig
        Me.LayoutControlItem1.Location = New System.Drawing.Point(63, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(134, 26)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(134, 26)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(134, 26)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.CmdWriteQuickKeyConfig
        Me.LayoutControlItem2.Location = New System.Drawing.Point(197, 0)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(134, 26)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(134, 26)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(134, 26)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(63, 26)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'UCQuickKey
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GCQuickKey)
        Me.Name = "UCQuickKey"
        Me.Size = New System.Drawing.Size(355, 515)
        CType(Me.GCQuickKey, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCQuickKey.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtQuickTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQuickDispTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQucikMenuItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQucikMenuItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQucikMenuItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQucikMenuItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQucikMenuItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQucikMenuItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQucikMenuItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQucikMenuItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQucikMenuItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQucikMenuItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQucikMenuItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQucikMenuItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQucikMenuItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQucikMenuItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQucikMenuItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQuickDisplayTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIQuickTO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GCQuickKey As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtQuickTO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtQuickDispTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CmdClearQuickKeyScreens As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdSetQuickKeyScreens As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdGetQuickKeyScreens As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ComboBoxEdit15 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit14 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit13 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit12 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit11 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit10 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit9 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit8 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit7 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit6 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit5 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCIQucikMenuItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQucikMenuItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQucikMenuItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQucikMenuItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQucikMenuItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQucikMenuItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQucikMenuItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQucikMenuItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQucikMenuItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQucikMenuItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQucikMenuItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQucikMenuItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQucikMenuItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQucikMenuItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQucikMenuItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQuickDisplayTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIQuickTO As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CmdWriteQuickKeyConfig As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdReadQuickKeyConfig As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem

End Class
