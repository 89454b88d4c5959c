<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCLogSetup
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GCLogSetup = New DevExpress.XtraEditors.GroupControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CmdReadLogSetup = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdWriteLogSetup = New DevExpress.XtraEditors.SimpleButton()
        Me.txtIntervalPeriod = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIIntervalPeriod = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SuspendLayout()
        '
        'GCLogSetup
        '
        Me.GCLogSetup.Controls.Add(Me.LayoutControl1)
        Me.GCLogSetup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCLogSetup.Name = "GCLogSetup"
        Me.GCLogSetup.Text = "Log Setup"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.CmdReadLogSetup)
        Me.LayoutControl1.Controls.Add(Me.CmdWriteLogSetup)
        Me.LayoutControl1.Controls.Add(Me.txtIntervalPeriod)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        '
        'CmdReadLogSetup
        '
        Me.CmdReadLogSetup.Enabled = False
        Me.CmdReadLogSetup.Location = New System.Drawing.Point(12, 12)
        Me.CmdReadLogSetup.Name = "CmdReadLogSetup"
        Me.CmdReadLogSetup.Size = New System.Drawing.Size(104, 22)
        Me.CmdReadLogSetup.Tag = "5"
        Me.CmdReadLogSetup.Text = "Read"
        '
        'CmdWriteLogSetup
        '
        Me.CmdWriteLogSetup.Enabled = False
        Me.CmdWriteLogSetup.Location = New System.Drawing.Point(120, 12)
        Me.CmdWriteLogSetup.Name = "CmdWriteLogSetup"
        Me.CmdWriteLogSetup.Size = New System.Drawing.Size(104, 22)
        Me.CmdWriteLogSetup.Tag = "5"
        Me.CmdWriteLogSetup.Text = "Write"
        '
        'txtIntervalPeriod
        '
        Me.txtIntervalPeriod.Location = New System.Drawing.Point(130, 46)
        Me.txtIntervalPeriod.Name = "txtIntervalPeriod"
        Me.txtIntervalPeriod.Size = New System.Drawing.Size(94, 20)
        Me.txtIntervalPeriod.Tag = "11,41"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIIntervalPeriod})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCIIntervalPeriod
        '
        Me.LCIIntervalPeriod.Control = Me.txtIntervalPeriod
        Me.LCIIntervalPeriod.Name = "LCIIntervalPeriod"
        Me.LCIIntervalPeriod.Text = "Interval Period (min):"
        Me.LCIIntervalPeriod.TextSize = New System.Drawing.Size(110, 13)
        '
        'UCLogSetup
        '
        Me.Controls.Add(Me.GCLogSetup)
        Me.Name = "UCLogSetup"
        Me.Size = New System.Drawing.Size(364, 604)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCLogSetup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents CmdReadLogSetup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdWriteLogSetup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtIntervalPeriod As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIIntervalPeriod As DevExpress.XtraLayout.LayoutControlItem
End Class
