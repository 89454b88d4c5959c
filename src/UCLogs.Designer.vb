<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCLogs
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
        Me.GCLogs = New DevExpress.XtraEditors.GroupControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CmdClearIntrvlLog = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdDownloadLogs = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdRead = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdClearEvtLogs = New DevExpress.XtraEditors.SimpleButton()
        Me.CMDRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.lcDldQty = New DevExpress.XtraEditors.LabelControl()
        Me.LCAvail = New DevExpress.XtraEditors.LabelControl()
        Me.txtIntervalsAvail = New DevExpress.XtraEditors.TextEdit()
        Me.TxtIntervalsDldQty = New DevExpress.XtraEditors.TextEdit()
        Me.txtEventsDldQty = New DevExpress.XtraEditors.TextEdit()
        Me.txtEventsAvail = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCEventsAvail = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIEventsDldQty = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIIntervalsDldQty = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIIntervalsAvail = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.GCLogs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCLogs.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtIntervalsAvail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtIntervalsDldQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEventsDldQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEventsAvail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCEventsAvail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIEventsDldQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIntervalsDldQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIIntervalsAvail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCLogs
        '
        Me.GCLogs.Controls.Add(Me.LayoutControl1)
        Me.GCLogs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCLogs.Location = New System.Drawing.Point(0, 0)
        Me.GCLogs.Name = "GCLogs"
        Me.GCLogs.Size = New System.Drawing.Size(340, 325)
        Me.GCLogs.TabIndex = 0
        Me.GCLogs.Text = "Logs"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.Color.Black
        Me.LayoutControl1.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl1.Controls.Add(Me.CmdClearIntrvlLog)
        Me.LayoutControl1.Controls.Add(Me.CmdDownloadLogs)
        Me.LayoutControl1.Controls.Add(Me.CmdRead)
        Me.LayoutControl1.Controls.Add(Me.CmdClearEvtLogs)
        Me.LayoutControl1.Controls.Add(Me.CMDRefresh)
        Me.LayoutControl1.Controls.Add(Me.lcDldQty)
        Me.LayoutControl1.Controls.Add(Me.LCAvail)
        Me.LayoutControl1.Controls.Add(Me.txtIntervalsAvail)
        Me.LayoutControl1.Controls.Add(Me.TxtIntervalsDldQty)
        Me.LayoutControl1.Controls.Add(Me.txtEventsDldQty)
        Me.LayoutControl1.Controls.Add(Me.txtEventsAvail)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(336, 303)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'CmdClearIntrvlLog
        '
        Me.CmdClearIntrvlLog.Enabled = False
        Me.CmdClearIntrvlLog.Location = New System.Drawing.Point(222, 136)
        Me.CmdClearIntrvlLog.Name = "CmdClearIntrvlLog"
        Me.CmdClearIntrvlLog.Size = New System.Drawing.Size(102, 22)
        Me.CmdClearIntrvlLog.StyleController = Me.LayoutControl1
        Me.CmdClearIntrvlLog.TabIndex = 17
        Me.CmdClearIntrvlLog.Tag = "{14,1,44}"
        Me.CmdClearIntrvlLog.Text = "Clear Interval Log"
        '
        'CmdDownloadLogs
        '
        Me.CmdDownloadLogs.Enabled = False
        Me.CmdDownloadLogs.Location = New System.Drawing.Point(222, 110)
        Me.CmdDownloadLogs.Name = "CmdDownloadLogs"
        Me.CmdDownloadLogs.Size = New System.Drawing.Size(102, 22)
        Me.CmdDownloadLogs.StyleController = Me.LayoutControl1
        Me.CmdDownloadLogs.TabIndex = 16
        Me.CmdDownloadLogs.Tag = "600"
        Me.CmdDownloadLogs.Text = "Download Logs"
        '
        'CmdRead
        '
        Me.CmdRead.Enabled = False
        Me.CmdRead.Location = New System.Drawing.Point(204, 12)
        Me.CmdRead.Name = "CmdRead"
        Me.CmdRead.Size = New System.Drawing.Size(120, 22)
        Me.CmdRead.StyleController = Me.LayoutControl1
        Me.CmdRead.TabIndex = 14
        Me.CmdRead.Tag = "600"
        Me.CmdRead.Text = "Read"
        '
        'CmdClearEvtLogs
        '
        Me.CmdClearEvtLogs.Enabled = False
        Me.CmdClearEvtLogs.Location = New System.Drawing.Point(120, 136)
        Me.CmdClearEvtLogs.Name = "CmdClearEvtLogs"
        Me.CmdClearEvtLogs.Size = New System.Drawing.Size(98, 22)
        Me.CmdClearEvtLogs.StyleController = Me.LayoutControl1
        Me.CmdClearEvtLogs.TabIndex = 13
        Me.CmdClearEvtLogs.Tag = "{14,1,43}"
        Me.CmdClearEvtLogs.Text = "Clear Event Log"
        '
        'CMDRefresh
        '
        Me.CMDRefresh.Enabled = False
        Me.CMDRefresh.Location = New System.Drawing.Point(120, 110)
        Me.CMDRefresh.Name = "CMDRefresh"
        Me.CMDRefresh.Size = New System.Drawing.Size(98, 22)
        Me.CMDRefresh.StyleController = Me.LayoutControl1
        Me.CMDRefresh.TabIndex = 10
        Me.CMDRefresh.Tag = "6"
        Me.CMDRefresh.Text = "Refresh"
        '
        'lcDldQty
        '
        Me.lcDldQty.Location = New System.Drawing.Point(222, 38)
        Me.lcDldQty.Name = "lcDldQty"
        Me.lcDldQty.Size = New System.Drawing.Size(71, 20)
        Me.lcDldQty.StyleController = Me.LayoutControl1
        Me.lcDldQty.TabIndex = 9
        Me.lcDldQty.Text = "Dld Qty:"
        '
        'LCAvail
        '
        Me.LCAvail.Location = New System.Drawing.Point(116, 38)
        Me.LCAvail.Name = "LCAvail"
        Me.LCAvail.Size = New System.Drawing.Size(27, 20)
        Me.LCAvail.StyleController = Me.LayoutControl1
        Me.LCAvail.TabIndex = 8
        Me.LCAvail.Text = "Avail:"
        '
        'txtIntervalsAvail
        '
        Me.txtIntervalsAvail.Enabled = False
        Me.txtIntervalsAvail.Location = New System.Drawing.Point(62, 86)
        Me.txtIntervalsAvail.Name = "txtIntervalsAvail"
        Me.txtIntervalsAvail.Size = New System.Drawing.Size(155, 20)
        Me.txtIntervalsAvail.StyleController = Me.LayoutControl1
        Me.txtIntervalsAvail.TabIndex = 7
        Me.txtIntervalsAvail.Tag = "11,40"
        '
        'TxtIntervalsDldQty
        '
        Me.TxtIntervalsDldQty.Location = New System.Drawing.Point(221, 86)
        Me.TxtIntervalsDldQty.Name = "TxtIntervalsDldQty"
        Me.TxtIntervalsDldQty.Size = New System.Drawing.Size(103, 20)
        Me.TxtIntervalsDldQty.StyleController = Me.LayoutControl1
        Me.TxtIntervalsDldQty.TabIndex = 6
        '
        'txtEventsDldQty
        '
        Me.txtEventsDldQty.Location = New System.Drawing.Point(222, 62)
        Me.txtEventsDldQty.Name = "txtEventsDldQty"
        Me.txtEventsDldQty.Size = New System.Drawing.Size(102, 20)
        Me.txtEventsDldQty.StyleController = Me.LayoutControl1
        Me.txtEventsDldQty.TabIndex = 5
        '
        'txtEventsAvail
        '
        Me.txtEventsAvail.Enabled = False
        Me.txtEventsAvail.Location = New System.Drawing.Point(62, 62)
        Me.txtEventsAvail.Name = "txtEventsAvail"
        Me.txtEventsAvail.Size = New System.Drawing.Size(156, 20)
        Me.txtEventsAvail.StyleController = Me.LayoutControl1
        Me.txtEventsAvail.TabIndex = 4
        Me.txtEventsAvail.Tag = "11,4"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCEventsAvail, Me.LCIEventsDldQty, Me.LCIIntervalsDldQty, Me.LCIIntervalsAvail, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.EmptySpaceItem1, Me.LayoutControlItem7, Me.LayoutControlItem10, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.EmptySpaceItem7, Me.LayoutControlItem1, Me.EmptySpaceItem11, Me.LayoutControlItem3, Me.LayoutControlItem2, Me.EmptySpaceItem2, Me.EmptySpaceItem5})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(336, 303)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCEventsAvail
        '
        Me.LCEventsAvail.Control = Me.txtEventsAvail
        Me.LCEventsAvail.Location = New System.Drawing.Point(0, 50)
        Me.LCEventsAvail.MaxSize = New System.Drawing.Size(210, 24)
        Me.LCEventsAvail.MinSize = New System.Drawing.Size(210, 24)
        Me.LCEventsAvail.Name = "LCEventsAvail"
        Me.LCEventsAvail.Size = New System.Drawing.Size(210, 24)
        Me.LCEventsAvail.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCEventsAvail.Text = "Events:"
        Me.LCEventsAvail.TextSize = New System.Drawing.Size(47, 13)
        '
        'LCIEventsDldQty
        '
        Me.LCIEventsDldQty.Control = Me.txtEventsDldQty
        Me.LCIEventsDldQty.Location = New System.Drawing.Point(210, 50)
        Me.LCIEventsDldQty.MinSize = New System.Drawing.Size(54, 24)
        Me.LCIEventsDldQty.Name = "LCIEventsDldQty"
        Me.LCIEventsDldQty.Size = New System.Drawing.Size(106, 24)
        Me.LCIEventsDldQty.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIEventsDldQty.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIEventsDldQty.TextVisible = False
        '
        'LCIIntervalsDldQty
        '
        Me.LCIIntervalsDldQty.Control = Me.TxtIntervalsDldQty
        Me.LCIIntervalsDldQty.Location = New System.Drawing.Point(209, 74)
        Me.LCIIntervalsDldQty.Name = "LCIIntervalsDldQty"
        Me.LCIIntervalsDldQty.Size = New System.Drawing.Size(107, 24)
        Me.LCIIntervalsDldQty.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIIntervalsDldQty.TextVisible = False
        '
        'LCIIntervalsAvail
        '
        Me.LCIIntervalsAvail.Control = Me.txtIntervalsAvail
        Me.LCIIntervalsAvail.Location = New System.Drawing.Point(0, 74)
        Me.LCIIntervalsAvail.MaxSize = New System.Drawing.Size(209, 24)
        Me.LCIIntervalsAvail.MinSize = New System.Drawing.Size(209, 24)
        Me.LCIIntervalsAvail.Name = "LCIIntervalsAvail"
        Me.LCIIntervalsAvail.Size = New System.Drawing.Size(209, 24)
        Me.LCIIntervalsAvail.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCIIntervalsAvail.Text = "Intervals:"
        Me.LCIIntervalsAvail.TextSize = New System.Drawing.Size(47, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.LCAvail
        Me.LayoutControlItem5.Location = New System.Drawing.Point(104, 26)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(31, 24)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(31, 24)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(31, 24)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.lcDldQty
        Me.LayoutControlItem6.Location = New System.Drawing.Point(210, 26)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(75, 24)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(75, 24)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(75, 24)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 26)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.CMDRefresh
        Me.LayoutControlItem7.Location = New System.Drawing.Point(108, 98)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(102, 26)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(102, 26)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(102, 26)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.CmdClearEvtLogs
        Me.LayoutControlItem10.Location = New System.Drawing.Point(108, 124)
        Me.LayoutControlItem10.MaxSize = New System.Drawing.Size(102, 26)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(102, 26)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(102, 26)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 124)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(108, 26)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(108, 26)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(108, 26)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 150)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(316, 133)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 98)
        Me.EmptySpaceItem7.MaxSize = New System.Drawing.Size(108, 26)
        Me.EmptySpaceItem7.MinSize = New System.Drawing.Size(108, 26)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(108, 26)
        Me.EmptySpaceItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.CmdRead
        Me.LayoutControlItem1.Location = New System.Drawing.Point(192, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(124, 26)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(124, 26)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(124, 26)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem11
        '
        Me.EmptySpaceItem11.AllowHotTrack = False
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(192, 26)
        Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.CmdDownloadLogs
        Me.LayoutControlItem3.Location = New System.Drawing.Point(210, 98)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(106, 26)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(106, 26)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(106, 26)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.CmdClearIntrvlLog
        Me.LayoutControlItem2.Location = New System.Drawing.Point(210, 124)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(106, 26)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(106, 26)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(106, 26)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(285, 26)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(29, 24)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(29, 24)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(31, 24)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(135, 26)
        Me.EmptySpaceItem5.MaxSize = New System.Drawing.Size(75, 24)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(75, 24)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(75, 24)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'UCLogs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GCLogs)
        Me.Name = "UCLogs"
        Me.Size = New System.Drawing.Size(340, 325)
        CType(Me.GCLogs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCLogs.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtIntervalsAvail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtIntervalsDldQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEventsDldQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEventsAvail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCEventsAvail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIEventsDldQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIntervalsDldQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIIntervalsAvail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCLogs As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents CmdClearEvtLogs As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CMDRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lcDldQty As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCAvail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIntervalsAvail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtIntervalsDldQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEventsDldQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEventsAvail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCEventsAvail As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIEventsDldQty As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIIntervalsDldQty As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIIntervalsAvail As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CmdRead As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem11 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CmdDownloadLogs As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CmdClearIntrvlLog As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
End Class
