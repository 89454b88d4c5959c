<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDiagnostics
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
        Me.GCDiagnostics = New DevExpress.XtraEditors.GroupControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CBEInitDataPort = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtMAC = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPhaDeg = New DevExpress.XtraEditors.TextEdit()
        Me.txtNeutralCount = New DevExpress.XtraEditors.TextEdit()
        Me.CMDGetDiagnostics = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdWrite = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdRead = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbNeutralIn = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPostTapTime = New DevExpress.XtraEditors.TextEdit()
        Me.txtPreTapTime = New DevExpress.XtraEditors.TextEdit()
        Me.txtTapInPulse = New DevExpress.XtraEditors.TextEdit()
        Me.cmbTapInType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbTapIn = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtTapChgTO = New DevExpress.XtraEditors.TextEdit()
        Me.cmdFixedRLOnTime = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtRLOffTime = New DevExpress.XtraEditors.TextEdit()
        Me.txtRLOnTime = New DevExpress.XtraEditors.TextEdit()
        Me.txtCCal = New DevExpress.XtraEditors.TextEdit()
        Me.txtP2Cal = New DevExpress.XtraEditors.TextEdit()
        Me.txtU2Cal = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIU2Cal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIP2Cal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCICCal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRLonTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRLOffTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciFixedRLOnTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTapChgTO = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTapIn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTapInType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTapInPulse = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPreTapTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPostTapTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciNeutralIn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCINeutralCount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPhaDeg = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCCInput = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMAC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciInitDataPort = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.GCDiagnostics, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCDiagnostics.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.CBEInitDataPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMAC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhaDeg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNeutralCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbNeutralIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPostTapTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreTapTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTapInPulse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTapInType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTapIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTapChgTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdFixedRLOnTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRLOffTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRLOnTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCCal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP2Cal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtU2Cal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIU2Cal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIP2Cal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCICCal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRLonTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRLOffTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciFixedRLOnTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTapChgTO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTapIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTapInType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTapInPulse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPreTapTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPostTapTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciNeutralIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCINeutralCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPhaDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCCInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMAC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciInitDataPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCDiagnostics
        '
        Me.GCDiagnostics.Controls.Add(Me.LayoutControl1)
        Me.GCDiagnostics.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCDiagnostics.Location = New System.Drawing.Point(0, 0)
        Me.GCDiagnostics.Name = "GCDiagnostics"
        Me.GCDiagnostics.Size = New System.Drawing.Size(259, 536)
        Me.GCDiagnostics.TabIndex = 0
        Me.GCDiagnostics.Text = "Diagnostics"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.CBEInitDataPort)
        Me.LayoutControl1.Controls.Add(Me.txtMAC)
        Me.LayoutControl1.Controls.Add(Me.TextEdit1)
        Me.LayoutControl1.Controls.Add(Me.txtPhaDeg)
        Me.LayoutControl1.Controls.Add(Me.txtNeutralCount)
        Me.LayoutControl1.Controls.Add(Me.CMDGetDiagnostics)
        Me.LayoutControl1.Controls.Add(Me.CmdWrite)
        Me.LayoutControl1.Controls.Add(Me.CmdRead)
        Me.LayoutControl1.Controls.Add(Me.cmbNeutralIn)
        Me.LayoutControl1.Controls.Add(Me.txtPostTapTime)
        Me.LayoutControl1.Controls.Add(Me.txtPreTapTime)
        Me.LayoutControl1.Controls.Add(Me.txtTapInPulse)
        Me.LayoutControl1.Controls.Add(Me.cmbTapInType)
        Me.LayoutControl1.Controls.Add(Me.cmbTapIn)
        Me.LayoutControl1.Controls.Add(Me.txtTapChgTO)
        Me.LayoutControl1.Controls.Add(Me.cmdFixedRLOnTime)
        Me.LayoutControl1.Controls.Add(Me.txtRLOffTime)
        Me.LayoutControl1.Controls.Add(Me.txtRLOnTime)
        Me.LayoutControl1.Controls.Add(Me.txtCCal)
        Me.LayoutControl1.Controls.Add(Me.txtP2Cal)
        Me.LayoutControl1.Controls.Add(Me.txtU2Cal)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(255, 514)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'CBEInitDataPort
        '
        Me.CBEInitDataPort.Location = New System.Drawing.Point(114, 446)
        Me.CBEInitDataPort.Name = "CBEInitDataPort"
        Me.CBEInitDataPort.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEInitDataPort.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBEInitDataPort.Size = New System.Drawing.Size(129, 20)
        Me.CBEInitDataPort.StyleController = Me.LayoutControl1
        Me.CBEInitDataPort.TabIndex = 19
        Me.CBEInitDataPort.Tag = "2,59"
        '
        'txtMAC
        '
        Me.txtMAC.Location = New System.Drawing.Point(114, 422)
        Me.txtMAC.Name = "txtMAC"
        Me.txtMAC.Properties.Mask.EditMask = "([0-9A-Fa-f]{2}[:]){5}([0-9A-Fa-f]{2})"
        Me.txtMAC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtMAC.Size = New System.Drawing.Size(129, 20)
        Me.txtMAC.StyleController = Me.LayoutControl1
        Me.txtMAC.TabIndex = 18
        Me.txtMAC.Tag = "2,53,2,54,2,55,2,56,2,57,2,58"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(114, 398)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(129, 20)
        Me.TextEdit1.StyleController = Me.LayoutControl1
        Me.TextEdit1.TabIndex = 17
        Me.TextEdit1.Tag = "2,111"
        '
        'txtPhaDeg
        '
        Me.txtPhaDeg.Location = New System.Drawing.Point(114, 374)
        Me.txtPhaDeg.Name = "txtPhaDeg"
        Me.txtPhaDeg.Size = New System.Drawing.Size(129, 20)
        Me.txtPhaDeg.StyleController = Me.LayoutControl1
        Me.txtPhaDeg.TabIndex = 16
        Me.txtPhaDeg.Tag = "1,31"
        '
        'txtNeutralCount
        '
        Me.txtNeutralCount.Location = New System.Drawing.Point(114, 350)
        Me.txtNeutralCount.Name = "txtNeutralCount"
        Me.txtNeutralCount.Size = New System.Drawing.Size(129, 20)
        Me.txtNeutralCount.StyleController = Me.LayoutControl1
        Me.txtNeutralCount.TabIndex = 15
        Me.txtNeutralCount.Tag = "10,189"
        '
        'CMDGetDiagnostics
        '
        Me.CMDGetDiagnostics.Location = New System.Drawing.Point(12, 470)
        Me.CMDGetDiagnostics.Name = "CMDGetDiagnostics"
        Me.CMDGetDiagnostics.Size = New System.Drawing.Size(63, 22)
        Me.CMDGetDiagnostics.StyleController = Me.LayoutControl1
        Me.CMDGetDiagnostics.TabIndex = 20
        Me.CMDGetDiagnostics.Text = "Diagnostics"
        '
        'CmdWrite
        '
        Me.CmdWrite.Enabled = False
        Me.CmdWrite.Location = New System.Drawing.Point(169, 12)
        Me.CmdWrite.Name = "CmdWrite"
        Me.CmdWrite.Size = New System.Drawing.Size(74, 22)
        Me.CmdWrite.StyleController = Me.LayoutControl1
        Me.CmdWrite.TabIndex = 1
        Me.CmdWrite.Tag = "7"
        Me.CmdWrite.Text = "Write"
        '
        'CmdRead
        '
        Me.CmdRead.Enabled = False
        Me.CmdRead.Location = New System.Drawing.Point(95, 12)
        Me.CmdRead.Name = "CmdRead"
        Me.CmdRead.Size = New System.Drawing.Size(70, 22)
        Me.CmdRead.StyleController = Me.LayoutControl1
        Me.CmdRead.TabIndex = 0
        Me.CmdRead.Tag = "7"
        Me.CmdRead.Text = "Read"
        '
        'cmbNeutralIn
        '
        Me.cmbNeutralIn.Location = New System.Drawing.Point(114, 326)
        Me.cmbNeutralIn.Name = "cmbNeutralIn"
        Me.cmbNeutralIn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNeutralIn.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbNeutralIn.Size = New System.Drawing.Size(129, 20)
        Me.cmbNeutralIn.StyleController = Me.LayoutControl1
        Me.cmbNeutralIn.TabIndex = 14
        Me.cmbNeutralIn.Tag = "10,188"
        '
        'txtPostTapTime
        '
        Me.txtPostTapTime.Location = New System.Drawing.Point(114, 302)
        Me.txtPostTapTime.Name = "txtPostTapTime"
        Me.txtPostTapTime.Size = New System.Drawing.Size(129, 20)
        Me.txtPostTapTime.StyleController = Me.LayoutControl1
        Me.txtPostTapTime.TabIndex = 13
        Me.txtPostTapTime.Tag = "10,187"
        '
        'txtPreTapTime
        '
        Me.txtPreTapTime.Location = New System.Drawing.Point(114, 278)
        Me.txtPreTapTime.Name = "txtPreTapTime"
        Me.txtPreTapTime.Size = New System.Drawing.Size(129, 20)
        Me.txtPreTapTime.StyleController = Me.LayoutControl1
        Me.txtPreTapTime.TabIndex = 12
        Me.txtPreTapTime.Tag = "10,186"
        '
        'txtTapInPulse
        '
        Me.txtTapInPulse.Location = New System.Drawing.Point(114, 254)
        Me.txtTapInPulse.Name = "txtTapInPulse"
        Me.txtTapInPulse.Size = New System.Drawing.Size(129, 20)
        Me.txtTapInPulse.StyleController = Me.LayoutControl1
        Me.txtTapInPulse.TabIndex = 11
        Me.txtTapInPulse.Tag = "10,185"
        '
        'cmbTapInType
        '
        Me.cmbTapInType.Location = New System.Drawing.Point(114, 230)
        Me.cmbTapInType.Name = "cmbTapInType"
        Me.cmbTapInType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTapInType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTapInType.Size = New System.Drawing.Size(129, 20)
        Me.cmbTapInType.StyleController = Me.LayoutControl1
        Me.cmbTapInType.TabIndex = 10
        Me.cmbTapInType.Tag = "10,184"
        '
        'cmbTapIn
        '
        Me.cmbTapIn.Location = New System.Drawing.Point(114, 206)
        Me.cmbTapIn.Name = "cmbTapIn"
        Me.cmbTapIn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTapIn.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTapIn.Size = New System.Drawing.Size(129, 20)
        Me.cmbTapIn.StyleController = Me.LayoutControl1
        Me.cmbTapIn.TabIndex = 9
        Me.cmbTapIn.Tag = "10,183"
        '
        'txtTapChgTO
        '
        Me.txtTapChgTO.Location = New System.Drawing.Point(114, 182)
        Me.txtTapChgTO.Name = "txtTapChgTO"
        Me.txtTapChgTO.Size = New System.Drawing.Size(129, 20)
        Me.txtTapChgTO.StyleController = Me.LayoutControl1
        Me.txtTapChgTO.TabIndex = 8
        Me.txtTapChgTO.Tag = "10,182"
        '
        'cmdFixedRLOnTime
        '
        Me.cmdFixedRLOnTime.Location = New System.Drawing.Point(114, 158)
        Me.cmdFixedRLOnTime.Name = "cmdFixedRLOnTime"
        Me.cmdFixedRLOnTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmdFixedRLOnTime.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmdFixedRLOnTime.Size = New System.Drawing.Size(129, 20)
        Me.cmdFixedRLOnTime.StyleController = Me.LayoutControl1
        Me.cmdFixedRLOnTime.TabIndex = 7
        Me.cmdFixedRLOnTime.Tag = "10,215"
        '
        'txtRLOffTime
        '
        Me.txtRLOffTime.EditValue = ""
        Me.txtRLOffTime.Location = New System.Drawing.Point(114, 134)
        Me.txtRLOffTime.Name = "txtRLOffTime"
        Me.txtRLOffTime.Size = New System.Drawing.Size(129, 20)
        Me.txtRLOffTime.StyleController = Me.LayoutControl1
        Me.txtRLOffTime.TabIndex = 6
        Me.txtRLOffTime.Tag = "10,181"
        '
        'txtRLOnTime
        '
        Me.txtRLOnTime.EditValue = ""
        Me.txtRLOnTime.Location = New System.Drawing.Point(114, 110)
        Me.txtRLOnTime.Name = "txtRLOnTime"
        Me.txtRLOnTime.Size = New System.Drawing.Size(129, 20)
        Me.txtRLOnTime.StyleController = Me.LayoutControl1
        Me.txtRLOnTime.TabIndex = 5
        Me.txtRLOnTime.Tag = "10,180"
        '
        'txtCCal
        '
        Me.txtCCal.Location = New System.Drawing.Point(114, 86)
        Me.txtCCal.Name = "txtCCal"
        Me.txtCCal.Size = New System.Drawing.Size(129, 20)
        Me.txtCCal.StyleController = Me.LayoutControl1
        Me.txtCCal.TabIndex = 4
        Me.txtCCal.Tag = "2,122"
        '
        'txtP2Cal
        '
        Me.txtP2Cal.Location = New System.Drawing.Point(114, 62)
        Me.txtP2Cal.Name = "txtP2Cal"
        Me.txtP2Cal.Size = New System.Drawing.Size(129, 20)
        Me.txtP2Cal.StyleController = Me.LayoutControl1
        Me.txtP2Cal.TabIndex = 3
        Me.txtP2Cal.Tag = "2,121"
        '
        'txtU2Cal
        '
        Me.txtU2Cal.Location = New System.Drawing.Point(114, 38)
        Me.txtU2Cal.Name = "txtU2Cal"
        Me.txtU2Cal.Size = New System.Drawing.Size(129, 20)
        Me.txtU2Cal.StyleController = Me.LayoutControl1
        Me.txtU2Cal.TabIndex = 2
        Me.txtU2Cal.Tag = "2,120"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIU2Cal, Me.LCIP2Cal, Me.LCICCal, Me.lciRLonTime, Me.lciRLOffTime, Me.lciFixedRLOnTime, Me.lciTapChgTO, Me.lciTapIn, Me.lciTapInType, Me.lciTapInPulse, Me.lciPreTapTime, Me.lciPostTapTime, Me.lciNeutralIn, Me.LayoutControlItem19, Me.LayoutControlItem20, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.LayoutControlItem1, Me.EmptySpaceItem3, Me.LCINeutralCount, Me.lciPhaDeg, Me.lciCCInput, Me.LCIMAC, Me.lciInitDataPort})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(255, 514)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCIU2Cal
        '
        Me.LCIU2Cal.Control = Me.txtU2Cal
        Me.LCIU2Cal.Location = New System.Drawing.Point(0, 26)
        Me.LCIU2Cal.Name = "LCIU2Cal"
        Me.LCIU2Cal.Size = New System.Drawing.Size(235, 24)
        Me.LCIU2Cal.Text = "U2 Cal:"
        Me.LCIU2Cal.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIP2Cal
        '
        Me.LCIP2Cal.Control = Me.txtP2Cal
        Me.LCIP2Cal.Location = New System.Drawing.Point(0, 50)
        Me.LCIP2Cal.Name = "LCIP2Cal"
        Me.LCIP2Cal.Size = New System.Drawing.Size(235, 24)
        Me.LCIP2Cal.Text = "P2 Cal:"
        Me.LCIP2Cal.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCICCal
        '
        Me.LCICCal.Control = Me.txtCCal
        Me.LCICCal.Location = New System.Drawing.Point(0, 74)
        Me.LCICCal.Name = "LCICCal"
        Me.LCICCal.Size = New System.Drawing.Size(235, 24)
        Me.LCICCal.Text = "C Cal:"
        Me.LCICCal.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciRLonTime
        '
        Me.lciRLonTime.Control = Me.txtRLOnTime
        Me.lciRLonTime.Location = New System.Drawing.Point(0, 98)
        Me.lciRLonTime.Name = "lciRLonTime"
        Me.lciRLonTime.Size = New System.Drawing.Size(235, 24)
        Me.lciRLonTime.Text = "R/L On Time"
        Me.lciRLonTime.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciRLOffTime
        '
        Me.lciRLOffTime.Control = Me.txtRLOffTime
        Me.lciRLOffTime.Location = New System.Drawing.Point(0, 122)
        Me.lciRLOffTime.Name = "lciRLOffTime"
        Me.lciRLOffTime.Size = New System.Drawing.Size(235, 24)
        Me.lciRLOffTime.Text = "R/L Off Time"
        Me.lciRLOffTime.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciFixedRLOnTime
        '
        Me.lciFixedRLOnTime.Control = Me.cmdFixedRLOnTime
        Me.lciFixedRLOnTime.Location = New System.Drawing.Point(0, 146)
        Me.lciFixedRLOnTime.Name = "lciFixedRLOnTime"
        Me.lciFixedRLOnTime.Size = New System.Drawing.Size(235, 24)
        Me.lciFixedRLOnTime.Text = "Fix R/L On Time"
        Me.lciFixedRLOnTime.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciTapChgTO
        '
        Me.lciTapChgTO.Control = Me.txtTapChgTO
        Me.lciTapChgTO.Location = New System.Drawing.Point(0, 170)
        Me.lciTapChgTO.Name = "lciTapChgTO"
        Me.lciTapChgTO.Size = New System.Drawing.Size(235, 24)
        Me.lciTapChgTO.Text = "Tap Change Timeout"
        Me.lciTapChgTO.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciTapIn
        '
        Me.lciTapIn.Control = Me.cmbTapIn
        Me.lciTapIn.Location = New System.Drawing.Point(0, 194)
        Me.lciTapIn.Name = "lciTapIn"
        Me.lciTapIn.Size = New System.Drawing.Size(235, 24)
        Me.lciTapIn.Text = "Tap In"
        Me.lciTapIn.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciTapInType
        '
        Me.lciTapInType.Control = Me.cmbTapInType
        Me.lciTapInType.Location = New System.Drawing.Point(0, 218)
        Me.lciTapInType.Name = "lciTapInType"
        Me.lciTapInType.Size = New System.Drawing.Size(235, 24)
        Me.lciTapInType.Text = "Tap In Type"
        Me.lciTapInType.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciTapInPulse
        '
        Me.lciTapInPulse.Control = Me.txtTapInPulse
        Me.lciTapInPulse.Location = New System.Drawing.Point(0, 242)
        Me.lciTapInPulse.Name = "lciTapInPulse"
        Me.lciTapInPulse.Size = New System.Drawing.Size(235, 24)
        Me.lciTapInPulse.Text = "Tap In Pulse"
        Me.lciTapInPulse.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciPreTapTime
        '
        Me.lciPreTapTime.Control = Me.txtPreTapTime
        Me.lciPreTapTime.Location = New System.Drawing.Point(0, 266)
        Me.lciPreTapTime.Name = "lciPreTapTime"
        Me.lciPreTapTime.Size = New System.Drawing.Size(235, 24)
        Me.lciPreTapTime.Text = "Pre Tap Time"
        Me.lciPreTapTime.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciPostTapTime
        '
        Me.lciPostTapTime.Control = Me.txtPostTapTime
        Me.lciPostTapTime.Location = New System.Drawing.Point(0, 290)
        Me.lciPostTapTime.Name = "lciPostTapTime"
        Me.lciPostTapTime.Size = New System.Drawing.Size(235, 24)
        Me.lciPostTapTime.Text = "Post Tap Time"
        Me.lciPostTapTime.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciNeutralIn
        '
        Me.lciNeutralIn.Control = Me.cmbNeutralIn
        Me.lciNeutralIn.Location = New System.Drawing.Point(0, 314)
        Me.lciNeutralIn.Name = "lciNeutralIn"
        Me.lciNeutralIn.Size = New System.Drawing.Size(235, 24)
        Me.lciNeutralIn.Text = "Neutral In"
        Me.lciNeutralIn.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.CmdRead
        Me.LayoutControlItem19.Location = New System.Drawing.Point(83, 0)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(74, 26)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.CmdWrite
        Me.LayoutControlItem20.Location = New System.Drawing.Point(157, 0)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(78, 26)
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 484)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(235, 10)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(83, 26)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.CMDGetDiagnostics
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 458)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(67, 26)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(67, 458)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(168, 26)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCINeutralCount
        '
        Me.LCINeutralCount.Control = Me.txtNeutralCount
        Me.LCINeutralCount.Location = New System.Drawing.Point(0, 338)
        Me.LCINeutralCount.Name = "LCINeutralCount"
        Me.LCINeutralCount.Size = New System.Drawing.Size(235, 24)
        Me.LCINeutralCount.Text = "Neutral Count"
        Me.LCINeutralCount.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciPhaDeg
        '
        Me.lciPhaDeg.Control = Me.txtPhaDeg
        Me.lciPhaDeg.Location = New System.Drawing.Point(0, 362)
        Me.lciPhaDeg.Name = "lciPhaDeg"
        Me.lciPhaDeg.Size = New System.Drawing.Size(235, 24)
        Me.lciPhaDeg.Text = "Phase Degree"
        Me.lciPhaDeg.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciCCInput
        '
        Me.lciCCInput.Control = Me.TextEdit1
        Me.lciCCInput.Location = New System.Drawing.Point(0, 386)
        Me.lciCCInput.Name = "lciCCInput"
        Me.lciCCInput.Size = New System.Drawing.Size(235, 24)
        Me.lciCCInput.Text = "CC Input"
        Me.lciCCInput.TextSize = New System.Drawing.Size(99, 13)
        '
        'LCIMAC
        '
        Me.LCIMAC.Control = Me.txtMAC
        Me.LCIMAC.Location = New System.Drawing.Point(0, 410)
        Me.LCIMAC.Name = "LCIMAC"
        Me.LCIMAC.Size = New System.Drawing.Size(235, 24)
        Me.LCIMAC.Text = "MAC"
        Me.LCIMAC.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciInitDataPort
        '
        Me.lciInitDataPort.Control = Me.CBEInitDataPort
        Me.lciInitDataPort.Location = New System.Drawing.Point(0, 434)
        Me.lciInitDataPort.Name = "lciInitDataPort"
        Me.lciInitDataPort.Size = New System.Drawing.Size(235, 24)
        Me.lciInitDataPort.Text = "Initiate Data Port"
        Me.lciInitDataPort.TextSize = New System.Drawing.Size(99, 13)
        '
        'ucDiagnostics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GCDiagnostics)
        Me.Name = "ucDiagnostics"
        Me.Size = New System.Drawing.Size(259, 536)
        CType(Me.GCDiagnostics, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCDiagnostics.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.CBEInitDataPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMAC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhaDeg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNeutralCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbNeutralIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPostTapTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreTapTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTapInPulse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTapInType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTapIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTapChgTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdFixedRLOnTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRLOffTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRLOnTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCCal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP2Cal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtU2Cal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIU2Cal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIP2Cal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCICCal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRLonTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRLOffTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciFixedRLOnTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTapChgTO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTapIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTapInType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTapInPulse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPreTapTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPostTapTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciNeutralIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCINeutralCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPhaDeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCCInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMAC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciInitDataPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCDiagnostics As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents cmbNeutralIn As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtPostTapTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPreTapTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTapInPulse As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbTapInType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbTapIn As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtTapChgTO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdFixedRLOnTime As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtRLOffTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRLOnTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCCal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtP2Cal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtU2Cal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIU2Cal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIP2Cal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCICCal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciRLonTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciRLOffTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciFixedRLOnTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciTapChgTO As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciTapIn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciTapInType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciTapInPulse As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPreTapTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPostTapTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciNeutralIn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CmdWrite As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdRead As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CMDGetDiagnostics As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CBEInitDataPort As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtMAC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPhaDeg As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNeutralCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCINeutralCount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPhaDeg As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciCCInput As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMAC As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciInitDataPort As DevExpress.XtraLayout.LayoutControlItem
End Class
