<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCMeter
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
        Me.GCMeter = New DevExpress.XtraEditors.GroupControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CmdRead = New DevExpress.XtraEditors.SimpleButton()
        Me.txtKVarRLag = New DevExpress.XtraEditors.TextEdit()
        Me.txtKVarRLead = New DevExpress.XtraEditors.TextEdit()
        Me.TxtKHWHRR = New DevExpress.XtraEditors.TextEdit()
        Me.txtFreqMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtKvarMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtKWMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtKVAMax = New DevExpress.XtraEditors.TextEdit()
        Me.txPFMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtIldMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtVCompMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtFreqMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtKVarMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtKWMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtKVAMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtPfMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtIldMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtVcompMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtKvarLag = New DevExpress.XtraEditors.TextEdit()
        Me.txtKvarLead = New DevExpress.XtraEditors.TextEdit()
        Me.TxtKWHRF = New DevExpress.XtraEditors.TextEdit()
        Me.txtFreq = New DevExpress.XtraEditors.TextEdit()
        Me.txtKVar = New DevExpress.XtraEditors.TextEdit()
        Me.txtKW = New DevExpress.XtraEditors.TextEdit()
        Me.txtKVA = New DevExpress.XtraEditors.TextEdit()
        Me.txtPf = New DevExpress.XtraEditors.TextEdit()
        Me.txtIld = New DevExpress.XtraEditors.TextEdit()
        Me.txtVcomp = New DevExpress.XtraEditors.TextEdit()
        Me.TxtVsMax = New DevExpress.XtraEditors.TextEdit()
        Me.TxtVsMin = New DevExpress.XtraEditors.TextEdit()
        Me.TxtVS = New DevExpress.XtraEditors.TextEdit()
        Me.LCIMax = New DevExpress.XtraEditors.LabelControl()
        Me.LCMin = New DevExpress.XtraEditors.LabelControl()
        Me.txtVldMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtVldMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtVld = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIVldMin = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIMin = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem32 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem33 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem34 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem35 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem36 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem37 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem38 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem39 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem43 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem44 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem45 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem46 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem47 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem48 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem49 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem10 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIKWHR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCIKVARHRRLead = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCIKVARHRRLag = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.GCMeter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCMeter.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtKVarRLag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKVarRLead.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtKHWHRR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFreqMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKvarMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKWMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKVAMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txPFMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIldMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVCompMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFreqMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKVarMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKWMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKVAMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPfMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIldMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVcompMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKvarLag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKvarLead.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtKWHRF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFreq.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKVar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKVA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIld.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVcomp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtVsMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtVsMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtVS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVldMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVldMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVld.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIVldMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIKWHR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIKVARHRRLead, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCIKVARHRRLag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCMeter
        '
        Me.GCMeter.Controls.Add(Me.LayoutControl1)
        Me.GCMeter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCMeter.Location = New System.Drawing.Point(0, 0)
        Me.GCMeter.Name = "GCMeter"
        Me.GCMeter.Size = New System.Drawing.Size(291, 491)
        Me.GCMeter.TabIndex = 0
        Me.GCMeter.Text = "Meter"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.Color.Black
        Me.LayoutControl1.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl1.Controls.Add(Me.CmdRead)
        Me.LayoutControl1.Controls.Add(Me.txtKVarRLag)
        Me.LayoutControl1.Controls.Add(Me.txtKVarRLead)
        Me.LayoutControl1.Controls.Add(Me.TxtKHWHRR)
        Me.LayoutControl1.Controls.Add(Me.txtFreqMax)
        Me.LayoutControl1.Controls.Add(Me.txtKvarMax)
        Me.LayoutControl1.Controls.Add(Me.txtKWMax)
        Me.LayoutControl1.Controls.Add(Me.txtKVAMax)
        Me.LayoutControl1.Controls.Add(Me.txPFMax)
        Me.LayoutControl1.Controls.Add(Me.txtIldMax)
        Me.LayoutControl1.Controls.Add(Me.txtVCompMax)
        Me.LayoutControl1.Controls.Add(Me.txtFreqMin)
        Me.LayoutControl1.Controls.Add(Me.txtKVarMin)
        Me.LayoutControl1.Controls.Add(Me.txtKWMin)
        Me.LayoutControl1.Controls.Add(Me.txtKVAMin)
        Me.LayoutControl1.Controls.Add(Me.txtPfMin)
        Me.LayoutControl1.Controls.Add(Me.txtIldMin)
        Me.LayoutControl1.Controls.Add(Me.txtVcompMin)
        Me.LayoutControl1.Controls.Add(Me.txtKvarLag)
        Me.LayoutControl1.Controls.Add(Me.txtKvarLead)
        Me.LayoutControl1.Controls.Add(Me.TxtKWHRF)
        Me.LayoutControl1.Controls.Add(Me.txtFreq)
        Me.LayoutControl1.Controls.Add(Me.txtKVar)
        Me.LayoutControl1.Controls.Add(Me.txtKW)
        Me.LayoutControl1.Controls.Add(Me.txtKVA)
        Me.LayoutControl1.Controls.Add(Me.txtPf)
        Me.LayoutControl1.Controls.Add(Me.txtIld)
        Me.LayoutControl1.Controls.Add(Me.txtVcomp)
        Me.LayoutControl1.Controls.Add(Me.TxtVsMax)
        Me.LayoutControl1.Controls.Add(Me.TxtVsMin)
        Me.LayoutControl1.Controls.Add(Me.TxtVS)
        Me.LayoutControl1.Controls.Add(Me.LCIMax)
        Me.LayoutControl1.Controls.Add(Me.LCMin)
        Me.LayoutControl1.Controls.Add(Me.txtVldMax)
        Me.LayoutControl1.Controls.Add(Me.txtVldMin)
        Me.LayoutControl1.Controls.Add(Me.txtVld)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(287, 469)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'CmdRead
        '
        Me.CmdRead.Enabled = False
        Me.CmdRead.Location = New System.Drawing.Point(152, 12)
        Me.CmdRead.Name = "CmdRead"
        Me.CmdRead.Size = New System.Drawing.Size(104, 22)
        Me.CmdRead.StyleController = Me.LayoutControl1
        Me.CmdRead.TabIndex = 60
        Me.CmdRead.Tag = "9"
        Me.CmdRead.Text = "Read"
        '
        'txtKVarRLag
        '
        Me.txtKVarRLag.Enabled = False
        Me.txtKVarRLag.Location = New System.Drawing.Point(98, 391)
        Me.txtKVarRLag.Name = "txtKVarRLag"
        Me.txtKVarRLag.Size = New System.Drawing.Size(50, 20)
        Me.txtKVarRLag.StyleController = Me.LayoutControl1
        Me.txtKVarRLag.TabIndex = 59
        Me.txtKVarRLag.Tag = "8,200"
        '
        'txtKVarRLead
        '
        Me.txtKVarRLead.Enabled = False
        Me.txtKVarRLead.Location = New System.Drawing.Point(98, 367)
        Me.txtKVarRLead.Name = "txtKVarRLead"
        Me.txtKVarRLead.Size = New System.Drawing.Size(50, 20)
        Me.txtKVarRLead.StyleController = Me.LayoutControl1
        Me.txtKVarRLead.TabIndex = 58
        Me.txtKVarRLead.Tag = "8,196"
        '
        'TxtKHWHRR
        '
        Me.TxtKHWHRR.EditValue = ""
        Me.TxtKHWHRR.Enabled = False
        Me.TxtKHWHRR.Location = New System.Drawing.Point(98, 343)
        Me.TxtKHWHRR.Name = "TxtKHWHRR"
        Me.TxtKHWHRR.Size = New System.Drawing.Size(50, 20)
        Me.TxtKHWHRR.StyleController = Me.LayoutControl1
        Me.TxtKHWHRR.TabIndex = 57
        Me.TxtKHWHRR.Tag = "8,192"
        '
        'txtFreqMax
        '
        Me.txtFreqMax.Enabled = False
        Me.txtFreqMax.Location = New System.Drawing.Point(206, 247)
        Me.txtFreqMax.Name = "txtFreqMax"
        Me.txtFreqMax.Size = New System.Drawing.Size(50, 20)
        Me.txtFreqMax.StyleController = Me.LayoutControl1
        Me.txtFreqMax.TabIndex = 56
        Me.txtFreqMax.Tag = "8,164"
        '
        'txtKvarMax
        '
        Me.txtKvarMax.Enabled = False
        Me.txtKvarMax.Location = New System.Drawing.Point(206, 223)
        Me.txtKvarMax.Name = "txtKvarMax"
        Me.txtKvarMax.Size = New System.Drawing.Size(50, 20)
        Me.txtKvarMax.StyleController = Me.LayoutControl1
        Me.txtKvarMax.TabIndex = 55
        Me.txtKvarMax.Tag = "8,152"
        '
        'txtKWMax
        '
        Me.txtKWMax.Enabled = False
        Me.txtKWMax.Location = New System.Drawing.Point(206, 199)
        Me.txtKWMax.Name = "txtKWMax"
        Me.txtKWMax.Size = New System.Drawing.Size(50, 20)
        Me.txtKWMax.StyleController = Me.LayoutControl1
        Me.txtKWMax.TabIndex = 54
        Me.txtKWMax.Tag = "8,140"
        '
        'txtKVAMax
        '
        Me.txtKVAMax.Enabled = False
        Me.txtKVAMax.Location = New System.Drawing.Point(206, 175)
        Me.txtKVAMax.Name = "txtKVAMax"
        Me.txtKVAMax.Size = New System.Drawing.Size(50, 20)
        Me.txtKVAMax.StyleController = Me.LayoutControl1
        Me.txtKVAMax.TabIndex = 53
        Me.txtKVAMax.Tag = "8,128"
        '
        'txPFMax
        '
        Me.txPFMax.Enabled = False
        Me.txPFMax.Location = New System.Drawing.Point(206, 151)
        Me.txPFMax.Name = "txPFMax"
        Me.txPFMax.Size = New System.Drawing.Size(50, 20)
        Me.txPFMax.StyleController = Me.LayoutControl1
        Me.txPFMax.TabIndex = 52
        Me.txPFMax.Tag = "8,122"
        '
        'txtIldMax
        '
        Me.txtIldMax.Enabled = False
        Me.txtIldMax.Location = New System.Drawing.Point(206, 127)
        Me.txtIldMax.Name = "txtIldMax"
        Me.txtIldMax.Size = New System.Drawing.Size(50, 20)
        Me.txtIldMax.StyleController = Me.LayoutControl1
        Me.txtIldMax.TabIndex = 51
        Me.txtIldMax.Tag = "8,110"
        '
        'txtVCompMax
        '
        Me.txtVCompMax.Enabled = False
        Me.txtVCompMax.Location = New System.Drawing.Point(206, 103)
        Me.txtVCompMax.Name = "txtVCompMax"
        Me.txtVCompMax.Size = New System.Drawing.Size(50, 20)
        Me.txtVCompMax.StyleController = Me.LayoutControl1
        Me.txtVCompMax.TabIndex = 50
        Me.txtVCompMax.Tag = "8,98"
        '
        'txtFreqMin
        '
        Me.txtFreqMin.Enabled = False
        Me.txtFreqMin.Location = New System.Drawing.Point(152, 247)
        Me.txtFreqMin.Name = "txtFreqMin"
        Me.txtFreqMin.Size = New System.Drawing.Size(50, 20)
        Me.txtFreqMin.StyleController = Me.LayoutControl1
        Me.txtFreqMin.TabIndex = 46
        Me.txtFreqMin.Tag = "8,161"
        '
        'txtKVarMin
        '
        Me.txtKVarMin.Enabled = False
        Me.txtKVarMin.Location = New System.Drawing.Point(152, 223)
        Me.txtKVarMin.Name = "txtKVarMin"
        Me.txtKVarMin.Size = New System.Drawing.Size(50, 20)
        Me.txtKVarMin.StyleController = Me.LayoutControl1
        Me.txtKVarMin.TabIndex = 45
        Me.txtKVarMin.Tag = "8,149"
        '
        'txtKWMin
        '
        Me.txtKWMin.Enabled = False
        Me.txtKWMin.Location = New System.Drawing.Point(152, 199)
        Me.txtKWMin.Name = "txtKWMin"
        Me.txtKWMin.Size = New System.Drawing.Size(50, 20)
        Me.txtKWMin.StyleController = Me.LayoutControl1
        Me.txtKWMin.TabIndex = 44
        Me.txtKWMin.Tag = "8,137"
        '
        'txtKVAMin
        '
        Me.txtKVAMin.Enabled = False
        Me.txtKVAMin.Location = New System.Drawing.Point(152, 175)
        Me.txtKVAMin.Name = "txtKVAMin"
        Me.txtKVAMin.Size = New System.Drawing.Size(50, 20)
        Me.txtKVAMin.StyleController = Me.LayoutControl1
        Me.txtKVAMin.TabIndex = 43
        Me.txtKVAMin.Tag = "8,125"
        '
        'txtPfMin
        '
        Me.txtPfMin.Enabled = False
        Me.txtPfMin.Location = New System.Drawing.Point(152, 151)
        Me.txtPfMin.Name = "txtPfMin"
        Me.txtPfMin.Size = New System.Drawing.Size(50, 20)
        Me.txtPfMin.StyleController = Me.LayoutControl1
        Me.txtPfMin.TabIndex = 42
        Me.txtPfMin.Tag = "8,119"
        '
        'txtIldMin
        '
        Me.txtIldMin.Enabled = False
        Me.txtIldMin.Location = New System.Drawing.Point(152, 127)
        Me.txtIldMin.Name = "txtIldMin"
        Me.txtIldMin.Size = New System.Drawing.Size(50, 20)
        Me.txtIldMin.StyleController = Me.LayoutControl1
        Me.txtIldMin.TabIndex = 41
        Me.txtIldMin.Tag = "8,107"
        '
        'txtVcompMin
        '
        Me.txtVcompMin.Enabled = False
        Me.txtVcompMin.Location = New System.Drawing.Point(152, 103)
        Me.txtVcompMin.Name = "txtVcompMin"
        Me.txtVcompMin.Size = New System.Drawing.Size(50, 20)
        Me.txtVcompMin.StyleController = Me.LayoutControl1
        Me.txtVcompMin.TabIndex = 40
        Me.txtVcompMin.Tag = "8,95"
        '
        'txtKvarLag
        '
        Me.txtKvarLag.Enabled = False
        Me.txtKvarLag.Location = New System.Drawing.Point(98, 319)
        Me.txtKvarLag.Name = "txtKvarLag"
        Me.txtKvarLag.Size = New System.Drawing.Size(50, 20)
        Me.txtKvarLag.StyleController = Me.LayoutControl1
        Me.txtKvarLag.TabIndex = 39
        Me.txtKvarLag.Tag = "8,188"
        '
        'txtKvarLead
        '
        Me.txtKvarLead.Enabled = False
        Me.txtKvarLead.Location = New System.Drawing.Point(98, 295)
        Me.txtKvarLead.Name = "txtKvarLead"
        Me.txtKvarLead.Size = New System.Drawing.Size(50, 20)
        Me.txtKvarLead.StyleController = Me.LayoutControl1
        Me.txtKvarLead.TabIndex = 38
        Me.txtKvarLead.Tag = "8,184"
        '
        'TxtKWHRF
        '
        Me.TxtKWHRF.EditValue = ""
        Me.TxtKWHRF.Enabled = False
        Me.TxtKWHRF.Location = New System.Drawing.Point(98, 271)
        Me.TxtKWHRF.Name = "TxtKWHRF"
        Me.TxtKWHRF.Size = New System.Drawing.Size(50, 20)
        Me.TxtKWHRF.StyleController = Me.LayoutControl1
        Me.TxtKWHRF.TabIndex = 37
        Me.TxtKWHRF.Tag = "8,180"
        '
        'txtFreq
        '
        Me.txtFreq.Enabled = False
        Me.txtFreq.Location = New System.Drawing.Point(98, 247)
        Me.txtFreq.Name = "txtFreq"
        Me.txtFreq.Size = New System.Drawing.Size(50, 20)
        Me.txtFreq.StyleController = Me.LayoutControl1
        Me.txtFreq.TabIndex = 36
        Me.txtFreq.Tag = "1,26"
        '
        'txtKVar
        '
        Me.txtKVar.Enabled = False
        Me.txtKVar.Location = New System.Drawing.Point(98, 223)
        Me.txtKVar.Name = "txtKVar"
        Me.txtKVar.Size = New System.Drawing.Size(50, 20)
        Me.txtKVar.StyleController = Me.LayoutControl1
        Me.txtKVar.TabIndex = 35
        Me.txtKVar.Tag = "1,9"
        '
        'txtKW
        '
        Me.txtKW.Enabled = False
        Me.txtKW.Location = New System.Drawing.Point(98, 199)
        Me.txtKW.Name = "txtKW"
        Me.txtKW.Size = New System.Drawing.Size(50, 20)
        Me.txtKW.StyleController = Me.LayoutControl1
        Me.txtKW.TabIndex = 34
        Me.txtKW.Tag = "1,10"
        '
        'txtKVA
        '
        Me.txtKVA.Enabled = False
        Me.txtKVA.Location = New System.Drawing.Point(98, 175)
        Me.txtKVA.Name = "txtKVA"
        Me.txtKVA.Size = New System.Drawing.Size(50, 20)
        Me.txtKVA.StyleController = Me.LayoutControl1
        Me.txtKVA.TabIndex = 33
        Me.txtKVA.Tag = "1,8"
        '
        'txtPf
        '
        Me.txtPf.Enabled = False
        Me.txtPf.Location = New System.Drawing.Point(98, 151)
        Me.txtPf.Name = "txtPf"
        Me.txtPf.Size = New System.Drawing.Size(50, 20)
        Me.txtPf.StyleController = Me.LayoutControl1
        Me.txtPf.TabIndex = 32
        Me.txtPf.Tag = "1,11"
        '
        'txtIld
        '
        Me.txtIld.Enabled = False
        Me.txtIld.Location = New System.Drawing.Point(98, 127)
        Me.txtIld.Name = "txtIld"
        Me.txtIld.Size = New System.Drawing.Size(50, 20)
        Me.txtIld.StyleController = Me.LayoutControl1
        Me.txtIld.TabIndex = 31
        Me.txtIld.Tag = "1,1"
        '
        'txtVcomp
        '
        Me.txtVcomp.Enabled = False
        Me.txtVcomp.Location = New System.Drawing.Point(98, 103)
        Me.txtVcomp.Name = "txtVcomp"
        Me.txtVcomp.Size = New System.Drawing.Size(50, 20)
        Me.txtVcomp.StyleController = Me.LayoutControl1
        Me.txtVcomp.TabIndex = 29
        Me.txtVcomp.Tag = "1,14"
        '
        'TxtVsMax
        '
        Me.TxtVsMax.Enabled = False
        Me.TxtVsMax.Location = New System.Drawing.Point(206, 79)
        Me.TxtVsMax.MaximumSize = New System.Drawing.Size(50, 0)
        Me.TxtVsMax.Name = "TxtVsMax"
        Me.TxtVsMax.Size = New System.Drawing.Size(50, 20)
        Me.TxtVsMax.StyleController = Me.LayoutControl1
        Me.TxtVsMax.TabIndex = 15
        Me.TxtVsMax.Tag = "8,86"
        '
        'TxtVsMin
        '
        Me.TxtVsMin.Enabled = False
        Me.TxtVsMin.Location = New System.Drawing.Point(152, 79)
        Me.TxtVsMin.MaximumSize = New System.Drawing.Size(50, 0)
        Me.TxtVsMin.Name = "TxtVsMin"
        Me.TxtVsMin.Size = New System.Drawing.Size(50, 20)
        Me.TxtVsMin.StyleController = Me.LayoutControl1
        Me.TxtVsMin.TabIndex = 14
        Me.TxtVsMin.Tag = "8,83"
        '
        'TxtVS
        '
        Me.TxtVS.Enabled = False
        Me.TxtVS.Location = New System.Drawing.Point(98, 79)
        Me.TxtVS.MaximumSize = New System.Drawing.Size(50, 0)
        Me.TxtVS.Name = "TxtVS"
        Me.TxtVS.Size = New System.Drawing.Size(50, 20)
        Me.TxtVS.StyleController = Me.LayoutControl1
        Me.TxtVS.TabIndex = 13
        Me.TxtVS.Tag = "1,4"
        '
        'LCIMax
        '
        Me.LCIMax.Location = New System.Drawing.Point(206, 38)
        Me.LCIMax.Name = "LCIMax"
        Me.LCIMax.Size = New System.Drawing.Size(20, 13)
        Me.LCIMax.StyleController = Me.LayoutControl1
        Me.LCIMax.TabIndex = 9
        Me.LCIMax.Text = "Max"
        '
        'LCMin
        '
        Me.LCMin.Location = New System.Drawing.Point(152, 38)
        Me.LCMin.Name = "LCMin"
        Me.LCMin.Size = New System.Drawing.Size(16, 13)
        Me.LCMin.StyleController = Me.LayoutControl1
        Me.LCMin.TabIndex = 8
        Me.LCMin.Text = "Min"
        '
        'txtVldMax
        '
        Me.txtVldMax.Enabled = False
        Me.txtVldMax.Location = New System.Drawing.Point(206, 55)
        Me.txtVldMax.Name = "txtVldMax"
        Me.txtVldMax.Size = New System.Drawing.Size(50, 20)
        Me.txtVldMax.StyleController = Me.LayoutControl1
        Me.txtVldMax.TabIndex = 6
        Me.txtVldMax.Tag = "8,74"
        '
        'txtVldMin
        '
        Me.txtVldMin.EditValue = ""
        Me.txtVldMin.Enabled = False
        Me.txtVldMin.Location = New System.Drawing.Point(152, 55)
        Me.txtVldMin.Name = "txtVldMin"
        Me.txtVldMin.Size = New System.Drawing.Size(50, 20)
        Me.txtVldMin.StyleController = Me.LayoutControl1
        Me.txtVldMin.TabIndex = 5
        Me.txtVldMin.Tag = "8,71"
        '
        'txtVld
        '
        Me.txtVld.EditValue = ""
        Me.txtVld.Enabled = False
        Me.txtVld.Location = New System.Drawing.Point(98, 55)
        Me.txtVld.Name = "txtVld"
        Me.txtVld.Size = New System.Drawing.Size(50, 20)
        Me.txtVld.StyleController = Me.LayoutControl1
        Me.txtVld.TabIndex = 4
        Me.txtVld.Tag = "1,2"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LCIVldMin, Me.LayoutControlItem3, Me.LCIMin, Me.LayoutControlItem5, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.EmptySpaceItem5, Me.EmptySpaceItem6, Me.LayoutControlItem23, Me.LayoutControlItem25, Me.LayoutControlItem26, Me.LayoutControlItem27, Me.LayoutControlItem28, Me.LayoutControlItem29, Me.LayoutControlItem30, Me.LayoutControlItem31, Me.LayoutControlItem32, Me.LayoutControlItem33, Me.LayoutControlItem24, Me.LayoutControlItem34, Me.LayoutControlItem35, Me.LayoutControlItem36, Me.LayoutControlItem37, Me.LayoutControlItem38, Me.LayoutControlItem39, Me.LayoutControlItem43, Me.LayoutControlItem44, Me.LayoutControlItem45, Me.LayoutControlItem46, Me.LayoutControlItem47, Me.LayoutControlItem48, Me.LayoutControlItem49, Me.EmptySpaceItem9, Me.EmptySpaceItem10, Me.EmptySpaceItem11, Me.LCIKWHR, Me.EmptySpaceItem4, Me.LCIKVARHRRLead, Me.LCIKVARHRRLag, Me.EmptySpaceItem1, Me.LayoutControlItem2, Me.EmptySpaceItem2, Me.EmptySpaceItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(287, 469)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtVld
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 43)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(140, 24)
        Me.LayoutControlItem1.Text = "Vld:"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(83, 13)
        '
        'LCIVldMin
        '
        Me.LCIVldMin.Control = Me.txtVldMin
        Me.LCIVldMin.Location = New System.Drawing.Point(140, 43)
        Me.LCIVldMin.Name = "LCIVldMin"
        Me.LCIVldMin.Size = New System.Drawing.Size(54, 24)
        Me.LCIVldMin.TextLocation = DevExpress.Utils.Locations.Default
        Me.LCIVldMin.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIVldMin.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.txtVldMax
        Me.LayoutControlItem3.Location = New System.Drawing.Point(194, 43)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Default
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LCIMin
        '
        Me.LCIMin.Control = Me.LCMin
        Me.LCIMin.Location = New System.Drawing.Point(140, 26)
        Me.LCIMin.Name = "LCIMin"
        Me.LCIMin.Size = New System.Drawing.Size(20, 17)
        Me.LCIMin.Text = "Min"
        Me.LCIMin.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIMin.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.LCIMax
        Me.LayoutControlItem5.Location = New System.Drawing.Point(194, 26)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(24, 17)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.TxtVS
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 67)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(140, 24)
        Me.LayoutControlItem8.Text = "Vs:"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.TxtVsMin
        Me.LayoutControlItem9.Location = New System.Drawing.Point(140, 67)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.TxtVsMax
        Me.LayoutControlItem10.Location = New System.Drawing.Point(194, 67)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(140, 259)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(54, 190)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(194, 259)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(54, 190)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.txtVcomp
        Me.LayoutControlItem23.Location = New System.Drawing.Point(0, 91)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(140, 24)
        Me.LayoutControlItem23.Text = "Vcomp:"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.txtIld
        Me.LayoutControlItem25.Location = New System.Drawing.Point(0, 115)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(140, 24)
        Me.LayoutControlItem25.Text = "Ild:"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.txtPf
        Me.LayoutControlItem26.Location = New System.Drawing.Point(0, 139)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(140, 24)
        Me.LayoutControlItem26.Text = "Pf:"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.txtKVA
        Me.LayoutControlItem27.Location = New System.Drawing.Point(0, 163)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(140, 24)
        Me.LayoutControlItem27.Text = "KVA:"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.txtKW
        Me.LayoutControlItem28.Location = New System.Drawing.Point(0, 187)
        Me.LayoutControlItem28.Name = "LayoutControlItem28"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(140, 24)
        Me.LayoutControlItem28.Text = "KW:"
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.txtKVar
        Me.LayoutControlItem29.Location = New System.Drawing.Point(0, 211)
        Me.LayoutControlItem29.Name = "LayoutControlItem29"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(140, 24)
        Me.LayoutControlItem29.Text = "KVAR:"
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.Control = Me.txtFreq
        Me.LayoutControlItem30.Location = New System.Drawing.Point(0, 235)
        Me.LayoutControlItem30.Name = "LayoutControlItem30"
        Me.LayoutControlItem30.Size = New System.Drawing.Size(140, 24)
        Me.LayoutControlItem30.Text = "Freq:"
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Control = Me.TxtKWHRF
        Me.LayoutControlItem31.Location = New System.Drawing.Point(0, 259)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Size = New System.Drawing.Size(140, 24)
        Me.LayoutControlItem31.Text = "KWHR F:"
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Control = Me.txtKvarLead
        Me.LayoutControlItem32.Location = New System.Drawing.Point(0, 283)
        Me.LayoutControlItem32.Name = "LayoutControlItem32"
        Me.LayoutControlItem32.Size = New System.Drawing.Size(140, 24)
        Me.LayoutControlItem32.Text = "KVAR HR: F Lead"
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Control = Me.txtKvarLag
        Me.LayoutControlItem33.Location = New System.Drawing.Point(0, 307)
        Me.LayoutControlItem33.Name = "LayoutControlItem33"
        Me.LayoutControlItem33.Size = New System.Drawing.Size(140, 24)
        Me.LayoutControlItem33.Text = "KVAR HR: F LAG"
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.txtVcompMin
        Me.LayoutControlItem24.Location = New System.Drawing.Point(140, 91)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.TextVisible = False
        '
        'LayoutControlItem34
        '
        Me.LayoutControlItem34.Control = Me.txtIldMin
        Me.LayoutControlItem34.Location = New System.Drawing.Point(140, 115)
        Me.LayoutControlItem34.Name = "LayoutControlItem34"
        Me.LayoutControlItem34.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem34.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem34.TextVisible = False
        '
        'LayoutControlItem35
        '
        Me.LayoutControlItem35.Control = Me.txtPfMin
        Me.LayoutControlItem35.Location = New System.Drawing.Point(140, 139)
        Me.LayoutControlItem35.Name = "LayoutControlItem35"
        Me.LayoutControlItem35.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem35.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem35.TextVisible = False
        '
        'LayoutControlItem36
        '
        Me.LayoutControlItem36.Control = Me.txtKVAMin
        Me.LayoutControlItem36.Location = New System.Drawing.Point(140, 163)
        Me.LayoutControlItem36.Name = "LayoutControlItem36"
        Me.LayoutControlItem36.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem36.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem36.TextVisible = False
        '
        'LayoutControlItem37
        '
        Me.LayoutControlItem37.Control = Me.txtKWMin
        Me.LayoutControlItem37.Location = New System.Drawing.Point(140, 187)
        Me.LayoutControlItem37.Name = "LayoutControlItem37"
        Me.LayoutControlItem37.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem37.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem37.TextVisible = False
        '
        'LayoutControlItem38
        '
        Me.LayoutControlItem38.Control = Me.txtKVarMin
        Me.LayoutControlItem38.Location = New System.Drawing.Point(140, 211)
        Me.LayoutControlItem38.Name = "LayoutControlItem38"
        Me.LayoutControlItem38.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem38.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem38.TextVisible = False
        '
        'LayoutControlItem39
        '
        Me.LayoutControlItem39.Control = Me.txtFreqMin
        Me.LayoutControlItem39.Location = New System.Drawing.Point(140, 235)
        Me.LayoutControlItem39.Name = "LayoutControlItem39"
        Me.LayoutControlItem39.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem39.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem39.TextVisible = False
        '
        'LayoutControlItem43
        '
        Me.LayoutControlItem43.Control = Me.txtVCompMax
        Me.LayoutControlItem43.Location = New System.Drawing.Point(194, 91)
        Me.LayoutControlItem43.Name = "LayoutControlItem43"
        Me.LayoutControlItem43.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem43.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem43.TextVisible = False
        '
        'LayoutControlItem44
        '
        Me.LayoutControlItem44.Control = Me.txtIldMax
        Me.LayoutControlItem44.Location = New System.Drawing.Point(194, 115)
        Me.LayoutControlItem44.Name = "LayoutControlItem44"
        Me.LayoutControlItem44.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem44.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem44.TextVisible = False
        '
        'LayoutControlItem45
        '
        Me.LayoutControlItem45.Control = Me.txPFMax
        Me.LayoutControlItem45.Location = New System.Drawing.Point(194, 139)
        Me.LayoutControlItem45.Name = "LayoutControlItem45"
        Me.LayoutControlItem45.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem45.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem45.TextVisible = False
        '
        'LayoutControlItem46
        '
        Me.LayoutControlItem46.Control = Me.txtKVAMax
        Me.LayoutControlItem46.Location = New System.Drawing.Point(194, 163)
        Me.LayoutControlItem46.Name = "LayoutControlItem46"
        Me.LayoutControlItem46.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem46.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem46.TextVisible = False
        '
        'LayoutControlItem47
        '
        Me.LayoutControlItem47.Control = Me.txtKWMax
        Me.LayoutControlItem47.Location = New System.Drawing.Point(194, 187)
        Me.LayoutControlItem47.Name = "LayoutControlItem47"
        Me.LayoutControlItem47.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem47.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem47.TextVisible = False
        '
        'LayoutControlItem48
        '
        Me.LayoutControlItem48.Control = Me.txtKvarMax
        Me.LayoutControlItem48.Location = New System.Drawing.Point(194, 211)
        Me.LayoutControlItem48.Name = "LayoutControlItem48"
        Me.LayoutControlItem48.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem48.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem48.TextVisible = False
        '
        'LayoutControlItem49
        '
        Me.LayoutControlItem49.Control = Me.txtFreqMax
        Me.LayoutControlItem49.Location = New System.Drawing.Point(194, 235)
        Me.LayoutControlItem49.Name = "LayoutControlItem49"
        Me.LayoutControlItem49.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem49.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem49.TextVisible = False
        '
        'EmptySpaceItem9
        '
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(218, 26)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(30, 17)
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem10
        '
        Me.EmptySpaceItem10.AllowHotTrack = False
        Me.EmptySpaceItem10.Location = New System.Drawing.Point(0, 26)
        Me.EmptySpaceItem10.MaxSize = New System.Drawing.Size(54, 17)
        Me.EmptySpaceItem10.MinSize = New System.Drawing.Size(54, 17)
        Me.EmptySpaceItem10.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Size = New System.Drawing.Size(140, 17)
        Me.EmptySpaceItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem10.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem11
        '
        Me.EmptySpaceItem11.AllowHotTrack = False
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(160, 26)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(34, 17)
        Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIKWHR
        '
        Me.LCIKWHR.Control = Me.TxtKHWHRR
        Me.LCIKWHR.Location = New System.Drawing.Point(0, 331)
        Me.LCIKWHR.Name = "LCIKWHR"
        Me.LCIKWHR.Size = New System.Drawing.Size(140, 24)
        Me.LCIKWHR.Text = "KWHR R:"
        Me.LCIKWHR.TextSize = New System.Drawing.Size(83, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 403)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(140, 46)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIKVARHRRLead
        '
        Me.LCIKVARHRRLead.Control = Me.txtKVarRLead
        Me.LCIKVARHRRLead.Location = New System.Drawing.Point(0, 355)
        Me.LCIKVARHRRLead.Name = "LCIKVARHRRLead"
        Me.LCIKVARHRRLead.Size = New System.Drawing.Size(140, 24)
        Me.LCIKVARHRRLead.Text = "KVAR HR: R Lead"
        Me.LCIKVARHRRLead.TextSize = New System.Drawing.Size(83, 13)
        '
        'LCIKVARHRRLag
        '
        Me.LCIKVARHRRLag.Control = Me.txtKVarRLag
        Me.LCIKVARHRRLag.Location = New System.Drawing.Point(0, 379)
        Me.LCIKVARHRRLag.Name = "LCIKVARHRRLag"
        Me.LCIKVARHRRLag.Size = New System.Drawing.Size(140, 24)
        Me.LCIKVARHRRLag.Text = "KVAR HR: R Lag"
        Me.LCIKVARHRRLag.TextSize = New System.Drawing.Size(83, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(248, 26)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(19, 423)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.CmdRead
        Me.LayoutControlItem2.Location = New System.Drawing.Point(140, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(108, 26)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(140, 26)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(248, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(19, 26)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'UCMeter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GCMeter)
        Me.Name = "UCMeter"
        Me.Size = New System.Drawing.Size(291, 491)
        CType(Me.GCMeter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCMeter.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtKVarRLag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKVarRLead.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtKHWHRR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFreqMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKvarMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKWMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKVAMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txPFMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIldMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVCompMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFreqMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKVarMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKWMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKVAMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPfMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIldMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVcompMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKvarLag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKvarLead.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtKWHRF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFreq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKVar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKVA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIld.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVcomp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtVsMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtVsMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtVS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVldMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVldMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVld.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIVldMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIKWHR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIKVARHRRLead, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCIKVARHRRLag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCMeter As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCIMax As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCMin As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVldMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVldMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVld As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIVldMin As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIMin As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TxtVsMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtVsMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtVS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents txtFreqMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKvarMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKWMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKVAMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txPFMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIldMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVCompMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFreqMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKVarMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKWMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKVAMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPfMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIldMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVcompMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKvarLag As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKvarLead As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtKWHRF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFreq As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKVar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKVA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPf As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIld As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVcomp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem30 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem31 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem32 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem33 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem34 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem35 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem36 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem37 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem38 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem39 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem43 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem44 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem45 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem46 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem47 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem48 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem49 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem9 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem10 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem11 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents TxtKHWHRR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIKWHR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtKVarRLag As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKVarRLead As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCIKVARHRRLead As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCIKVARHRRLag As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CmdRead As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem

End Class
