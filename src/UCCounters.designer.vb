<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCCounters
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
        Me.GCCounters = New DevExpress.XtraEditors.GroupControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CmdWrite = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdRead = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit()
        Me.TETapPosition = New DevExpress.XtraEditors.TextEdit()
        Me.TELastYearOps = New DevExpress.XtraEditors.TextEdit()
        Me.TEYTDOps = New DevExpress.XtraEditors.TextEdit()
        Me.TELastMonthOps = New DevExpress.XtraEditors.TextEdit()
        Me.TEMDTOps = New DevExpress.XtraEditors.TextEdit()
        Me.TE30DayOps = New DevExpress.XtraEditors.TextEdit()
        Me.TE24HrOps = New DevExpress.XtraEditors.TextEdit()
        Me.TEElapsedOps = New DevExpress.XtraEditors.TextEdit()
        Me.TEResetTime = New DevExpress.XtraEditors.TextEdit()
        Me.TEResetDate = New DevExpress.XtraEditors.TextEdit()
        Me.CmdSetTotalOps = New DevExpress.XtraEditors.SimpleButton()
        Me.TETotalOps = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCITotalOps = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIResetDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIResetTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIElapsedOps = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI24HrOps = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI30DayOps = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMTDOps = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILastMonthOps = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIYTDOps = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCGTapPosition = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCITapPosition = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMax = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMin = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCILastYearOps = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.GCCounters, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCCounters.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TETapPosition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TELastYearOps.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEYTDOps.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TELastMonthOps.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEMDTOps.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TE30DayOps.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TE24HrOps.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEElapsedOps.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEResetTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEResetDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TETotalOps.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITotalOps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIResetDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIResetTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIElapsedOps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI24HrOps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI30DayOps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMTDOps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILastMonthOps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIYTDOps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCGTapPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCITapPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILastYearOps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCCounters
        '
        Me.GCCounters.Controls.Add(Me.LayoutControl1)
        Me.GCCounters.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCCounters.Location = New System.Drawing.Point(0, 0)
        Me.GCCounters.Name = "GCCounters"
        Me.GCCounters.Size = New System.Drawing.Size(367, 448)
        Me.GCCounters.TabIndex = 0
        Me.GCCounters.Text = "Counters"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.Color.Black
        Me.LayoutControl1.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl1.Controls.Add(Me.CmdWrite)
        Me.LayoutControl1.Controls.Add(Me.CmdRead)
        Me.LayoutControl1.Controls.Add(Me.TextEdit13)
        Me.LayoutControl1.Controls.Add(Me.TextEdit12)
        Me.LayoutControl1.Controls.Add(Me.TETapPosition)
        Me.LayoutControl1.Controls.Add(Me.TELastYearOps)
        Me.LayoutControl1.Controls.Add(Me.TEYTDOps)
        Me.LayoutControl1.Controls.Add(Me.TELastMonthOps)
        Me.LayoutControl1.Controls.Add(Me.TEMDTOps)
        Me.LayoutControl1.Controls.Add(Me.TE30DayOps)
        Me.LayoutControl1.Controls.Add(Me.TE24HrOps)
        Me.LayoutControl1.Controls.Add(Me.TEElapsedOps)
        Me.LayoutControl1.Controls.Add(Me.TEResetTime)
        Me.LayoutControl1.Controls.Add(Me.TEResetDate)
        Me.LayoutControl1.Controls.Add(Me.CmdSetTotalOps)
        Me.LayoutControl1.Controls.Add(Me.TETotalOps)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(363, 426)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'CmdWrite
        '
        Me.CmdWrite.Enabled = False
        Me.CmdWrite.Location = New System.Drawing.Point(221, 12)
        Me.CmdWrite.Name = "CmdWrite"
        Me.CmdWrite.Size = New System.Drawing.Size(130, 22)
        Me.CmdWrite.StyleController = Me.LayoutControl1
        Me.CmdWrite.TabIndex = 19
        Me.CmdWrite.Tag = "8"
        Me.CmdWrite.Text = "Write"
        '
        'CmdRead
        '
        Me.CmdRead.Enabled = False
        Me.CmdRead.Location = New System.Drawing.Point(97, 12)
        Me.CmdRead.Name = "CmdRead"
        Me.CmdRead.Size = New System.Drawing.Size(120, 22)
        Me.CmdRead.StyleController = Me.LayoutControl1
        Me.CmdRead.TabIndex = 18
        Me.CmdRead.Tag = "8"
        Me.CmdRead.Text = "Read"
        '
        'TextEdit13
        '
        Me.TextEdit13.Enabled = False
        Me.TextEdit13.Location = New System.Drawing.Point(236, 374)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Size = New System.Drawing.Size(103, 20)
        Me.TextEdit13.StyleController = Me.LayoutControl1
        Me.TextEdit13.TabIndex = 17
        Me.TextEdit13.Tag = "8,167"
        '
        'TextEdit12
        '
        Me.TextEdit12.Enabled = False
        Me.TextEdit12.Location = New System.Drawing.Point(131, 374)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Size = New System.Drawing.Size(101, 20)
        Me.TextEdit12.StyleController = Me.LayoutControl1
        Me.TextEdit12.TabIndex = 16
        Me.TextEdit12.Tag = "8,170"
        '
        'TETapPosition
        '
        Me.TETapPosition.Enabled = False
        Me.TETapPosition.Location = New System.Drawing.Point(106, 334)
        Me.TETapPosition.Name = "TETapPosition"
        Me.TETapPosition.Size = New System.Drawing.Size(233, 20)
        Me.TETapPosition.StyleController = Me.LayoutControl1
        Me.TETapPosition.TabIndex = 15
        Me.TETapPosition.Tag = "9,1"
        '
        'TELastYearOps
        '
        Me.TELastYearOps.Enabled = False
        Me.TELastYearOps.Location = New System.Drawing.Point(94, 280)
        Me.TELastYearOps.Name = "TELastYearOps"
        Me.TELastYearOps.Size = New System.Drawing.Size(257, 20)
        Me.TELastYearOps.StyleController = Me.LayoutControl1
        Me.TELastYearOps.TabIndex = 14
        Me.TELastYearOps.Tag = "9,23"
        '
        'TEYTDOps
        '
        Me.TEYTDOps.Enabled = False
        Me.TEYTDOps.Location = New System.Drawing.Point(94, 256)
        Me.TEYTDOps.Name = "TEYTDOps"
        Me.TEYTDOps.Size = New System.Drawing.Size(257, 20)
        Me.TEYTDOps.StyleController = Me.LayoutControl1
        Me.TEYTDOps.TabIndex = 13
        Me.TEYTDOps.Tag = "9,19"
        '
        'TELastMonthOps
        '
        Me.TELastMonthOps.Enabled = False
        Me.TELastMonthOps.Location = New System.Drawing.Point(94, 232)
        Me.TELastMonthOps.Name = "TELastMonthOps"
        Me.TELastMonthOps.Size = New System.Drawing.Size(257, 20)
        Me.TELastMonthOps.StyleController = Me.LayoutControl1
        Me.TELastMonthOps.TabIndex = 12
        Me.TELastMonthOps.Tag = "9,18"
        '
        'TEMDTOps
        '
        Me.TEMDTOps.Enabled = False
        Me.TEMDTOps.Location = New System.Drawing.Point(94, 208)
        Me.TEMDTOps.Name = "TEMDTOps"
        Me.TEMDTOps.Size = New System.Drawing.Size(257, 20)
        Me.TEMDTOps.StyleController = Me.LayoutControl1
        Me.TEMDTOps.TabIndex = 11
        Me.TEMDTOps.Tag = "9,15"
        '
        'TE30DayOps
        '
        Me.TE30DayOps.Enabled = False
        Me.TE30DayOps.Location = New System.Drawing.Point(94, 184)
        Me.TE30DayOps.Name = "TE30DayOps"
        Me.TE30DayOps.Size = New System.Drawing.Size(257, 20)
        Me.TE30DayOps.StyleController = Me.LayoutControl1
        Me.TE30DayOps.TabIndex = 10
        Me.TE30DayOps.Tag = "9,12"
        '
        'TE24HrOps
        '
        Me.TE24HrOps.Enabled = False
        Me.TE24HrOps.Location = New System.Drawing.Point(94, 160)
        Me.TE24HrOps.Name = "TE24HrOps"
        Me.TE24HrOps.Size = New System.Drawing.Size(257, 20)
        Me.TE24HrOps.StyleController = Me.LayoutControl1
        Me.TE24HrOps.TabIndex = 9
        Me.TE24HrOps.Tag = "9,9"
        '
        'TEElapsedOps
        '
        Me.TEElapsedOps.Enabled = False
        Me.TEElapsedOps.Location = New System.Drawing.Point(94, 136)
        Me.TEElapsedOps.Name = "TEElapsedOps"
        Me.TEElapsedOps.Size = New System.Drawing.Size(257, 20)
        Me.TEElapsedOps.StyleController = Me.LayoutControl1
        Me.TEElapsedOps.TabIndex = 8
        Me.TEElapsedOps.Tag = "9,5"
        '
        'TEResetTime
        '
        Me.TEResetTime.Enabled = False
        Me.TEResetTime.Location = New System.Drawing.Point(94, 112)
        Me.TEResetTime.Name = "TEResetTime"
        Me.TEResetTime.Size = New System.Drawing.Size(257, 20)
        Me.TEResetTime.StyleController = Me.LayoutControl1
        Me.TEResetTime.TabIndex = 7
        Me.TEResetTime.Tag = "TimeFormat,9,8"
        '
        'TEResetDate
        '
        Me.TEResetDate.Enabled = False
        Me.TEResetDate.Location = New System.Drawing.Point(94, 88)
        Me.TEResetDate.Name = "TEResetDate"
        Me.TEResetDate.Size = New System.Drawing.Size(257, 20)
        Me.TEResetDate.StyleController = Me.LayoutControl1
        Me.TEResetDate.TabIndex = 6
        Me.TEResetDate.Tag = "DateFormat,9,7"
        '
        'CmdSetTotalOps
        '
        Me.CmdSetTotalOps.Enabled = False
        Me.CmdSetTotalOps.Location = New System.Drawing.Point(12, 62)
        Me.CmdSetTotalOps.Name = "CmdSetTotalOps"
        Me.CmdSetTotalOps.Size = New System.Drawing.Size(150, 22)
        Me.CmdSetTotalOps.StyleController = Me.LayoutControl1
        Me.CmdSetTotalOps.TabIndex = 5
        Me.CmdSetTotalOps.Tag = "8"
        Me.CmdSetTotalOps.Text = "Set Total Ops"
        '
        'TETotalOps
        '
        Me.TETotalOps.Location = New System.Drawing.Point(94, 38)
        Me.TETotalOps.Name = "TETotalOps"
        Me.TETotalOps.Size = New System.Drawing.Size(257, 20)
        Me.TETotalOps.StyleController = Me.LayoutControl1
        Me.TETotalOps.TabIndex = 4
        Me.TETotalOps.Tag = "OP,9,4,9,3"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCITotalOps, Me.LayoutControlItem2, Me.EmptySpaceItem1, Me.LCIResetDate, Me.LCIResetTime, Me.LCIElapsedOps, Me.LCI24HrOps, Me.LCI30DayOps, Me.LCIMTDOps, Me.LCILastMonthOps, Me.LCIYTDOps, Me.LCGTapPosition, Me.LCILastYearOps, Me.LayoutControlItem1, Me.LayoutControlItem3, Me.EmptySpaceItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(363, 426)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCITotalOps
        '
        Me.LCITotalOps.Control = Me.TETotalOps
        Me.LCITotalOps.Location = New System.Drawing.Point(0, 26)
        Me.LCITotalOps.Name = "LCITotalOps"
        Me.LCITotalOps.Size = New System.Drawing.Size(343, 24)
        Me.LCITotalOps.Text = "Total Ops:"
        Me.LCITotalOps.TextSize = New System.Drawing.Size(79, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.CmdSetTotalOps
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(154, 26)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(154, 50)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(189, 26)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIResetDate
        '
        Me.LCIResetDate.Control = Me.TEResetDate
        Me.LCIResetDate.Location = New System.Drawing.Point(0, 76)
        Me.LCIResetDate.Name = "LCIResetDate"
        Me.LCIResetDate.Size = New System.Drawing.Size(343, 24)
        Me.LCIResetDate.Text = "Reset Date:"
        Me.LCIResetDate.TextSize = New System.Drawing.Size(79, 13)
        '
        'LCIResetTime
        '
        Me.LCIResetTime.Control = Me.TEResetTime
        Me.LCIResetTime.Location = New System.Drawing.Point(0, 100)
        Me.LCIResetTime.Name = "LCIResetTime"
        Me.LCIResetTime.Size = New System.Drawing.Size(343, 24)
        Me.LCIResetTime.Text = "Reset Time:"
        Me.LCIResetTime.TextSize = New System.Drawing.Size(79, 13)
        '
        'LCIElapsedOps
        '
        Me.LCIElapsedOps.Control = Me.TEElapsedOps
        Me.LCIElapsedOps.Location = New System.Drawing.Point(0, 124)
        Me.LCIElapsedOps.Name = "LCIElapsedOps"
        Me.LCIElapsedOps.Size = New System.Drawing.Size(343, 24)
        Me.LCIElapsedOps.Text = "Elapsed Ops:"
        Me.LCIElapsedOps.TextSize = New System.Drawing.Size(79, 13)
        '
        'LCI24HrOps
        '
        Me.LCI24HrOps.Control = Me.TE24HrOps
        Me.LCI24HrOps.Location = New System.Drawing.Point(0, 148)
        Me.LCI24HrOps.Name = "LCI24HrOps"
        Me.LCI24HrOps.Size = New System.Drawing.Size(343, 24)
        Me.LCI24HrOps.Text = "24 Hr Ops:"
        Me.LCI24HrOps.TextSize = New System.Drawing.Size(79, 13)
        '
        'LCI30DayOps
        '
        Me.LCI30DayOps.Control = Me.TE30DayOps
        Me.LCI30DayOps.Location = New System.Drawing.Point(0, 172)
        Me.LCI30DayOps.Name = "LCI30DayOps"
        Me.LCI30DayOps.Size = New System.Drawing.Size(343, 24)
        Me.LCI30DayOps.Text = "30 Day Ops:"
        Me.LCI30DayOps.TextSize = New System.Drawing.Size(79, 13)
        '
        'LCIMTDOps
        '
        Me.LCIMTDOps.Control = Me.TEMDTOps
        Me.LCIMTDOps.Location = New System.Drawing.Point(0, 196)
        Me.LCIMTDOps.Name = "LCIMTDOps"
        Me.LCIMTDOps.Size = New System.Drawing.Size(343, 24)
        Me.LCIMTDOps.Text = "MTD Ops:"
        Me.LCIMTDOps.TextSize = New System.Drawing.Size(79, 13)
        '
        'LCILastMonthOps
        '
        Me.LCILastMonthOps.Control = Me.TELastMonthOps
        Me.LCILastMonthOps.Location = New System.Drawing.Point(0, 220)
        Me.LCILastMonthOps.Name = "LCILastMonthOps"
        Me.LCILastMonthOps.Size = New System.Drawing.Size(343, 24)
        Me.LCILastMonthOps.Text = "Last Month Ops:"
        Me.LCILastMonthOps.TextSize = New System.Drawing.Size(79, 13)
        '
        'LCIYTDOps
        '
        Me.LCIYTDOps.Control = Me.TEYTDOps
        Me.LCIYTDOps.Location = New System.Drawing.Point(0, 244)
        Me.LCIYTDOps.Name = "LCIYTDOps"
        Me.LCIYTDOps.Size = New System.Drawing.Size(343, 24)
        Me.LCIYTDOps.Text = "YTD Ops:"
        Me.LCIYTDOps.TextSize = New System.Drawing.Size(79, 13)
        '
        'LCGTapPosition
        '
        Me.LCGTapPosition.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCITapPosition, Me.LCIMax, Me.LCIMin, Me.EmptySpaceItem2})
        Me.LCGTapPosition.Location = New System.Drawing.Point(0, 292)
        Me.LCGTapPosition.Name = "LCGTapPosition"
        Me.LCGTapPosition.Size = New System.Drawing.Size(343, 114)
        Me.LCGTapPosition.Text = "Tap Position"
        '
        'LCITapPosition
        '
        Me.LCITapPosition.Control = Me.TETapPosition
        Me.LCITapPosition.Location = New System.Drawing.Point(0, 0)
        Me.LCITapPosition.Name = "LCITapPosition"
        Me.LCITapPosition.Size = New System.Drawing.Size(319, 24)
        Me.LCITapPosition.Text = "Tap Position:"
        Me.LCITapPosition.TextSize = New System.Drawing.Size(79, 13)
        '
        'LCIMax
        '
        Me.LCIMax.Control = Me.TextEdit12
        Me.LCIMax.Location = New System.Drawing.Point(107, 24)
        Me.LCIMax.Name = "LCIMax"
        Me.LCIMax.Size = New System.Drawing.Size(105, 48)
        Me.LCIMax.Text = "Max:"
        Me.LCIMax.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIMax.TextSize = New System.Drawing.Size(79, 13)
        '
        'LCIMin
        '
        Me.LCIMin.Control = Me.TextEdit13
        Me.LCIMin.Location = New System.Drawing.Point(212, 24)
        Me.LCIMin.Name = "LCIMin"
        Me.LCIMin.Size = New System.Drawing.Size(107, 48)
        Me.LCIMin.Text = "Min:"
        Me.LCIMin.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCIMin.TextSize = New System.Drawing.Size(79, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 24)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(107, 48)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCILastYearOps
        '
        Me.LCILastYearOps.Control = Me.TELastYearOps
        Me.LCILastYearOps.Location = New System.Drawing.Point(0, 268)
        Me.LCILastYearOps.Name = "LCILastYearOps"
        Me.LCILastYearOps.Size = New System.Drawing.Size(343, 24)
        Me.LCILastYearOps.Text = "Last Year Ops:"
        Me.LCILastYearOps.TextSize = New System.Drawing.Size(79, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.CmdRead
        Me.LayoutControlItem1.Location = New System.Drawing.Point(85, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(124, 26)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.CmdWrite
        Me.LayoutControlItem3.Location = New System.Drawing.Point(209, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(134, 26)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(85, 26)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'UCCounters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GCCounters)
        Me.Name = "UCCounters"
        Me.Size = New System.Drawing.Size(367, 448)
        CType(Me.GCCounters, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCCounters.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TETapPosition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TELastYearOps.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEYTDOps.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TELastMonthOps.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEMDTOps.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TE30DayOps.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TE24HrOps.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEElapsedOps.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEResetTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEResetDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TETotalOps.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITotalOps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIResetDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIResetTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIElapsedOps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI24HrOps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI30DayOps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMTDOps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILastMonthOps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIYTDOps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCGTapPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCITapPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILastYearOps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCCounters As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents TextEdit13 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TETapPosition As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TELastYearOps As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEYTDOps As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TELastMonthOps As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEMDTOps As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TE30DayOps As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TE24HrOps As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEElapsedOps As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEResetTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TEResetDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CmdSetTotalOps As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TETotalOps As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCITotalOps As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCIResetDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIResetTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCI24HrOps As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCI30DayOps As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMTDOps As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILastMonthOps As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIYTDOps As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCGTapPosition As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCITapPosition As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMax As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMin As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCILastYearOps As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIElapsedOps As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CmdWrite As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdRead As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
End Class
