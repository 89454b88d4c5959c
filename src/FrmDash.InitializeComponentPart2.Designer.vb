Partial Class FrmDash
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        CType(Me.LayoutControlItem118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem137, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.SplitContainerControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl10.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl11.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl12.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.SplitContainerControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl13.SuspendLayout()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.LayoutControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl8.SuspendLayout()
        CType(Me.ComboBoxEdit61.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit62.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit63.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl14.SuspendLayout()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.SplitContainerControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl15.SuspendLayout()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl16.SuspendLayout()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.ComboBoxEdit64.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit65.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit66.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.TextEdit54.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit55.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TCMain
        '
        Me.TCMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCMain.Location = New System.Drawing.Point(0, 94)
        Me.TCMain.Name = "TCMain"
        Me.TCMain.SelectedTabPage = Me.tpConfig
        Me.TCMain.Size = New System.Drawing.Size(1068, 654)
        Me.TCMain.TabIndex = 3
        Me.TCMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpConfig, Me.tpRegulatorAndComm, Me.tpMeteringAndCounters, Me.tpLogsAndQuickKey, Me.TPDiagPwdsAndAlerts, Me.TPPseudoManual, Me.tpMaintenance})
        '
        'tpConfig
        '
        Me.tpConfig.Controls.Add(Me.GCConfiguration)
        Me.tpConfig.Name = "tpConfig"
        Me.tpConfig.Size = New System.Drawing.Size(1064, 629)
        Me.tpConfig.Text = "Configuration"
        '
        'GCConfiguration
        '
        Me.GCConfiguration.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GCConfiguration.AppearanceCaption.Options.UseFont = True
        Me.GCConfiguration.Controls.Add(Me.SplitContainerControlConfigBottom)
        Me.GCConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCConfiguration.Location = New System.Drawing.Point(0, 0)
        Me.GCConfiguration.Name = "GCConfiguration"
        Me.GCConfiguration.Size = New System.Drawing.Size(1064, 629)
        Me.GCConfiguration.TabIndex = 0
        Me.GCConfiguration.Text = "Configuration"
        '
        'SplitContainerControlConfigBottom
        '
        Me.SplitContainerControlConfigBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlConfigBottom.IsSplitterFixed = True
        Me.SplitContainerControlConfigBottom.Location = New System.Drawing.Point(2, 23)
        Me.SplitContainerControlConfigBottom.Name = "SplitContainerControlConfigBottom"
        '
        'SplitContainerControlConfigBottom.Panel1
        '
        Me.SplitContainerControlConfigBottom.Panel1.Controls.Add(Me.UCConfig)
        Me.SplitContainerControlConfigBottom.Panel1.Text = "Panel1"
        '
        'SplitContainerControlConfigBottom.Panel2
        '
        Me.SplitContainerControlConfigBottom.Panel2.Controls.Add(Me.UCAdvConfig)
        Me.SplitContainerControlConfigBottom.Panel2.Text = "Panel2"
        Me.SplitContainerControlConfigBottom.Size = New System.Drawing.Size(1060, 604)
        Me.SplitContainerControlConfigBottom.SplitterPosition = 305
        Me.SplitContainerControlConfigBottom.TabIndex = 0
        Me.SplitContainerControlConfigBottom.Text = "SplitContainerControl1"
        '
        'UCConfig
        '
        Me.UCConfig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UCConfig.Location = New System.Drawing.Point(0, 0)
        Me.UCConfig.Name = "UCConfig"
        Me.UCConfig.Size = New System.Drawing.Size(305, 604)
        Me.UCConfig.TabIndex = 0
        '
        'UCAdvConfig
        '
        Me.UCAdvConfig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UCAdvConfig.Location = New System.Drawing.Point(0, 0)
        Me.UCAdvConfig.Name = "UCAdvConfig"
        Me.UCAdvConfig.Size = New System.Drawing.Size(748, 604)
        Me.UCAdvConfig.TabIndex = 0
        '
        'tpRegulatorAndComm
        '
        Me.tpRegulatorAndComm.Controls.Add(Me.GCRegulatorAndComm)
        Me.tpRegulatorAndComm.Name = "tpRegulatorAndComm"
        Me.tpRegulatorAndComm.Size = New System.Drawing.Size(1064, 629)
        Me.tpRegulatorAndComm.Text = "Regulator and Comm"
        '
        'GCRegulatorAndComm
        '
        Me.GCRegulatorAndComm.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GCRegulatorAndComm.AppearanceCaption.Options.UseFont = True
        Me.GCRegulatorAndComm.Controls.Add(Me.SCCRegAndComm)
        Me.GCRegulatorAndComm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCRegulatorAndComm.Location = New System.Drawing.Point(0, 0)
        Me.GCRegulatorAndComm.Name = "GCRegulatorAndComm"
        Me.GCRegulatorAndComm.Size = New System.Drawing.Size(1064, 629)
        Me.GCRegulatorAndComm.TabIndex = 0
        Me.GCRegulatorAndComm.Text = "Regulator and Comm"
        '
        'SCCRegAndComm
        '
        Me.SCCRegAndComm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SCCRegAndComm.Location = New System.Drawing.Point(2, 23)
        Me.SCCRegAndComm.Name = "SCCRegAndComm"
        '
        'SCCRegAndComm.Panel1
        '
        Me.SCCRegAndComm.Panel1.Controls.Add(Me.UcReg)
        Me.SCCRegAndComm.Panel1.Text = "Panel1"
        '
        'SCCRegAndComm.Panel2
        '
        Me.SCCRegAndComm.Panel2.Controls.Add(Me.UcComm)
        Me.SCCRegAndComm.Panel2.Text = "Panel2"
        Me.SCCRegAndComm.Size = New System.Drawing.Size(1060, 604)
        Me.SCCRegAndComm.SplitterPosition = 521
        Me.SCCRegAndComm.TabIndex = 1
        Me.SCCRegAndComm.Text = "SplitContainerControl1"
        '
        'UcReg
        '
        Me.UcReg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcReg.Location = New System.Drawing.Point(0, 0)
        Me.UcReg.Name = "UcReg"
        Me.UcReg.Size = New System.Drawing.Size(521, 604)
        Me.UcReg.TabIndex = 0
        '
        'UcComm
        '
        Me.UcComm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcComm.Location = New System.Drawing.Point(0, 0)
        Me.UcComm.Name = "UcComm"
        Me.UcComm.Size = New System.Drawing.Size(532, 604)
        Me.UcComm.TabIndex = 0
        '
        'tpMeteringAndCounters
        '
        Me.tpMeteringAndCounters.Controls.Add(Me.GCMeteringAndCounters)
        Me.tpMeteringAndCounters.Name = "tpMeteringAndCounters"
        Me.tpMeteringAndCounters.Size = New System.Drawing.Size(1064, 629)
        Me.tpMeteringAndCounters.Text = "Metering and Counters"
        '
        'GCMeteringAndCounters
        '
        Me.GCMeteringAndCounters.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GCMeteringAndCounters.AppearanceCaption.Options.UseFont = True
        Me.GCMeteringAndCounters.Controls.Add(Me.SplitContainerControl3)
        Me.GCMeteringAndCounters.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCMeteringAndCounters.Location = New System.Drawing.Point(0, 0)
        Me.GCMeteringAndCounters.Name = "GCMeteringAndCounters"
        Me.GCMeteringAndCounters.Size = New System.Drawing.Size(1064, 629)
        Me.GCMeteringAndCounters.TabIndex = 0
        Me.GCMeteringAndCounters.Text = "Metering and Counters"
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.Horizontal = False
        Me.SplitContainerControl3.Location = New System.Drawing.Point(2, 23)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        '
        'SplitContainerControl3.Panel1
        '
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.UcCommonControls1)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        '
        'SplitContainerControl3.Panel2
        '
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.SplitContainerControl4)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(1060, 604)
        Me.SplitContainerControl3.SplitterPosition = 62
        Me.SplitContainerControl3.TabIndex = 0
        Me.SplitContainerControl3.Text = "SplitContainerControl3"
        '
        'UcCommonControls1
        '
        Me.UcCommonControls1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcCommonControls1.Location = New System.Drawing.Point(0, 0)
        Me.UcCommonControls1.Name = "UcCommonControls1"
        Me.UcCommonControls1.Size = New System.Drawing.Size(1060, 62)
        Me.UcCommonControls1.TabIndex = 0
        '
        'SplitContainerControl4
        '
        Me.SplitContainerControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl4.Name = "SplitContainerControl4"
        '
        'SplitContainerControl4.Panel1
        '
        Me.SplitContainerControl4.Panel1.Controls.Add(Me.UcMeterMain)
        Me.SplitContainerControl4.Panel1.Text = "Panel1"
        '
        'SplitContainerControl4.Panel2
        '
        Me.SplitContainerControl4.Panel2.Controls.Add(Me.SplitContainerControl5)
        Me.SplitContainerControl4.Panel2.Text = "Panel2"
        Me.SplitContainerControl4.Size = New System.Drawing.Size(1060, 535)
        Me.SplitContainerControl4.SplitterPosition = 363
        Me.SplitContainerControl4.TabIndex = 0
        Me.SplitContainerControl4.Text = "SplitContainerControl4"
        '
        'UcMeterMain
        '
        Me.UcMeterMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcMeterMain.Location = New System.Drawing.Point(0, 0)
        Me.UcMeterMain.Name = "UcMeterMain"
        Me.UcMeterMain.Size = New System.Drawing.Size(363, 535)
        Me.UcMeterMain.TabIndex = 0
        '
        'SplitContainerControl5
        '
        Me.SplitContainerControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl5.Name = "SplitContainerControl5"
        '
        'SplitContainerControl5.Panel1
        '
        Me.SplitContainerControl5.Panel1.Controls.Add(Me.UCFwdReverseDemand)
        Me.SplitContainerControl5.Panel1.Text = "Panel1"
        '
        'SplitContainerControl5.Panel2
        '
        Me.SplitContainerControl5.Panel2.Controls.Add(Me.UcCountersMain)
        Me.SplitContainerControl5.Panel2.Text = "Panel2"
        Me.SplitContainerControl5.Size = New System.Drawing.Size(690, 535)
        Me.SplitContainerControl5.SplitterPosition = 424
        Me.SplitContainerControl5.TabIndex = 0
        Me.SplitContainerControl5.Text = "SplitContainerControl5"
        '
        'UCFwdReverseDemand
        '
        Me.UCFwdReverseDemand.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UCFwdReverseDemand.Location = New System.Drawing.Point(0, 0)
        Me.UCFwdReverseDemand.Name = "UCFwdReverseDemand"
        Me.UCFwdReverseDemand.Size = New System.Drawing.Size(424, 535)
        Me.UCFwdReverseDemand.TabIndex = 0
        '
        'UcCountersMain
        '
        Me.UcCountersMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcCountersMain.Location = New System.Drawing.Point(0, 0)
        Me.UcCountersMain.Name = "UcCountersMain"
        Me.UcCountersMain.Size = New System.Drawing.Size(259, 535)
        Me.UcCountersMain.TabIndex = 1
        '
        'tpLogsAndQuickKey
        '
        Me.tpLogsAndQuickKey.Controls.Add(Me.GCLogsAndQuickKey)
        Me.tpLogsAndQuickKey.Name = "tpLogsAndQuickKey"
        Me.tpLogsAndQuickKey.Size = New System.Drawing.Size(1064, 629)
        Me.tpLogsAndQuickKey.Text = "Logs and Quick Key"
        '
        'GCLogsAndQuickKey
        '
        Me.GCLogsAndQuickKey.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GCLogsAndQuickKey.AppearanceCaption.Options.UseFont = True
        Me.GCLogsAndQuickKey.Controls.Add(Me.SplitContainerControl1)
        Me.GCLogsAndQuickKey.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCLogsAndQuickKey.Location = New System.Drawing.Point(0, 0)
        Me.GCLogsAndQuickKey.Name = "GCLogsAndQuickKey"
        Me.GCLogsAndQuickKey.Size = New System.Drawing.Size(1064, 629)
        Me.GCLogsAndQuickKey.TabIndex = 0
        Me.GCLogsAndQuickKey.Text = "Logs and Quick Key"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(2, 23)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.UcLogSetup1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SplitContainerControl2)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1060, 604)
        Me.SplitContainerControl1.SplitterPosition = 364
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'UcLogSetup1
        '
        Me.UcLogSetup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcLogSetup1.Location = New System.Drawing.Point(0, 0)
        Me.UcLogSetup1.Name = "UcLogSetup1"
        Me.UcLogSetup1.Size = New System.Drawing.Size(364, 604)
        Me.UcLogSetup1.TabIndex = 0
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.UcLogs1)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.UcQuickKey1)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(689, 604)
        Me.SplitContainerControl2.SplitterPosition = 340
        Me.SplitContainerControl2.TabIndex = 0
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'UcLogs1
        '
        Me.UcLogs1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcLogs1.Location = New System.Drawing.Point(0, 0)
        Me.UcLogs1.Name = "UcLogs1"
        Me.UcLogs1.Size = New System.Drawing.Size(340, 604)
        Me.UcLogs1.TabIndex = 0
        '
        'UcQuickKey1
        '
        Me.UcQuickKey1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcQuickKey1.Location = New System.Drawing.Point(0, 0)
        Me.UcQuickKey1.Name = "UcQuickKey1"
        Me.UcQuickKey1.Size = New System.Drawing.Size(342, 604)
        Me.UcQuickKey1.TabIndex = 0
        '
        'TPDiagPwdsAndAlerts
        '
        Me.TPDiagPwdsAndAlerts.Controls.Add(Me.GCDiagPwdsAndAlerts)
        Me.TPDiagPwdsAndAlerts.Name = "TPDiagPwdsAndAlerts"
        Me.TPDiagPwdsAndAlerts.Size = New System.Drawing.Size(1064, 629)
        Me.TPDiagPwdsAndAlerts.Text = "Diag, Pwds and Alerts"
        '
        'GCDiagPwdsAndAlerts
        '
        Me.GCDiagPwdsAndAlerts.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GCDiagPwdsAndAlerts.AppearanceCaption.Options.UseFont = True
        Me.GCDiagPwdsAndAlerts.Controls.Add(Me.SplitContainerControl6)
        Me.GCDiagPwdsAndAlerts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCDiagPwdsAndAlerts.Location = New System.Drawing.Point(0, 0)
        Me.GCDiagPwdsAndAlerts.Name = "GCDiagPwdsAndAlerts"
        Me.GCDiagPwdsAndAlerts.Size = New System.Drawing.Size(1064, 629)
        Me.GCDiagPwdsAndAlerts.TabIndex = 0
        Me.GCDiagPwdsAndAlerts.Text = "Diag, Pwds and Alerts"
        '
        'SplitContainerControl6
        '
        Me.SplitContainerControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl6.Location = New System.Drawing.Point(2, 23)
        Me.SplitContainerControl6.Name = "SplitContainerControl6"
        '
        'SplitContainerControl6.Panel1
        '
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.UcDiagnostics1)
        Me.SplitContainerControl6.Panel1.Text = "Panel1"
        '
        'SplitContainerControl6.Panel2
        '
        Me.SplitContainerControl6.Panel2.Controls.Add(Me.SplitContainerControl7)
        Me.SplitContainerControl6.Panel2.Text = "Panel2"
        Me.SplitContainerControl6.Size = New System.Drawing.Size(1060, 604)
        Me.SplitContainerControl6.SplitterPosition = 281
        Me.SplitContainerControl6.TabIndex = 0
        Me.SplitContainerControl6.Text = "SplitContainerControl6"
        '
        'UcDiagnostics1
        '
        Me.UcDiagnostics1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcDiagnostics1.Location = New System.Drawing.Point(0, 0)
        Me.UcDiagnostics1.Name = "UcDiagnostics1"
        Me.UcDiagnostics1.Size = New System.Drawing.Size(281, 604)
        Me.UcDiagnostics1.TabIndex = 0
        '
        'SplitContainerControl7
        '
        Me.SplitContainerControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl7.Name = "SplitContainerControl7"
        '
        'SplitContainerControl7.Panel1
        '
        Me.SplitContainerControl7.Panel1.Controls.Add(Me.UcPasswords1)
        Me.SplitContainerControl7.Panel1.Text = "Panel1"
        '
        'SplitContainerControl7.Panel2
        '
        Me.SplitContainerControl7.Panel2.Controls.Add(Me.UcAlerts1)
        Me.SplitContainerControl7.Panel2.Text = "Panel2"
        Me.SplitContainerControl7.Size = New System.Drawing.Size(772, 604)
        Me.SplitContainerControl7.SplitterPosition = 248
        Me.SplitContainerControl7.TabIndex = 0
        Me.SplitContainerControl7.Text = "SplitContainerControl7"
        '
        'UcPasswords1
        '
        Me.UcPasswords1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcPasswords1.Location = New System.Drawing.Point(0, 0)
        Me.UcPasswords1.Name = "UcPasswords1"
        Me.UcPasswords1.Size = New System.Drawing.Size(248, 604)
        Me.UcPasswords1.TabIndex = 0
        '
        'UcAlerts1
        '
        Me.UcAlerts1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcAlerts1.Location = New System.Drawing.Point(0, 0)
        Me.UcAlerts1.Name = "UcAlerts1"
        Me.UcAlerts1.Size = New System.Drawing.Size(517, 604)
        Me.UcAlerts1.TabIndex = 0
        '
        'TPPseudoManual
        '
        Me.TPPseudoManual.Controls.Add(Me.GCPseudoManual)
        Me.TPPseudoManual.Name = "TPPseudoManual"
        Me.TPPseudoManual.Size = New System.Drawing.Size(1064, 629)
        Me.TPPseudoManual.Text = "Pseudo Manual"
        '
        'GCPseudoManual
        '
        Me.GCPseudoManual.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GCPseudoManual.AppearanceCaption.Options.UseFont = True
        Me.GCPseudoManual.Controls.Add(Me.UcPseudoManual1)
        Me.GCPseudoManual.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCPseudoManual.Location = New System.Drawing.Point(0, 0)
        Me.GCPseudoManual.Name = "GCPseudoManual"
        Me.GCPseudoManual.Size = New System.Drawing.Size(1064, 629)
        Me.GCPseudoManual.TabIndex = 0
        Me.GCPseudoManual.Text = "Pseudo Manual"
        '
        'UcPseudoManual1
        '
        Me.UcPseudoManual1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcPseudoManual1.Location = New System.Drawing.Point(2, 23)
        Me.UcPseudoManual1.Name = "UcPseudoManual1"
        Me.UcPseudoManual1.Size = New System.Drawing.Size(1060, 604)
        Me.UcPseudoManual1.TabIndex = 0
        '
        'tpMaintenance
        '
        Me.tpMaintenance.Controls.Add(Me.GCMaintenance)
        Me.tpMaintenance.Name = "tpMaintenance"
        Me.tpMaintenance.Size = New System.Drawing.Size(1064, 629)
        Me.tpMaintenance.Text = "Maintenance"
        '
        'GCMaintenance
        '
        Me.GCMaintenance.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GCMaintenance.AppearanceCaption.Options.UseFont = True
        Me.GCMaintenance.Controls.Add(Me.UcMaintenance1)
        Me.GCMaintenance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCMaintenance.Location = New System.Drawing.Point(0, 0)
        Me.GCMaintenance.Name = "GCMaintenance"
        Me.GCMaintenance.Size = New System.Drawing.Size(1064, 629)
        Me.GCMaintenance.TabIndex = 1
        Me.GCMaintenance.Text = "Maintenance"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FIleToolStripMenuItem, Me.ConnectionTypeToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1068, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FIleToolStripMenuItem
        '
        Me.FIleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMISaveConfig, Me.SelectConfigFileToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FIleToolStripMenuItem.Name = "FIleToolStripMenuItem"
        Me.FIleToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FIleToolStripMenuItem.Text = "&File"
        '
        'TSMISaveConfig
        '
        Me.TSMISaveConfig.Name = "TSMISaveConfig"
        Me.TSMISaveConfig.Size = New System.Drawing.Size(163, 22)
        Me.TSMISaveConfig.Text = "&Save Config File"
        '
        'SelectConfigFileToolStripMenuItem
        '
        Me.SelectConfigFileToolStripMenuItem.Name = "SelectConfigFileToolStripMenuItem"
        Me.SelectConfigFileToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SelectConfigFileToolStripMenuItem.Text = "&Open Config File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ConnectionTypeToolStripMenuItem
        '
        Me.ConnectionTypeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SerialToolStripMenuItem, Me.NetworkToolStripMenuItem})
        Me.ConnectionTypeToolStripMenuItem.Name = "ConnectionTypeToolStripMenuItem"
        Me.ConnectionTypeToolStripMenuItem.Size = New System.Drawing.Size(109, 20)
        Me.ConnectionTypeToolStripMenuItem.Text = "&Connection Type"
        '
        'SerialToolStripMenuItem
        '
        Me.SerialToolStripMenuItem.Name = "SerialToolStripMenuItem"
        Me.SerialToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.SerialToolStripMenuItem.Text = "&Serial"
        '
        'NetworkToolStripMenuItem
        '
        Me.NetworkToolStripMenuItem.Name = "NetworkToolStripMenuItem"
        Me.NetworkToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.NetworkToolStripMenuItem.Text = "&Network"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'GCCommonControls
        '
        Me.GCCommonControls.Controls.Add(Me.CmdRead)
        Me.GCCommonControls.Controls.Add(Me.tcConnectionType)
        Me.GCCommonControls.Controls.Add(Me.PEStatus)
        Me.GCCommonControls.Controls.Add(Me.CmdWrite)
        Me.GCCommonControls.Controls.Add(Me.CmdConnect)
        Me.GCCommonControls.Dock = System.Windows.Forms.DockStyle.Top
        Me.GCCommonControls.Location = New System.Drawing.Point(0, 24)
        Me.GCCommonControls.Name = "GCCommonControls"
        Me.GCCommonControls.Size = New System.Drawing.Size(1068, 70)
        Me.GCCommonControls.TabIndex = 0
        Me.GCCommonControls.Text = "Connection"
        '
        'CmdRead
        '
        Me.CmdRead.Enabled = False
        Me.CmdRead.Location = New System.Drawing.Point(554, 32)
        Me.CmdRead.Name = "CmdRead"
        Me.CmdRead.Size = New System.Drawing.Size(75, 23)
        Me.CmdRead.TabIndex = 16
        Me.CmdRead.Tag = "0"
        Me.CmdRead.Text = "Read"
        '
        'tcConnectionType
        '
        Me.tcConnectionType.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcConnectionType.Controls.Add(Me.TPSerial)
        Me.tcConnectionType.Controls.Add(Me.TPNetwork)
        Me.tcConnectionType.ItemSize = New System.Drawing.Size(0, 1)
        Me.tcConnectionType.Location = New System.Drawing.Point(12, 24)
        Me.tcConnectionType.Multiline = True
        Me.tcConnectionType.Name = "tcConnectionType"
        Me.tcConnectionType.SelectedIndex = 0
        Me.tcConnectionType.Size = New System.Drawing.Size(455, 39)
        Me.tcConnectionType.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tcConnectionType.TabIndex = 12
        '
        'TPSerial
        '
        Me.TPSerial.Controls.Add(Me.LabelControl1)
        Me.TPSerial.Controls.Add(Me.CBEComPort)
        Me.TPSerial.Controls.Add(Me.CBEBaud)
        Me.TPSerial.Controls.Add(Me.LabelControl2)
        Me.TPSerial.Controls.Add(Me.CBEParity)
        Me.TPSerial.Controls.Add(Me.LabelControl3)
        Me.TPSerial.Location = New System.Drawing.Point(4, 5)
        Me.TPSerial.Name = "TPSerial"
        Me.TPSerial.Size = New System.Drawing.Size(447, 30)
        Me.TPSerial.TabIndex = 0
        Me.TPSerial.Text = "Serial"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(6, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "COM Port"
        '
        'CBEComPort
        '
        Me.CBEComPort.EditValue = ""
        Me.CBEComPort.Location = New System.Drawing.Point(58, 7)
        Me.CBEComPort.Name = "CBEComPort"
        Me.CBEComPort.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEComPort.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CBEComPort.Size = New System.Drawing.Size(100, 20)
        Me.CBEComPort.TabIndex = 2
        '
        'CBEBaud
        '
        Me.CBEBaud.EditValue = "9600"
        Me.CBEBaud.Location = New System.Drawing.Point(197, 7)
        Me.CBEBaud.Name = "CBEBaud"
        Me.CBEBaud.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEBaud.Properties.Items.AddRange(New Object() {"9600", "14400", "19200", "28800"})
        Me.CBEBaud.Size = New System.Drawing.Size(100, 20)
        Me.CBEBaud.TabIndex = 6
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(164, 10)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "BAUD"
        '
        'CBEParity
        '
        Me.CBEParity.Location = New System.Drawing.Point(345, 7)
        Me.CBEParity.Name = "CBEParity"
        Me.CBEParity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBEParity.Size = New System.Drawing.Size(100, 20)
        Me.CBEParity.TabIndex = 8
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(303, 10)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl3.TabIndex = 9
        Me.LabelControl3.Text = "PARITY"
        '
        'TPNetwork
        '
        Me.TPNetwork.Controls.Add(Me.txtPort)
        Me.TPNetwork.Controls.Add(Me.txtIPAddress)
        Me.TPNetwork.Controls.Add(Me.lblPort)
        Me.TPNetwork.Controls.Add(Me.lblIPAddress)
        Me.TPNetwork.Location = New System.Drawing.Point(4, 5)
        Me.TPNetwork.Name = "TPNetwork"
        Me.TPNetwork.Size = New System.Drawing.Size(447, 30)
        Me.TPNetwork.TabIndex = 1
        Me.TPNetwork.Text = "Network"
        '
        'txtPort
        '
        Me.txtPort.EditValue = "49153"
        Me.txtPort.Location = New System.Drawing.Point(276, 8)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(100, 20)
        Me.txtPort.TabIndex = 3
        '
        'txtIPAddress
        '
        Me.txtIPAddress.EditValue = "127.0.0.1"
        Me.txtIPAddress.Location = New System.Drawing.Point(63, 7)
        Me.txtIPAddress.Name = "txtIPAddress"
        Me.txtIPAddress.Size = New System.Drawing.Size(180, 20)
        Me.txtIPAddress.TabIndex = 2
        '
        'lblPort
        '
        Me.lblPort.Location = New System.Drawing.Point(250, 12)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(20, 13)
        Me.lblPort.TabIndex = 1
        Me.lblPort.Text = "Port"
        '
        'lblIPAddress
        '
        Me.lblIPAddress.Location = New System.Drawing.Point(5, 11)
        Me.lblIPAddress.Name = "lblIPAddress"
        Me.lblIPAddress.Size = New System.Drawing.Size(52, 13)
        Me.lblIPAddress.TabIndex = 0
        Me.lblIPAddress.Text = "IP Address"
        '
        'PEStatus
        '
        Me.PEStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.PEStatus.Location = New System.Drawing.Point(716, 27)
        Me.PEStatus.Name = "PEStatus"
        Me.PEStatus.Properties.Appearance.BackColor = System.Drawing.Color.Gray
        Me.PEStatus.Properties.Appearance.Options.UseBackColor = True
        Me.PEStatus.Properties.NullText = " "
        Me.PEStatus.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PEStatus.Properties.ZoomAccelerationFactor = 1.0R
        Me.PEStatus.Size = New System.Drawing.Size(32, 32)
        Me.PEStatus.TabIndex = 14
        '
        'CmdWrite
        '
        Me.CmdWrite.Enabled = False
        Me.CmdWrite.Location = New System.Drawing.Point(635, 32)
        Me.CmdWrite.Name = "CmdWrite"
        Me.CmdWrite.Size = New System.Drawing.Size(75, 23)
        Me.CmdWrite.TabIndex = 13
        Me.CmdWrite.Tag = "0"
        Me.CmdWrite.Text = "Write"
        '
        'CmdConnect
        '
        Me.CmdConnect.Location = New System.Drawing.Point(473, 32)
        Me.CmdConnect.Name = "CmdConnect"
        Me.CmdConnect.Size = New System.Drawing.Size(75, 23)
        Me.CmdConnect.TabIndex = 11
        Me.CmdConnect.Text = "Connect"
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(476, 253)
        '
        'ComboBoxEdit7
        '
        Me.ComboBoxEdit7.Location = New System.Drawing.Point(112, 36)
        Me.ComboBoxEdit7.Name = "ComboBoxEdit7"
        Me.ComboBoxEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit7.Size = New System.Drawing.Size(849, 20)
        Me.ComboBoxEdit7.TabIndex = 6
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.ComboBoxEdit7
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(953, 24)
        Me.LayoutControlItem7.Text = "LayoutControlItem6"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(117, 13)
        '
        'ComboBoxEdit8
        '
        Me.ComboBoxEdit8.Location = New System.Drawing.Point(112, 60)
        Me.ComboBoxEdit8.Name = "ComboBoxEdit8"
        Me.ComboBoxEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit8.Size = New System.Drawing.Size(849, 20)
        Me.ComboBoxEdit8.TabIndex = 6
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.ComboBoxEdit8
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(953, 24)
        Me.LayoutControlItem8.Text = "LayoutControlItem6"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(117, 13)
        '
        'ComboBoxEdit9
        '
        Me.ComboBoxEdit9.Location = New System.Drawing.Point(112, 84)
        Me.ComboBoxEdit9.Name = "ComboBoxEdit9"
        Me.ComboBoxEdit9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit9.Size = New System.Drawing.Size(849, 20)
        Me.ComboBoxEdit9.TabIndex = 6
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.ComboBoxEdit9
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(953, 24)
        Me.LayoutControlItem9.Text = "LayoutControlItem6"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(117, 13)
        '
        'ComboBoxEdit10
        '
        Me.ComboBoxEdit10.Location = New System.Drawing.Point(112, 108)
        Me.ComboBoxEdit10.Name = "ComboBoxEdit10"
        Me.ComboBoxEdit10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit10.Size = New System.Drawing.Size(849, 20)
        Me.ComboBoxEdit10.TabIndex = 6
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.ComboBoxEdit10
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(953, 24)
        Me.LayoutControlItem10.Text = "LayoutControlItem6"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(117, 13)
        '
        'ComboBoxEdit11
        '
        Me.ComboBoxEdit11.Location = New System.Drawing.Point(112, 132)
        Me.ComboBoxEdit11.Name = "ComboBoxEdit11"
        Me.ComboBoxEdit11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit11.Size = New System.Drawing.Size(849, 20)
        Me.ComboBoxEdit11.TabIndex = 6
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.ComboBoxEdit11
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(953, 386)
        Me.LayoutControlItem11.Text = "LayoutControlItem6"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(117, 13)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 352)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(264, 173)
        '
        'StyleController1
        '
        Me.StyleController1.LookAndFeel.SkinName = "Foggy"
        Me.StyleController1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.SelectedTabPage = Me.LayoutControlGroup2
        Me.TabbedControlGroup1.SelectedTabPageIndex = 0
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(137, 70)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2})
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(113, 26)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 123)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage6
        Me.XtraTabControl1.Size = New System.Drawing.Size(1068, 595)
        Me.XtraTabControl1.TabIndex = 3
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6})
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.GroupControl20)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(1062, 567)
        Me.XtraTabPage6.Text = "Pseudo Manual"
        '
        'GroupControl20
        '
        Me.GroupControl20.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl20.AppearanceCaption.Options.UseFont = True
        Me.GroupControl20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl20.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(1062, 567)
        Me.GroupControl20.TabIndex = 0
        Me.GroupControl20.Text = "Pseudo Manual"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1062, 567)
        Me.XtraTabPage1.Text = "Configuration"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.SplitContainerControl8)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1062, 567)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Configuration"
        '
        'SplitContainerControl8
        '
        Me.SplitContainerControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl8.IsSplitterFixed = True
        Me.SplitContainerControl8.Location = New System.Drawing.Point(2, 23)
        Me.SplitContainerControl8.Name = "SplitContainerControl8"
        '
        'SplitContainerControl8.Panel1
        '
        Me.SplitContainerControl8.Panel1.Controls.Add(Me.GroupControl2)
        Me.SplitContainerControl8.Panel1.Text = "Panel1"
        '
        'SplitContainerControl8.Panel2
        '
        Me.SplitContainerControl8.Panel2.Controls.Add(Me.GroupControl3)
        Me.SplitContainerControl8.Panel2.Text = "Panel2"
        Me.SplitContainerControl8.Size = New System.Drawing.Size(1058, 542)
        Me.SplitContainerControl8.SplitterPosition = 305
        Me.SplitContainerControl8.TabIndex = 0
        Me.SplitContainerControl8.Text = "SplitContainerControl1"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LayoutControl4)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(305, 542)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Configuration"
        '
        'LayoutControl4
        '
        Me.LayoutControl4.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl4.Controls.Add(Me.SimpleButton2)
        Me.LayoutControl4.Controls.Add(Me.SpinEdit1)
        Me.LayoutControl4.Controls.Add(Me.SpinEdit2)
        Me.LayoutControl4.Controls.Add(Me.SpinEdit3)
        Me.LayoutControl4.Controls.Add(Me.SpinEdit4)
        Me.LayoutControl4.Controls.Add(Me.SpinEdit5)
        Me.LayoutControl4.Controls.Add(Me.SpinEdit6)
        Me.LayoutControl4.Controls.Add(Me.ComboBoxEdit6)
        Me.LayoutControl4.Controls.Add(Me.TextEdit1)
        Me.LayoutControl4.Controls.Add(Me.TextEdit2)
        Me.LayoutControl4.Controls.Add(Me.TextEdit3)
        Me.LayoutControl4.Controls.Add(Me.TextEdit4)
        Me.LayoutControl4.Controls.Add(Me.ComboBoxEdit12)
        Me.LayoutControl4.Controls.Add(Me.TextEdit5)
        Me.LayoutControl4.Controls.Add(Me.LabelControl4)
        Me.LayoutControl4.Controls.Add(Me.LabelControl5)
    End Sub

End Class
