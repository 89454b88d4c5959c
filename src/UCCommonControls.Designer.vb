<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UCCommonControls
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
        Me.GCCommonControls = New DevExpress.XtraEditors.GroupControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ChkAutoRefresh = New DevExpress.XtraEditors.CheckEdit()
        Me.CBERefreshRate = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCIRefreshEvery = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIAutoRefresh = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCISeconds = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.GCCommonControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCCommonControls.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ChkAutoRefresh.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBERefreshRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIRefreshEvery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIAutoRefresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISeconds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCCommonControls
        '
        Me.GCCommonControls.Controls.Add(Me.LayoutControl1)
        Me.GCCommonControls.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCCommonControls.Location = New System.Drawing.Point(0, 0)
        Me.GCCommonControls.Name = "GCCommonControls"
        Me.GCCommonControls.Size = New System.Drawing.Size(831, 129)
        Me.GCCommonControls.TabIndex = 0
        Me.GCCommonControls.Text = "Common Controls"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ChkAutoRefresh)
        Me.LayoutControl1.Controls.Add(Me.CBERefreshRate)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(827, 107)
        Me.LayoutControl1.TabIndex = 3
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ChkAutoRefresh
        '
        Me.ChkAutoRefresh.Location = New System.Drawing.Point(216, 12)
        Me.ChkAutoRefresh.Name = "ChkAutoRefresh"
        Me.ChkAutoRefresh.Properties.Caption = "Auto Refresh"
        Me.ChkAutoRefresh.Size = New System.Drawing.Size(589, 19)
        Me.ChkAutoRefresh.StyleController = Me.LayoutControl1
        Me.ChkAutoRefresh.TabIndex = 1
        '
        'CBERefreshRate
        '
        Me.CBERefreshRate.EditValue = "10"
        Me.CBERefreshRate.Location = New System.Drawing.Point(88, 12)
        Me.CBERefreshRate.Name = "CBERefreshRate"
        Me.CBERefreshRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CBERefreshRate.Properties.Items.AddRange(New Object() {"10", "5", "2"})
        Me.CBERefreshRate.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CBERefreshRate.Size = New System.Drawing.Size(75, 20)
        Me.CBERefreshRate.StyleController = Me.LayoutControl1
        Me.CBERefreshRate.TabIndex = 0
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCIRefreshEvery, Me.LCIAutoRefresh, Me.EmptySpaceItem1, Me.LCISeconds, Me.EmptySpaceItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(827, 107)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCIRefreshEvery
        '
        Me.LCIRefreshEvery.Control = Me.CBERefreshRate
        Me.LCIRefreshEvery.Location = New System.Drawing.Point(0, 0)
        Me.LCIRefreshEvery.Name = "LCIRefreshEvery"
        Me.LCIRefreshEvery.Size = New System.Drawing.Size(155, 24)
        Me.LCIRefreshEvery.Text = "Refresh Every:"
        Me.LCIRefreshEvery.TextSize = New System.Drawing.Size(73, 13)
        '
        'LCIAutoRefresh
        '
        Me.LCIAutoRefresh.Control = Me.ChkAutoRefresh
        Me.LCIAutoRefresh.Location = New System.Drawing.Point(204, 0)
        Me.LCIAutoRefresh.Name = "LCIAutoRefresh"
        Me.LCIAutoRefresh.Size = New System.Drawing.Size(593, 24)
        Me.LCIAutoRefresh.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIAutoRefresh.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 24)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(807, 63)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCISeconds
        '
        Me.LCISeconds.AllowHotTrack = False
        Me.LCISeconds.Location = New System.Drawing.Point(155, 0)
        Me.LCISeconds.Name = "LCISeconds"
        Me.LCISeconds.Size = New System.Drawing.Size(49, 24)
        Me.LCISeconds.Text = "Seconds"
        Me.LCISeconds.TextSize = New System.Drawing.Size(73, 0)
        Me.LCISeconds.TextVisible = True
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(797, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(10, 24)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'UCCommonControls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GCCommonControls)
        Me.Name = "UCCommonControls"
        Me.Size = New System.Drawing.Size(831, 129)
        CType(Me.GCCommonControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCCommonControls.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ChkAutoRefresh.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBERefreshRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIRefreshEvery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIAutoRefresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISeconds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GCCommonControls As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ChkAutoRefresh As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CBERefreshRate As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCIRefreshEvery As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIAutoRefresh As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCISeconds As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem

End Class
