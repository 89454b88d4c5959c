<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UCRegulator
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
        Me.GCRegulator = New DevExpress.XtraEditors.GroupControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.TEAutoVRC2PI = New DevExpress.XtraEditors.TextEdit()
        Me.TEVLCLower = New DevExpress.XtraEditors.TextEdit()
        Me.TEVLCUpper = New DevExpress.XtraEditors.TextEdit()
        Me.CMBVLCEnable = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TEAutoVRCPI = New DevExpress.XtraEditors.TextEdit()
        Me.TEAUTOVRCSet2 = New DevExpress.XtraEditors.TextEdit()
        Me.TEAutoVRCSet1 = New DevExpress.XtraEditors.TextEdit()
        Me.TEMJ3AVRC = New DevExpress.XtraEditors.TextEdit()
        Me.CMBVRCRemote = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TEVRCStage3 = New DevExpress.XtraEditors.TextEdit()
        Me.TEVRCStage2 = New DevExpress.XtraEditors.TextEdit()
        Me.TELocalStage1 = New DevExpress.XtraEditors.TextEdit()
        Me.TELocalVRC = New DevExpress.XtraEditors.TextEdit()
        Me.CMBVRCMode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMBVRCIn2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMBVRC1In = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TEVRCStat = New DevExpress.XtraEditors.TextEdit()
        Me.TEAltDelay = New DevExpress.XtraEditors.TextEdit()
        Me.TERevCompX = New DevExpress.XtraEditors.TextEdit()
        Me.TERevCompR = New DevExpress.XtraEditors.TextEdit()
        Me.TERevDelay = New DevExpress.XtraEditors.TextEdit()
        Me.TERevBW = New DevExpress.XtraEditors.TextEdit()
        Me.TERevVolts = New DevExpress.XtraEditors.TextEdit()
        Me.TEFwdCompX = New DevExpress.XtraEditors.TextEdit()
        Me.TEFwdDelay = New DevExpress.XtraEditors.TextEdit()
        Me.TEFwdBW = New DevExpress.XtraEditors.TextEdit()
        Me.TEFwdVolts = New DevExpress.XtraEditors.TextEdit()
        Me.TEFwdCompR = New DevExpress.XtraEditors.TextEdit()
        Me.CmdWrite = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdRead = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIFwdCompR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIFwdVolts = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIFwdBW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIFwdDelay = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIFwdCompX = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRevVolts = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRevBW = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRevDelay = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRevCompR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAltDelay = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVRCStat = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVRC1In = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVRC2In = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVRCMode = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILocalVRCP = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVrcStage1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVRCStage2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVRCStage3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVRCRemote = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMJ3AVRCP = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAutoVRCSet1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAutoVRCSet2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAutoVRC1PI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAutoVRC2PI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIGroupVLC = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIVLCLower = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVLCUpper = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVLCEnable = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIRevCompX = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.GCRegulator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCRegulator.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.TEAutoVRC2PI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEVLCLower.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEVLCUpper.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBVLCEnable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEAutoVRCPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEAUTOVRCSet2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEAutoVRCSet1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEMJ3AVRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBVRCRemote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEVRCStage3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEVRCStage2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TELocalStage1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TELocalVRC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBVRCMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBVRCIn2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBVRC1In.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEVRCStat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEAltDelay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TERevCompX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TERevCompR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TERevDelay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TERevBW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TERevVolts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEFwdCompX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEFwdDelay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEFwdBW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEFwdVolts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEFwdCompR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFwdCompR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFwdVolts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFwdBW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFwdDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIFwdCompX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRevVolts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRevBW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRevDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRevCompR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAltDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVRCStat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVRC1In, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVRC2In, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVRCMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILocalVRCP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVrcStage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVRCStage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVRCStage3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVRCRemote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMJ3AVRCP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAutoVRCSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAutoVRCSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAutoVRC1PI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAutoVRC2PI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIGroupVLC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVLCLower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVLCUpper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVLCEnable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRevCompX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCRegulator
        '
        Me.GCRegulator.Controls.Add(Me.LayoutControl1)
        Me.GCRegulator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCRegulator.Location = New System.Drawing.Point(0, 0)
        Me.GCRegulator.Name = "GCRegulator"
        Me.GCRegulator.Size = New System.Drawing.Size(522, 566)
        Me.GCRegulator.TabIndex = 1
        Me.GCRegulator.Text = "Regulator"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.TEAutoVRC2PI)
        Me.LayoutControl1.Controls.Add(Me.TEVLCLower)
        Me.LayoutControl1.Controls.Add(Me.TEVLCUpper)
        Me.LayoutControl1.Controls.Add(Me.CMBVLCEnable)
        Me.LayoutControl1.Controls.Add(Me.TEAutoVRCPI)
        Me.LayoutControl1.Controls.Add(Me.TEAUTOVRCSet2)
        Me.LayoutControl1.Controls.Add(Me.TEAutoVRCSet1)
        Me.LayoutControl1.Controls.Add(Me.TEMJ3AVRC)
        Me.LayoutControl1.Controls.Add(Me.CMBVRCRemote)
        Me.LayoutControl1.Controls.Add(Me.TEVRCStage3)
        Me.LayoutControl1.Controls.Add(Me.TEVRCStage2)
        Me.LayoutControl1.Controls.Add(Me.TELocalStage1)
        Me.LayoutControl1.Controls.Add(Me.TELocalVRC)
        Me.LayoutControl1.Controls.Add(Me.CMBVRCMode)
        Me.LayoutControl1.Controls.Add(Me.CMBVRCIn2)
        Me.LayoutControl1.Controls.Add(Me.CMBVRC1In)
        Me.LayoutControl1.Controls.Add(Me.TEVRCStat)
        Me.LayoutControl1.Controls.Add(Me.TEAltDelay)
        Me.LayoutControl1.Controls.Add(Me.TERevCompX)
        Me.LayoutControl1.Controls.Add(Me.TERevCompR)
        Me.LayoutControl1.Controls.Add(Me.TERevDelay)
        Me.LayoutControl1.Controls.Add(Me.TERevBW)
        Me.LayoutControl1.Controls.Add(Me.TERevVolts)
        Me.LayoutControl1.Controls.Add(Me.TEFwdCompX)
        Me.LayoutControl1.Controls.Add(Me.TEFwdDelay)
        Me.LayoutControl1.Controls.Add(Me.TEFwdBW)
        Me.LayoutControl1.Controls.Add(Me.TEFwdVolts)
        Me.LayoutControl1.Controls.Add(Me.TEFwdCompR)
        Me.LayoutControl1.Controls.Add(Me.CmdWrite)
        Me.LayoutControl1.Controls.Add(Me.CmdRead)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup4
        Me.LayoutControl1.Size = New System.Drawing.Size(518, 544)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'TEAutoVRC2PI
        '
        Me.TEAutoVRC2PI.Location = New System.Drawing.Point(341, 374)
        Me.TEAutoVRC2PI.Name = "TEAutoVRC2PI"
        Me.TEAutoVRC2PI.Size = New System.Drawing.Size(165, 20)
        Me.TEAutoVRC2PI.StyleController = Me.LayoutControl1
        Me.TEAutoVRC2PI.TabIndex = 31
        Me.TEAutoVRC2PI.Tag = "2,35"
        '
        'TEVLCLower
        '
        Me.TEVLCLower.Location = New System.Drawing.Point(353, 476)
        Me.TEVLCLower.Name = "TEVLCLower"
        Me.TEVLCLower.Size = New System.Drawing.Size(141, 20)
        Me.TEVLCLower.StyleController = Me.LayoutControl1
        Me.TEVLCLower.TabIndex = 30
        Me.TEVLCLower.Tag = "2,28"
        '
        'TEVLCUpper
        '
        Me.TEVLCUpper.Location = New System.Drawing.Point(353, 452)
        Me.TEVLCUpper.Name = "TEVLCUpper"
        Me.TEVLCUpper.Size = New System.Drawing.Size(141, 20)
        Me.TEVLCUpper.StyleController = Me.LayoutControl1
        Me.TEVLCUpper.TabIndex = 29
        Me.TEVLCUpper.Tag = "2,27"
        '
        'CMBVLCEnable
        '
        Me.CMBVLCEnable.Location = New System.Drawing.Point(353, 428)
        Me.CMBVLCEnable.Name = "CMBVLCEnable"
        Me.CMBVLCEnable.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBVLCEnable.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBVLCEnable.Size = New System.Drawing.Size(141, 20)
        Me.CMBVLCEnable.StyleController = Me.LayoutControl1
        Me.CMBVLCEnable.TabIndex = 28
        Me.CMBVLCEnable.Tag = "2,26"
        '
        'TEAutoVRCPI
        '
        Me.TEAutoVRCPI.Location = New System.Drawing.Point(341, 350)
        Me.TEAutoVRCPI.Name = "TEAutoVRCPI"
        Me.TEAutoVRCPI.Size = New System.Drawing.Size(165, 20)
        Me.TEAutoVRCPI.StyleController = Me.LayoutControl1
        Me.TEAutoVRCPI.TabIndex = 27
        Me.TEAutoVRCPI.Tag = "2,34"
        '
        'TEAUTOVRCSet2
        '
        Me.TEAUTOVRCSet2.Location = New System.Drawing.Point(341, 326)
        Me.TEAUTOVRCSet2.Name = "TEAUTOVRCSet2"
        Me.TEAUTOVRCSet2.Size = New System.Drawing.Size(165, 20)
        Me.TEAUTOVRCSet2.StyleController = Me.LayoutControl1
        Me.TEAUTOVRCSet2.TabIndex = 26
        Me.TEAUTOVRCSet2.Tag = "2,37"
        '
        'TEAutoVRCSet1
        '
        Me.TEAutoVRCSet1.Location = New System.Drawing.Point(341, 302)
        Me.TEAutoVRCSet1.Name = "TEAutoVRCSet1"
        Me.TEAutoVRCSet1.Size = New System.Drawing.Size(165, 20)
        Me.TEAutoVRCSet1.StyleController = Me.LayoutControl1
        Me.TEAutoVRCSet1.TabIndex = 25
        Me.TEAutoVRCSet1.Tag = "2,36"
        '
        'TEMJ3AVRC
        '
        Me.TEMJ3AVRC.Location = New System.Drawing.Point(341, 278)
        Me.TEMJ3AVRC.Name = "TEMJ3AVRC"
        Me.TEMJ3AVRC.Size = New System.Drawing.Size(165, 20)
        Me.TEMJ3AVRC.StyleController = Me.LayoutControl1
        Me.TEMJ3AVRC.TabIndex = 24
        Me.TEMJ3AVRC.Tag = "10,15"
        '
        'CMBVRCRemote
        '
        Me.CMBVRCRemote.Location = New System.Drawing.Point(341, 254)
        Me.CMBVRCRemote.Name = "CMBVRCRemote"
        Me.CMBVRCRemote.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBVRCRemote.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBVRCRemote.Size = New System.Drawing.Size(165, 20)
        Me.CMBVRCRemote.StyleController = Me.LayoutControl1
        Me.CMBVRCRemote.TabIndex = 23
        Me.CMBVRCRemote.Tag = "10,14"
        '
        'TEVRCStage3
        '
        Me.TEVRCStage3.Location = New System.Drawing.Point(341, 230)
        Me.TEVRCStage3.Name = "TEVRCStage3"
        Me.TEVRCStage3.Size = New System.Drawing.Size(165, 20)
        Me.TEVRCStage3.StyleController = Me.LayoutControl1
        Me.TEVRCStage3.TabIndex = 22
        Me.TEVRCStage3.Tag = "2,33"
        '
        'TEVRCStage2
        '
        Me.TEVRCStage2.Location = New System.Drawing.Point(341, 206)
        Me.TEVRCStage2.Name = "TEVRCStage2"
        Me.TEVRCStage2.Size = New System.Drawing.Size(165, 20)
        Me.TEVRCStage2.StyleController = Me.LayoutControl1
        Me.TEVRCStage2.TabIndex = 21
        Me.TEVRCStage2.Tag = "2,32"
        '
        'TELocalStage1
        '
        Me.TELocalStage1.Location = New System.Drawing.Point(341, 182)
        Me.TELocalStage1.Name = "TELocalStage1"
        Me.TELocalStage1.Size = New System.Drawing.Size(165, 20)
        Me.TELocalStage1.StyleController = Me.LayoutControl1
        Me.TELocalStage1.TabIndex = 20
        Me.TELocalStage1.Tag = "2,31"
        '
        'TELocalVRC
        '
        Me.TELocalVRC.Location = New System.Drawing.Point(341, 158)
        Me.TELocalVRC.Name = "TELocalVRC"
        Me.TELocalVRC.Size = New System.Drawing.Size(165, 20)
        Me.TELocalVRC.StyleController = Me.LayoutControl1
        Me.TELocalVRC.TabIndex = 19
        Me.TELocalVRC.Tag = "2,30"
        '
        'CMBVRCMode
        '
        Me.CMBVRCMode.Location = New System.Drawing.Point(341, 134)
        Me.CMBVRCMode.Name = "CMBVRCMode"
        Me.CMBVRCMode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBVRCMode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBVRCMode.Size = New System.Drawing.Size(165, 20)
        Me.CMBVRCMode.StyleController = Me.LayoutControl1
        Me.CMBVRCMode.TabIndex = 18
        Me.CMBVRCMode.Tag = "2,29"
        '
        'CMBVRCIn2
        '
        Me.CMBVRCIn2.Location = New System.Drawing.Point(341, 110)
        Me.CMBVRCIn2.Name = "CMBVRCIn2"
        Me.CMBVRCIn2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBVRCIn2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBVRCIn2.Size = New System.Drawing.Size(165, 20)
        Me.CMBVRCIn2.StyleController = Me.LayoutControl1
        Me.CMBVRCIn2.TabIndex = 17
        Me.CMBVRCIn2.Tag = "10,155"
        '
        'CMBVRC1In
        '
        Me.CMBVRC1In.Location = New System.Drawing.Point(341, 86)
        Me.CMBVRC1In.Name = "CMBVRC1In"
        Me.CMBVRC1In.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBVRC1In.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CMBVRC1In.Size = New System.Drawing.Size(165, 20)
        Me.CMBVRC1In.StyleController = Me.LayoutControl1
        Me.CMBVRC1In.TabIndex = 16
        Me.CMBVRC1In.Tag = "10,154"
        '
        'TEVRCStat
        '
        Me.TEVRCStat.Location = New System.Drawing.Point(341, 62)
        Me.TEVRCStat.Name = "TEVRCStat"
        Me.TEVRCStat.Size = New System.Drawing.Size(165, 20)
        Me.TEVRCStat.StyleController = Me.LayoutControl1
        Me.TEVRCStat.TabIndex = 15
        Me.TEVRCStat.Tag = "10,41"
        '
        'TEAltDelay
        '
        Me.TEAltDelay.Location = New System.Drawing.Point(341, 38)
        Me.TEAltDelay.Name = "TEAltDelay"
        Me.TEAltDelay.Size = New System.Drawing.Size(165, 20)
        Me.TEAltDelay.StyleController = Me.LayoutControl1
        Me.TEAltDelay.TabIndex = 14
        Me.TEAltDelay.Tag = "10,156"
        '
        'TERevCompX
        '
        Me.TERevCompX.Location = New System.Drawing.Point(91, 254)
        Me.TERevCompX.Name = "TERevCompX"
        Me.TERevCompX.Size = New System.Drawing.Size(167, 20)
        Me.TERevCompX.StyleController = Me.LayoutControl1
        Me.TERevCompX.TabIndex = 13
        Me.TERevCompX.Tag = "2,9"
        '
        'TERevCompR
        '
        Me.TERevCompR.Location = New System.Drawing.Point(91, 230)
        Me.TERevCompR.Name = "TERevCompR"
        Me.TERevCompR.Size = New System.Drawing.Size(167, 20)
        Me.TERevCompR.StyleController = Me.LayoutControl1
        Me.TERevCompR.TabIndex = 12
        Me.TERevCompR.Tag = "2,10"
        '
        'TERevDelay
        '
        Me.TERevDelay.Location = New System.Drawing.Point(91, 206)
        Me.TERevDelay.Name = "TERevDelay"
        Me.TERevDelay.Size = New System.Drawing.Size(167, 20)
        Me.TERevDelay.StyleController = Me.LayoutControl1
        Me.TERevDelay.TabIndex = 11
        Me.TERevDelay.Tag = "2,13"
        '
        'TERevBW
        '
        Me.TERevBW.Location = New System.Drawing.Point(91, 182)
        Me.TERevBW.Name = "TERevBW"
        Me.TERevBW.Size = New System.Drawing.Size(167, 20)
        Me.TERevBW.StyleController = Me.LayoutControl1
        Me.TERevBW.TabIndex = 10
        Me.TERevBW.Tag = "2,8"
        '
        'TERevVolts
        '
        Me.TERevVolts.Location = New System.Drawing.Point(91, 158)
        Me.TERevVolts.Name = "TERevVolts"
        Me.TERevVolts.Size = New System.Drawing.Size(167, 20)
        Me.TERevVolts.StyleController = Me.LayoutControl1
        Me.TERevVolts.TabIndex = 9
        Me.TERevVolts.Tag = "2,12"
        '
        'TEFwdCompX
        '
        Me.TEFwdCompX.Location = New System.Drawing.Point(91, 134)
        Me.TEFwdCompX.Name = "TEFwdCompX"
        Me.TEFwdCompX.Size = New System.Drawing.Size(167, 20)
        Me.TEFwdCompX.StyleController = Me.LayoutControl1
        Me.TEFwdCompX.TabIndex = 8
        Me.TEFwdCompX.Tag = "2,21"
        '
        'TEFwdDelay
        '
        Me.TEFwdDelay.Location = New System.Drawing.Point(91, 86)
        Me.TEFwdDelay.Name = "TEFwdDelay"
        Me.TEFwdDelay.Size = New System.Drawing.Size(167, 20)
        Me.TEFwdDelay.StyleController = Me.LayoutControl1
        Me.TEFwdDelay.TabIndex = 7
        Me.TEFwdDelay.Tag = "2,25"
        '
        'TEFwdBW
        '
        Me.TEFwdBW.Location = New System.Drawing.Point(91, 62)
        Me.TEFwdBW.Name = "TEFwdBW"
        Me.TEFwdBW.Size = New System.Drawing.Size(167, 20)
        Me.TEFwdBW.StyleController = Me.LayoutControl1
        Me.TEFwdBW.TabIndex = 6
        Me.TEFwdBW.Tag = "2,20"
        '
        'TEFwdVolts
        '
        Me.TEFwdVolts.Location = New System.Drawing.Point(91, 38)
        Me.TEFwdVolts.Name = "TEFwdVolts"
        Me.TEFwdVolts.Size = New System.Drawing.Size(167, 20)
        Me.TEFwdVolts.StyleController = Me.LayoutControl1
        Me.TEFwdVolts.TabIndex = 5
        Me.TEFwdVolts.Tag = "2,24"
        '
        'TEFwdCompR
        '
        Me.TEFwdCompR.Location = New System.Drawing.Point(91, 110)
        Me.TEFwdCompR.Name = "TEFwdCompR"
        Me.TEFwdCompR.Size = New System.Drawing.Size(167, 20)
        Me.TEFwdCompR.StyleController = Me.LayoutControl1
        Me.TEFwdCompR.TabIndex = 4
        Me.TEFwdCompR.Tag = "2,22"
        '
        'CmdWrite
        '
        Me.CmdWrite.Enabled = False
        Me.CmdWrite.Location = New System.Drawing.Point(167, 12)
        Me.CmdWrite.Name = "CmdWrite"
        Me.CmdWrite.Size = New System.Drawing.Size(80, 22)
        Me.CmdWrite.StyleController = Me.LayoutControl1
        Me.CmdWrite.TabIndex = 16
        Me.CmdWrite.Tag = "3"
        Me.CmdWrite.Text = "Write"
        '
        'CmdRead
        '
        Me.CmdRead.Enabled = False
        Me.CmdRead.Location = New System.Drawing.Point(92, 12)
        Me.CmdRead.Name = "CmdRead"
        Me.CmdRead.Size = New System.Drawing.Size(71, 22)
        Me.CmdRead.StyleController = Me.LayoutControl1
        Me.CmdRead.TabIndex = 12
        Me.CmdRead.Tag = "3"
        Me.CmdRead.Text = "Read"
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIFwdCompR, Me.LCIFwdVolts, Me.LCIFwdBW, Me.LCIFwdDelay, Me.LCIFwdCompX, Me.LCIRevVolts, Me.LCIRevBW, Me.LCIRevDelay, Me.LCIRevCompR, Me.LCIAltDelay, Me.LCIVRCStat, Me.LCIVRC1In, Me.LCIVRC2In, Me.LCIVRCMode, Me.LCILocalVRCP, Me.LCIVrcStage1, Me.LCIVRCStage2, Me.LCIVRCStage3, Me.LCIVRCRemote, Me.LCIMJ3AVRCP, Me.LCIAutoVRCSet1, Me.LCIAutoVRCSet2, Me.LCIAutoVRC1PI, Me.LCIAutoVRC2PI, Me.LCIGroupVLC, Me.EmptySpaceItem3, Me.EmptySpaceItem5, Me.LayoutControlItem4, Me.LayoutControlItem3, Me.EmptySpaceItem6, Me.EmptySpaceItem7, Me.EmptySpaceItem1, Me.LCIRevCompX})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "Root"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(518, 544)
        Me.LayoutControlGroup4.TextVisible = False
        '
        'LCIFwdCompR
        '
        Me.LCIFwdCompR.Control = Me.TEFwdCompR
        Me.LCIFwdCompR.Location = New System.Drawing.Point(0, 98)
        Me.LCIFwdCompR.Name = "LCIFwdCompR"
        Me.LCIFwdCompR.Size = New System.Drawing.Size(250, 24)
        Me.LCIFwdCompR.Text = "Fwd Comp(R):"
        Me.LCIFwdCompR.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIFwdVolts
        '
        Me.LCIFwdVolts.Control = Me.TEFwdVolts
        Me.LCIFwdVolts.Location = New System.Drawing.Point(0, 26)
        Me.LCIFwdVolts.Name = "LCIFwdVolts"
        Me.LCIFwdVolts.Size = New System.Drawing.Size(250, 24)
        Me.LCIFwdVolts.Text = "Fwd Volts:"
        Me.LCIFwdVolts.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIFwdBW
        '
        Me.LCIFwdBW.Control = Me.TEFwdBW
        Me.LCIFwdBW.CustomizationFormText = "Fwd BW:"
        Me.LCIFwdBW.Location = New System.Drawing.Point(0, 50)
        Me.LCIFwdBW.Name = "LCIFwdBW"
        Me.LCIFwdBW.Size = New System.Drawing.Size(250, 24)
        Me.LCIFwdBW.Text = "Fwd BW:"
        Me.LCIFwdBW.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIFwdDelay
        '
        Me.LCIFwdDelay.Control = Me.TEFwdDelay
        Me.LCIFwdDelay.Location = New System.Drawing.Point(0, 74)
        Me.LCIFwdDelay.Name = "LCIFwdDelay"
        Me.LCIFwdDelay.Size = New System.Drawing.Size(250, 24)
        Me.LCIFwdDelay.Text = "Fwd Delay:"
        Me.LCIFwdDelay.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIFwdCompX
        '
        Me.LCIFwdCompX.Control = Me.TEFwdCompX
        Me.LCIFwdCompX.Location = New System.Drawing.Point(0, 122)
        Me.LCIFwdCompX.Name = "LCIFwdCompX"
        Me.LCIFwdCompX.Size = New System.Drawing.Size(250, 24)
        Me.LCIFwdCompX.Text = "Fwd Comp(X):"
        Me.LCIFwdCompX.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIRevVolts
        '
        Me.LCIRevVolts.Control = Me.TERevVolts
        Me.LCIRevVolts.Location = New System.Drawing.Point(0, 146)
        Me.LCIRevVolts.Name = "LCIRevVolts"
        Me.LCIRevVolts.Size = New System.Drawing.Size(250, 24)
        Me.LCIRevVolts.Text = "Rev Volts:"
        Me.LCIRevVolts.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIRevBW
        '
        Me.LCIRevBW.Control = Me.TERevBW
        Me.LCIRevBW.Location = New System.Drawing.Point(0, 170)
        Me.LCIRevBW.Name = "LCIRevBW"
        Me.LCIRevBW.Size = New System.Drawing.Size(250, 24)
        Me.LCIRevBW.Text = "Rew BW:"
        Me.LCIRevBW.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIRevDelay
        '
        Me.LCIRevDelay.Control = Me.TERevDelay
        Me.LCIRevDelay.Location = New System.Drawing.Point(0, 194)
        Me.LCIRevDelay.Name = "LCIRevDelay"
        Me.LCIRevDelay.Size = New System.Drawing.Size(250, 24)
        Me.LCIRevDelay.Text = "Rev Delay:"
        Me.LCIRevDelay.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIRevCompR
        '
        Me.LCIRevCompR.Control = Me.TERevCompR
        Me.LCIRevCompR.Location = New System.Drawing.Point(0, 218)
        Me.LCIRevCompR.Name = "LCIRevCompR"
        Me.LCIRevCompR.Size = New System.Drawing.Size(250, 24)
        Me.LCIRevCompR.Text = "Rev Comp(R):"
        Me.LCIRevCompR.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIAltDelay
        '
        Me.LCIAltDelay.Control = Me.TEAltDelay
        Me.LCIAltDelay.Location = New System.Drawing.Point(250, 26)
        Me.LCIAltDelay.Name = "LCIAltDelay"
        Me.LCIAltDelay.Size = New System.Drawing.Size(248, 24)
        Me.LCIAltDelay.Text = "Alt Delay:"
        Me.LCIAltDelay.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIVRCStat
        '
        Me.LCIVRCStat.Control = Me.TEVRCStat
        Me.LCIVRCStat.Location = New System.Drawing.Point(250, 50)
        Me.LCIVRCStat.Name = "LCIVRCStat"
        Me.LCIVRCStat.Size = New System.Drawing.Size(248, 24)
        Me.LCIVRCStat.Text = "VRC Stat:"
        Me.LCIVRCStat.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIVRC1In
        '
        Me.LCIVRC1In.Control = Me.CMBVRC1In
        Me.LCIVRC1In.Location = New System.Drawing.Point(250, 74)
        Me.LCIVRC1In.Name = "LCIVRC1In"
        Me.LCIVRC1In.Size = New System.Drawing.Size(248, 24)
        Me.LCIVRC1In.Text = "VRC1 In:"
        Me.LCIVRC1In.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIVRC2In
        '
        Me.LCIVRC2In.Control = Me.CMBVRCIn2
        Me.LCIVRC2In.Location = New System.Drawing.Point(250, 98)
        Me.LCIVRC2In.Name = "LCIVRC2In"
        Me.LCIVRC2In.Size = New System.Drawing.Size(248, 24)
        Me.LCIVRC2In.Text = "VRC2 In:"
        Me.LCIVRC2In.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIVRCMode
        '
        Me.LCIVRCMode.Control = Me.CMBVRCMode
        Me.LCIVRCMode.Location = New System.Drawing.Point(250, 122)
        Me.LCIVRCMode.Name = "LCIVRCMode"
        Me.LCIVRCMode.Size = New System.Drawing.Size(248, 24)
        Me.LCIVRCMode.Text = "VRC Mode:"
        Me.LCIVRCMode.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCILocalVRCP
        '
        Me.LCILocalVRCP.Control = Me.TELocalVRC
        Me.LCILocalVRCP.Location = New System.Drawing.Point(250, 146)
        Me.LCILocalVRCP.Name = "LCILocalVRCP"
        Me.LCILocalVRCP.Size = New System.Drawing.Size(248, 24)
        Me.LCILocalVRCP.Text = "Local VRC %:"
        Me.LCILocalVRCP.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIVrcStage1
        '
        Me.LCIVrcStage1.Control = Me.TELocalStage1
        Me.LCIVrcStage1.Location = New System.Drawing.Point(250, 170)
        Me.LCIVrcStage1.Name = "LCIVrcStage1"
        Me.LCIVrcStage1.Size = New System.Drawing.Size(248, 24)
        Me.LCIVrcStage1.Text = "VRC Stage 1:"
        Me.LCIVrcStage1.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIVRCStage2
        '
        Me.LCIVRCStage2.Control = Me.TEVRCStage2
        Me.LCIVRCStage2.Location = New System.Drawing.Point(250, 194)
        Me.LCIVRCStage2.Name = "LCIVRCStage2"
        Me.LCIVRCStage2.Size = New System.Drawing.Size(248, 24)
        Me.LCIVRCStage2.Text = "VRC Stage 2:"
        Me.LCIVRCStage2.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIVRCStage3
        '
        Me.LCIVRCStage3.Control = Me.TEVRCStage3
        Me.LCIVRCStage3.Location = New System.Drawing.Point(250, 218)
        Me.LCIVRCStage3.Name = "LCIVRCStage3"
        Me.LCIVRCStage3.Size = New System.Drawing.Size(248, 24)
        Me.LCIVRCStage3.Text = "VRC Stage 3:"
        Me.LCIVRCStage3.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIVRCRemote
        '
        Me.LCIVRCRemote.Control = Me.CMBVRCRemote
        Me.LCIVRCRemote.Location = New System.Drawing.Point(250, 242)
        Me.LCIVRCRemote.Name = "LCIVRCRemote"
        Me.LCIVRCRemote.Size = New System.Drawing.Size(248, 24)
        Me.LCIVRCRemote.Text = "VRC Remote:"
        Me.LCIVRCRemote.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIMJ3AVRCP
        '
        Me.LCIMJ3AVRCP.Control = Me.TEMJ3AVRC
        Me.LCIMJ3AVRCP.Location = New System.Drawing.Point(250, 266)
        Me.LCIMJ3AVRCP.Name = "LCIMJ3AVRCP"
        Me.LCIMJ3AVRCP.Size = New System.Drawing.Size(248, 24)
        Me.LCIMJ3AVRCP.Text = "MJ3A VRC%:"
        Me.LCIMJ3AVRCP.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIAutoVRCSet1
        '
        Me.LCIAutoVRCSet1.Control = Me.TEAutoVRCSet1
        Me.LCIAutoVRCSet1.Location = New System.Drawing.Point(250, 290)
        Me.LCIAutoVRCSet1.Name = "LCIAutoVRCSet1"
        Me.LCIAutoVRCSet1.Size = New System.Drawing.Size(248, 24)
        Me.LCIAutoVRCSet1.Text = "AUTOVRC set1:"
        Me.LCIAutoVRCSet1.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIAutoVRCSet2
        '
        Me.LCIAutoVRCSet2.Control = Me.TEAUTOVRCSet2
        Me.LCIAutoVRCSet2.Location = New System.Drawing.Point(250, 314)
        Me.LCIAutoVRCSet2.Name = "LCIAutoVRCSet2"
        Me.LCIAutoVRCSet2.Size = New System.Drawing.Size(248, 24)
        Me.LCIAutoVRCSet2.Text = "AUTOVRC set2:"
        Me.LCIAutoVRCSet2.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIAutoVRC1PI
        '
        Me.LCIAutoVRC1PI.Control = Me.TEAutoVRCPI
        Me.LCIAutoVRC1PI.Location = New System.Drawing.Point(250, 338)
        Me.LCIAutoVRC1PI.Name = "LCIAutoVRC1PI"
        Me.LCIAutoVRC1PI.Size = New System.Drawing.Size(248, 24)
        Me.LCIAutoVRC1PI.Text = "AUTOVRC1 %I:"
        Me.LCIAutoVRC1PI.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIAutoVRC2PI
        '
        Me.LCIAutoVRC2PI.Control = Me.TEAutoVRC2PI
        Me.LCIAutoVRC2PI.Location = New System.Drawing.Point(250, 362)
        Me.LCIAutoVRC2PI.Name = "LCIAutoVRC2PI"
        Me.LCIAutoVRC2PI.Size = New System.Drawing.Size(248, 24)
        Me.LCIAutoVRC2PI.Text = "AUTOVRC2 %I:"
        Me.LCIAutoVRC2PI.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIGroupVLC
        '
        Me.LCIGroupVLC.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIVLCLower, Me.LCIVLCUpper, Me.LCIVLCEnable})
        Me.LCIGroupVLC.Location = New System.Drawing.Point(250, 386)
        Me.LCIGroupVLC.Name = "LCIGroupVLC"
        Me.LCIGroupVLC.Size = New System.Drawing.Size(248, 138)
        Me.LCIGroupVLC.Text = " "
        '
        'LCIVLCLower
        '
        Me.LCIVLCLower.Control = Me.TEVLCLower
        Me.LCIVLCLower.Location = New System.Drawing.Point(0, 48)
        Me.LCIVLCLower.Name = "LCIVLCLower"
        Me.LCIVLCLower.Size = New System.Drawing.Size(224, 48)
        Me.LCIVLCLower.Text = "VLC Lower:"
        Me.LCIVLCLower.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIVLCUpper
        '
        Me.LCIVLCUpper.Control = Me.TEVLCUpper
        Me.LCIVLCUpper.Location = New System.Drawing.Point(0, 24)
        Me.LCIVLCUpper.Name = "LCIVLCUpper"
        Me.LCIVLCUpper.Size = New System.Drawing.Size(224, 24)
        Me.LCIVLCUpper.Text = "VLC Upper:"
        Me.LCIVLCUpper.TextSize = New System.Drawing.Size(76, 13)
        '
        'LCIVLCEnable
        '
        Me.LCIVLCEnable.Control = Me.CMBVLCEnable
        Me.LCIVLCEnable.Location = New System.Drawing.Point(0, 0)
        Me.LCIVLCEnable.Name = "LCIVLCEnable"
        Me.LCIVLCEnable.Size = New System.Drawing.Size(224, 24)
        Me.LCIVLCEnable.Text = "VLC Enable:"
        Me.LCIVLCEnable.TextSize = New System.Drawing.Size(76, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(82, 26)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(250, 0)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(248, 26)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.CmdRead
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItemRead"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(82, 0)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(73, 26)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(73, 26)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 2, 2, 2)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(73, 26)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.Text = "LayoutControlItemRead"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.CmdWrite
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItemWrite"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(155, 0)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItemWrite"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LCIRevCompX
        '
        Me.LCIRevCompX.Control = Me.TERevCompX
        Me.LCIRevCompX.Location = New System.Drawing.Point(0, 242)
        Me.LCIRevCompX.Name = "LCIRevCompX"
        Me.LCIRevCompX.Size = New System.Drawing.Size(250, 24)
        Me.LCIRevCompX.Text = "Rev Comp(X):"
        Me.LCIRevCompX.TextSize = New System.Drawing.Size(76, 13)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 266)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(250, 153)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 419)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(250, 105)
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(239, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(11, 26)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'UCRegulator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GCRegulator)
        Me.Name = "UCRegulator"
        Me.Size = New System.Drawing.Size(522, 566)
        CType(Me.GCRegulator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCRegulator.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.TEAutoVRC2PI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEVLCLower.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEVLCUpper.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBVLCEnable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEAutoVRCPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEAUTOVRCSet2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEAutoVRCSet1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEMJ3AVRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBVRCRemote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEVRCStage3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEVRCStage2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TELocalStage1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TELocalVRC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBVRCMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBVRCIn2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBVRC1In.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEVRCStat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEAltDelay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TERevCompX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TERevCompR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TERevDelay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TERevBW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TERevVolts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEFwdCompX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEFwdDelay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEFwdBW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEFwdVolts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEFwdCompR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFwdCompR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFwdVolts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFwdBW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFwdDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIFwdCompX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRevVolts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRevBW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRevDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRevCompR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAltDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVRCStat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVRC1In, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVRC2In, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVRCMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILocalVRCP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVrcStage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVRCStage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVRCStage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVRCRemote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMJ3AVRCP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAutoVRCSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAutoVRCSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAutoVRC1PI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAutoVRC2PI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIGroupVLC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVLCLower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVLCUpper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVLCEnable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRevCompX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GCRegulator As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents TEAutoVRC2PI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEVLCLower As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEVLCUpper As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CMBVLCEnable As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TEAutoVRCPI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEAUTOVRCSet2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEAutoVRCSet1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEMJ3AVRC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CMBVRCRemote As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TEVRCStage3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEVRCStage2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TELocalStage1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TELocalVRC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CMBVRCMode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMBVRCIn2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMBVRC1In As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TEVRCStat As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEAltDelay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TERevCompX As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TERevCompR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TERevDelay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TERevBW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TERevVolts As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEFwdCompX As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEFwdDelay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEFwdBW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEFwdVolts As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEFwdCompR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CmdWrite As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdRead As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIFwdCompR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIFwdVolts As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIFwdBW As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIFwdDelay As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIFwdCompX As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRevVolts As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRevBW As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRevDelay As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRevCompR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAltDelay As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIVRCStat As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIVRC1In As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIVRC2In As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIVRCMode As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILocalVRCP As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIVrcStage1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIVRCStage2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIVRCStage3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIVRCRemote As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMJ3AVRCP As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAutoVRCSet1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAutoVRCSet2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAutoVRC1PI As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAutoVRC2PI As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIGroupVLC As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIVLCLower As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIVLCUpper As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIVLCEnable As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIRevCompX As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem

End Class
