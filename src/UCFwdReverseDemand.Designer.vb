Partial Class UCFwdReverseDemand
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GCForwardReverseDemand = New DevExpress.XtraEditors.GroupControl()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.CmdRead = New DevExpress.XtraEditors.SimpleButton()
        Me.txtFDmdKVARMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdKWMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdPFKVAMinMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtFPFKVAmaxMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdIldMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtFMdmVcompMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdKVARMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdKWMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdPFKVAMinMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtFPFKVAmaxMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdIldMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdVcompMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdKVAR = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdKW = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdPFKVAMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtFPFKVAmax = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdIld = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdVcomp = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdVsMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdVsMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdVs = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFDmdVldMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdVldMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdVld = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdKVA = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdKVAMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtFDmdKVAMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdVld = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdVldMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdVldMax = New DevExpress.XtraEditors.TextEdit()
        Me.TxtDmdVs = New DevExpress.XtraEditors.TextEdit()
        Me.TxtDmdVsMin = New DevExpress.XtraEditors.TextEdit()
        Me.TxtDmdVsMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdVcomp = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdVcompMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdVcompMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdIld = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdIldMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdIldMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdPFKVAmax = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdPFKVAmaxMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdPFKVAmaxMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdPFKVAmin = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdPFKVAminMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdPFKVAminMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdKW = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdKWMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdKWMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdKVAR = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdKVARMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdKVARMax = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdKVA = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdKVAMin = New DevExpress.XtraEditors.TextEdit()
        Me.txtRDmdKVAMax = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem40 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem41 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem42 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem50 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem54 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem55 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem57 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem58 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem59 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem60 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem61 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem62 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem64 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem65 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem66 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem67 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem12 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem13 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem15 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem71 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem16 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem51 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem52 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem53 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem68 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem69 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem70 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem73 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem74 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem75 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem76 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem77 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem78 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem79 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem80 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem81 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem82 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem83 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem84 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem85 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem86 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem87 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem88 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem89 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem90 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem91 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem92 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem93 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem56 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem63 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem18 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem19 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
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
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.GCForwardReverseDemand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCForwardReverseDemand.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.txtFDmdKVARMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdKWMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdPFKVAMinMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFPFKVAmaxMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdIldMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFMdmVcompMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdKVARMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdKWMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdPFKVAMinMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFPFKVAmaxMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdIldMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdVcompMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdKVAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdKW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdPFKVAMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFPFKVAmax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdIld.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdVcomp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdVsMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdVsMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdVs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdVldMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdVldMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdVld.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdKVA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdKVAMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDmdKVAMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdVld.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdVldMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdVldMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDmdVs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDmdVsMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDmdVsMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdVcomp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdVcompMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdVcompMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdIld.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdIldMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdIldMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdPFKVAmax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdPFKVAmaxMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdPFKVAmaxMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdPFKVAmin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdPFKVAminMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdPFKVAminMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdKW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdKWMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdKWMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdKVAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdKVARMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdKVARMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdKVA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdKVAMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRDmdKVAMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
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
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCForwardReverseDemand
        '
        Me.GCForwardReverseDemand.Controls.Add(Me.LayoutControl2)
        Me.GCForwardReverseDemand.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCForwardReverseDemand.Location = New System.Drawing.Point(0, 0)
        Me.GCForwardReverseDemand.Name = "GCForwardReverseDemand"
        Me.GCForwardReverseDemand.Size = New System.Drawing.Size(321, 528)
        Me.GCForwardReverseDemand.TabIndex = 0
        Me.GCForwardReverseDemand.Text = "Forward/Reverse Demand"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Appearance.DisabledLayoutItem.ForeColor = System.Drawing.Color.Black
        Me.LayoutControl2.Appearance.DisabledLayoutItem.Options.UseForeColor = True
        Me.LayoutControl2.Controls.Add(Me.CmdRead)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdKVARMax)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdKWMax)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdPFKVAMinMax)
        Me.LayoutControl2.Controls.Add(Me.txtFPFKVAmaxMax)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdIldMax)
        Me.LayoutControl2.Controls.Add(Me.txtFMdmVcompMax)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdKVARMin)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdKWMin)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdPFKVAMinMin)
        Me.LayoutControl2.Controls.Add(Me.txtFPFKVAmaxMin)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdIldMin)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdVcompMin)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdKVAR)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdKW)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdPFKVAMin)
        Me.LayoutControl2.Controls.Add(Me.txtFPFKVAmax)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdIld)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdVcomp)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdVsMax)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdVsMin)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdVs)
        Me.LayoutControl2.Controls.Add(Me.LabelControl1)
        Me.LayoutControl2.Controls.Add(Me.LabelControl2)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdVldMax)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdVldMin)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdVld)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdKVA)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdKVAMin)
        Me.LayoutControl2.Controls.Add(Me.txtFDmdKVAMax)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdVld)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdVldMin)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdVldMax)
        Me.LayoutControl2.Controls.Add(Me.TxtDmdVs)
        Me.LayoutControl2.Controls.Add(Me.TxtDmdVsMin)
        Me.LayoutControl2.Controls.Add(Me.TxtDmdVsMax)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdVcomp)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdVcompMin)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdVcompMax)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdIld)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdIldMin)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdIldMax)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdPFKVAmax)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdPFKVAmaxMin)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdPFKVAmaxMax)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdPFKVAmin)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdPFKVAminMin)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdPFKVAminMax)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdKW)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdKWMin)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdKWMax)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdKVAR)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdKVARMin)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdKVARMax)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdKVA)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdKVAMin)
        Me.LayoutControl2.Controls.Add(Me.txtRDmdKVAMax)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(2, 20)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(789, 236, 568, 350)
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(317, 506)
        Me.LayoutControl2.TabIndex = 1
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'CmdRead
        '
        Me.CmdRead.Enabled = False
        Me.CmdRead.Location = New System.Drawing.Point(164, 12)
        Me.CmdRead.Name = "CmdRead"
        Me.CmdRead.Size = New System.Drawing.Size(104, 22)
        Me.CmdRead.StyleController = Me.LayoutControl2
        Me.CmdRead.TabIndex = 60
        Me.CmdRead.Tag = "10"
        Me.CmdRead.Text = "Read"
        '
        'txtFDmdKVARMax
        '
        Me.txtFDmdKVARMax.Enabled = False
        Me.txtFDmdKVARMax.Location = New System.Drawing.Point(218, 223)
        Me.txtFDmdKVARMax.Name = "txtFDmdKVARMax"
        Me.txtFDmdKVARMax.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdKVARMax.StyleController = Me.LayoutControl2
        Me.txtFDmdKVARMax.TabIndex = 56
        Me.txtFDmdKVARMax.Tag = "3,21"
        '
        'txtFDmdKWMax
        '
        Me.txtFDmdKWMax.Enabled = False
        Me.txtFDmdKWMax.Location = New System.Drawing.Point(218, 199)
        Me.txtFDmdKWMax.Name = "txtFDmdKWMax"
        Me.txtFDmdKWMax.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdKWMax.StyleController = Me.LayoutControl2
        Me.txtFDmdKWMax.TabIndex = 55
        Me.txtFDmdKWMax.Tag = "3,23"
        '
        'txtFDmdPFKVAMinMax
        '
        Me.txtFDmdPFKVAMinMax.Enabled = False
        Me.txtFDmdPFKVAMinMax.Location = New System.Drawing.Point(218, 175)
        Me.txtFDmdPFKVAMinMax.Name = "txtFDmdPFKVAMinMax"
        Me.txtFDmdPFKVAMinMax.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdPFKVAMinMax.StyleController = Me.LayoutControl2
        Me.txtFDmdPFKVAMinMax.TabIndex = 54
        Me.txtFDmdPFKVAMinMax.Tag = ""
        '
        'txtFPFKVAmaxMax
        '
        Me.txtFPFKVAmaxMax.Enabled = False
        Me.txtFPFKVAmaxMax.Location = New System.Drawing.Point(218, 151)
        Me.txtFPFKVAmaxMax.Name = "txtFPFKVAmaxMax"
        Me.txtFPFKVAmaxMax.Size = New System.Drawing.Size(50, 20)
        Me.txtFPFKVAmaxMax.StyleController = Me.LayoutControl2
        Me.txtFPFKVAmaxMax.TabIndex = 53
        Me.txtFPFKVAmaxMax.Tag = ""
        '
        'txtFDmdIldMax
        '
        Me.txtFDmdIldMax.Enabled = False
        Me.txtFDmdIldMax.Location = New System.Drawing.Point(218, 127)
        Me.txtFDmdIldMax.Name = "txtFDmdIldMax"
        Me.txtFDmdIldMax.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdIldMax.StyleController = Me.LayoutControl2
        Me.txtFDmdIldMax.TabIndex = 51
        Me.txtFDmdIldMax.Tag = "3,17"
        '
        'txtFMdmVcompMax
        '
        Me.txtFMdmVcompMax.Enabled = False
        Me.txtFMdmVcompMax.Location = New System.Drawing.Point(218, 103)
        Me.txtFMdmVcompMax.Name = "txtFMdmVcompMax"
        Me.txtFMdmVcompMax.Size = New System.Drawing.Size(50, 20)
        Me.txtFMdmVcompMax.StyleController = Me.LayoutControl2
        Me.txtFMdmVcompMax.TabIndex = 50
        Me.txtFMdmVcompMax.Tag = "3,27"
        '
        'txtFDmdKVARMin
        '
        Me.txtFDmdKVARMin.Enabled = False
        Me.txtFDmdKVARMin.Location = New System.Drawing.Point(164, 223)
        Me.txtFDmdKVARMin.Name = "txtFDmdKVARMin"
        Me.txtFDmdKVARMin.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdKVARMin.StyleController = Me.LayoutControl2
        Me.txtFDmdKVARMin.TabIndex = 46
        Me.txtFDmdKVARMin.Tag = "3,20"
        '
        'txtFDmdKWMin
        '
        Me.txtFDmdKWMin.Enabled = False
        Me.txtFDmdKWMin.Location = New System.Drawing.Point(164, 199)
        Me.txtFDmdKWMin.Name = "txtFDmdKWMin"
        Me.txtFDmdKWMin.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdKWMin.StyleController = Me.LayoutControl2
        Me.txtFDmdKWMin.TabIndex = 45
        Me.txtFDmdKWMin.Tag = "3,22"
        '
        'txtFDmdPFKVAMinMin
        '
        Me.txtFDmdPFKVAMinMin.Enabled = False
        Me.txtFDmdPFKVAMinMin.Location = New System.Drawing.Point(164, 175)
        Me.txtFDmdPFKVAMinMin.Name = "txtFDmdPFKVAMinMin"
        Me.txtFDmdPFKVAMinMin.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdPFKVAMinMin.StyleController = Me.LayoutControl2
        Me.txtFDmdPFKVAMinMin.TabIndex = 44
        Me.txtFDmdPFKVAMinMin.Tag = ""
        '
        'txtFPFKVAmaxMin
        '
        Me.txtFPFKVAmaxMin.Enabled = False
        Me.txtFPFKVAmaxMin.Location = New System.Drawing.Point(164, 151)
        Me.txtFPFKVAmaxMin.Name = "txtFPFKVAmaxMin"
        Me.txtFPFKVAmaxMin.Size = New System.Drawing.Size(50, 20)
        Me.txtFPFKVAmaxMin.StyleController = Me.LayoutControl2
        Me.txtFPFKVAmaxMin.TabIndex = 43
        Me.txtFPFKVAmaxMin.Tag = ""
        '
        'txtFDmdIldMin
        '
        Me.txtFDmdIldMin.Enabled = False
        Me.txtFDmdIldMin.Location = New System.Drawing.Point(164, 127)
        Me.txtFDmdIldMin.Name = "txtFDmdIldMin"
        Me.txtFDmdIldMin.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdIldMin.StyleController = Me.LayoutControl2
        Me.txtFDmdIldMin.TabIndex = 41
        Me.txtFDmdIldMin.Tag = "3,16"
        '
        'txtFDmdVcompMin
        '
        Me.txtFDmdVcompMin.Enabled = False
        Me.txtFDmdVcompMin.Location = New System.Drawing.Point(164, 103)
        Me.txtFDmdVcompMin.Name = "txtFDmdVcompMin"
        Me.txtFDmdVcompMin.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdVcompMin.StyleController = Me.LayoutControl2
        Me.txtFDmdVcompMin.TabIndex = 40
        Me.txtFDmdVcompMin.Tag = "3,26"
        '
        'txtFDmdKVAR
        '
        Me.txtFDmdKVAR.Enabled = False
        Me.txtFDmdKVAR.Location = New System.Drawing.Point(110, 223)
        Me.txtFDmdKVAR.Name = "txtFDmdKVAR"
        Me.txtFDmdKVAR.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdKVAR.StyleController = Me.LayoutControl2
        Me.txtFDmdKVAR.TabIndex = 36
        Me.txtFDmdKVAR.Tag = "3,2"
        '
        'txtFDmdKW
        '
        Me.txtFDmdKW.Enabled = False
        Me.txtFDmdKW.Location = New System.Drawing.Point(110, 199)
        Me.txtFDmdKW.Name = "txtFDmdKW"
        Me.txtFDmdKW.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdKW.StyleController = Me.LayoutControl2
        Me.txtFDmdKW.TabIndex = 35
        Me.txtFDmdKW.Tag = "3,3"
        '
        'txtFDmdPFKVAMin
        '
        Me.txtFDmdPFKVAMin.Enabled = False
        Me.txtFDmdPFKVAMin.Location = New System.Drawing.Point(110, 175)
        Me.txtFDmdPFKVAMin.Name = "txtFDmdPFKVAMin"
        Me.txtFDmdPFKVAMin.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdPFKVAMin.StyleController = Me.LayoutControl2
        Me.txtFDmdPFKVAMin.TabIndex = 34
        Me.txtFDmdPFKVAMin.Tag = "3,13"
        '
        'txtFPFKVAmax
        '
        Me.txtFPFKVAmax.Enabled = False
        Me.txtFPFKVAmax.Location = New System.Drawing.Point(110, 151)
        Me.txtFPFKVAmax.Name = "txtFPFKVAmax"
        Me.txtFPFKVAmax.Size = New System.Drawing.Size(50, 20)
        Me.txtFPFKVAmax.StyleController = Me.LayoutControl2
        Me.txtFPFKVAmax.TabIndex = 33
        Me.txtFPFKVAmax.Tag = "3,12"
        '
        'txtFDmdIld
        '
        Me.txtFDmdIld.Enabled = False
        Me.txtFDmdIld.Location = New System.Drawing.Point(110, 127)
        Me.txtFDmdIld.Name = "txtFDmdIld"
        Me.txtFDmdIld.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdIld.StyleController = Me.LayoutControl2
        Me.txtFDmdIld.TabIndex = 31
        Me.txtFDmdIld.Tag = "3,0"
        '
        'txtFDmdVcomp
        '
        Me.txtFDmdVcomp.Enabled = False
        Me.txtFDmdVcomp.Location = New System.Drawing.Point(110, 103)
        Me.txtFDmdVcomp.Name = "txtFDmdVcomp"
        Me.txtFDmdVcomp.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdVcomp.StyleController = Me.LayoutControl2
        Me.txtFDmdVcomp.TabIndex = 29
        Me.txtFDmdVcomp.Tag = "3,5"
        '
        'txtFDmdVsMax
        '
        Me.txtFDmdVsMax.Enabled = False
        Me.txtFDmdVsMax.Location = New System.Drawing.Point(218, 79)
        Me.txtFDmdVsMax.MaximumSize = New System.Drawing.Size(50, 0)
        Me.txtFDmdVsMax.Name = "txtFDmdVsMax"
        Me.txtFDmdVsMax.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdVsMax.StyleController = Me.LayoutControl2
        Me.txtFDmdVsMax.TabIndex = 15
        Me.txtFDmdVsMax.Tag = "8,61"
        '
        'txtFDmdVsMin
        '
        Me.txtFDmdVsMin.Enabled = False
        Me.txtFDmdVsMin.Location = New System.Drawing.Point(164, 79)
        Me.txtFDmdVsMin.MaximumSize = New System.Drawing.Size(50, 0)
        Me.txtFDmdVsMin.Name = "txtFDmdVsMin"
        Me.txtFDmdVsMin.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdVsMin.StyleController = Me.LayoutControl2
        Me.txtFDmdVsMin.TabIndex = 14
        Me.txtFDmdVsMin.Tag = "8,58"
        '
        'txtFDmdVs
        '
        Me.txtFDmdVs.Enabled = False
        Me.txtFDmdVs.Location = New System.Drawing.Point(110, 79)
        Me.txtFDmdVs.MaximumSize = New System.Drawing.Size(50, 0)
        Me.txtFDmdVs.Name = "txtFDmdVs"
        Me.txtFDmdVs.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdVs.StyleController = Me.LayoutControl2
        Me.txtFDmdVs.TabIndex = 13
        Me.txtFDmdVs.Tag = "8,57"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(218, 38)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl2
        Me.LabelControl1.TabIndex = 9
        Me.LabelControl1.Text = "Max"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(163, 38)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(16, 13)
        Me.LabelControl2.StyleController = Me.LayoutControl2
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Min"
        '
        'txtFDmdVldMax
        '
        Me.txtFDmdVldMax.Enabled = False
        Me.txtFDmdVldMax.Location = New System.Drawing.Point(218, 55)
        Me.txtFDmdVldMax.Name = "txtFDmdVldMax"
        Me.txtFDmdVldMax.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdVldMax.StyleController = Me.LayoutControl2
        Me.txtFDmdVldMax.TabIndex = 6
        Me.txtFDmdVldMax.Tag = "3,25"
        '
        'txtFDmdVldMin
        '
        Me.txtFDmdVldMin.EditValue = ""
        Me.txtFDmdVldMin.Enabled = False
        Me.txtFDmdVldMin.Location = New System.Drawing.Point(164, 55)
        Me.txtFDmdVldMin.Name = "txtFDmdVldMin"
        Me.txtFDmdVldMin.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdVldMin.StyleController = Me.LayoutControl2
        Me.txtFDmdVldMin.TabIndex = 5
        Me.txtFDmdVldMin.Tag = "3,24"
        '
        'txtFDmdVld
        '
        Me.txtFDmdVld.EditValue = ""
        Me.txtFDmdVld.Enabled = False
        Me.txtFDmdVld.Location = New System.Drawing.Point(110, 55)
        Me.txtFDmdVld.Name = "txtFDmdVld"
        Me.txtFDmdVld.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdVld.StyleController = Me.LayoutControl2
        Me.txtFDmdVld.TabIndex = 4
        Me.txtFDmdVld.Tag = "3,4"
        '
        'txtFDmdKVA
        '
        Me.txtFDmdKVA.Enabled = False
        Me.txtFDmdKVA.Location = New System.Drawing.Point(110, 247)
        Me.txtFDmdKVA.Name = "txtFDmdKVA"
        Me.txtFDmdKVA.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdKVA.StyleController = Me.LayoutControl2
        Me.txtFDmdKVA.TabIndex = 36
        Me.txtFDmdKVA.Tag = "3,1"
        '
        'txtFDmdKVAMin
        '
        Me.txtFDmdKVAMin.Enabled = False
        Me.txtFDmdKVAMin.Location = New System.Drawing.Point(164, 247)
        Me.txtFDmdKVAMin.Name = "txtFDmdKVAMin"
        Me.txtFDmdKVAMin.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdKVAMin.StyleController = Me.LayoutControl2
        Me.txtFDmdKVAMin.TabIndex = 46
        Me.txtFDmdKVAMin.Tag = "3,18"
        '
        'txtFDmdKVAMax
        '
        Me.txtFDmdKVAMax.Enabled = False
        Me.txtFDmdKVAMax.Location = New System.Drawing.Point(218, 247)
        Me.txtFDmdKVAMax.Name = "txtFDmdKVAMax"
        Me.txtFDmdKVAMax.Size = New System.Drawing.Size(50, 20)
        Me.txtFDmdKVAMax.StyleController = Me.LayoutControl2
        Me.txtFDmdKVAMax.TabIndex = 56
        Me.txtFDmdKVAMax.Tag = "3,19"
        '
        'txtRDmdVld
        '
        Me.txtRDmdVld.Enabled = False
        Me.txtRDmdVld.Location = New System.Drawing.Point(110, 282)
        Me.txtRDmdVld.Name = "txtRDmdVld"
        Me.txtRDmdVld.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdVld.StyleController = Me.LayoutControl2
        Me.txtRDmdVld.TabIndex = 36
        Me.txtRDmdVld.Tag = "3,10"
        '
        'txtRDmdVldMin
        '
        Me.txtRDmdVldMin.Enabled = False
        Me.txtRDmdVldMin.Location = New System.Drawing.Point(164, 282)
        Me.txtRDmdVldMin.Name = "txtRDmdVldMin"
        Me.txtRDmdVldMin.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdVldMin.StyleController = Me.LayoutControl2
        Me.txtRDmdVldMin.TabIndex = 46
        Me.txtRDmdVldMin.Tag = "3,36"
        '
        'txtRDmdVldMax
        '
        Me.txtRDmdVldMax.Enabled = False
        Me.txtRDmdVldMax.Location = New System.Drawing.Point(218, 282)
        Me.txtRDmdVldMax.Name = "txtRDmdVldMax"
        Me.txtRDmdVldMax.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdVldMax.StyleController = Me.LayoutControl2
        Me.txtRDmdVldMax.TabIndex = 56
        Me.txtRDmdVldMax.Tag = "3,37"
        '
        'TxtDmdVs
        '
        Me.TxtDmdVs.Enabled = False
        Me.TxtDmdVs.Location = New System.Drawing.Point(110, 306)
        Me.TxtDmdVs.Name = "TxtDmdVs"
        Me.TxtDmdVs.Size = New System.Drawing.Size(50, 20)
        Me.TxtDmdVs.StyleController = Me.LayoutControl2
        Me.TxtDmdVs.TabIndex = 36
        Me.TxtDmdVs.Tag = "8,64"
        '
        'TxtDmdVsMin
        '
        Me.TxtDmdVsMin.Enabled = False
        Me.TxtDmdVsMin.Location = New System.Drawing.Point(164, 306)
        Me.TxtDmdVsMin.Name = "TxtDmdVsMin"
        Me.TxtDmdVsMin.Size = New System.Drawing.Size(50, 20)
        Me.TxtDmdVsMin.StyleController = Me.LayoutControl2
        Me.TxtDmdVsMin.TabIndex = 46
        Me.TxtDmdVsMin.Tag = "8,65"
        '
        'TxtDmdVsMax
        '
        Me.TxtDmdVsMax.Enabled = False
        Me.TxtDmdVsMax.Location = New System.Drawing.Point(218, 306)
        Me.TxtDmdVsMax.Name = "TxtDmdVsMax"
        Me.TxtDmdVsMax.Size = New System.Drawing.Size(50, 20)
        Me.TxtDmdVsMax.StyleController = Me.LayoutControl2
        Me.TxtDmdVsMax.TabIndex = 56
        Me.TxtDmdVsMax.Tag = "8,68"
        '
        'txtRDmdVcomp
        '
        Me.txtRDmdVcomp.Enabled = False
        Me.txtRDmdVcomp.Location = New System.Drawing.Point(110, 330)
        Me.txtRDmdVcomp.Name = "txtRDmdVcomp"
        Me.txtRDmdVcomp.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdVcomp.StyleController = Me.LayoutControl2
        Me.txtRDmdVcomp.TabIndex = 36
        Me.txtRDmdVcomp.Tag = "3,11"
        '
        'txtRDmdVcompMin
        '
        Me.txtRDmdVcompMin.Enabled = False
        Me.txtRDmdVcompMin.Location = New System.Drawing.Point(164, 330)
        Me.txtRDmdVcompMin.Name = "txtRDmdVcompMin"
        Me.txtRDmdVcompMin.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdVcompMin.StyleController = Me.LayoutControl2
        Me.txtRDmdVcompMin.TabIndex = 46
        Me.txtRDmdVcompMin.Tag = "3,38"
        '
        'txtRDmdVcompMax
        '
        Me.txtRDmdVcompMax.Enabled = False
        Me.txtRDmdVcompMax.Location = New System.Drawing.Point(218, 330)
        Me.txtRDmdVcompMax.Name = "txtRDmdVcompMax"
        Me.txtRDmdVcompMax.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdVcompMax.StyleController = Me.LayoutControl2
        Me.txtRDmdVcompMax.TabIndex = 56
        Me.txtRDmdVcompMax.Tag = "3,39"
        '
        'txtRDmdIld
        '
        Me.txtRDmdIld.Enabled = False
        Me.txtRDmdIld.Location = New System.Drawing.Point(110, 354)
        Me.txtRDmdIld.Name = "txtRDmdIld"
        Me.txtRDmdIld.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdIld.StyleController = Me.LayoutControl2
        Me.txtRDmdIld.TabIndex = 36
        Me.txtRDmdIld.Tag = "3,6"
        '
        'txtRDmdIldMin
        '
        Me.txtRDmdIldMin.Enabled = False
        Me.txtRDmdIldMin.Location = New System.Drawing.Point(164, 354)
        Me.txtRDmdIldMin.Name = "txtRDmdIldMin"
        Me.txtRDmdIldMin.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdIldMin.StyleController = Me.LayoutControl2
        Me.txtRDmdIldMin.TabIndex = 46
        Me.txtRDmdIldMin.Tag = "3,28"
        '
        'txtRDmdIldMax
        '
        Me.txtRDmdIldMax.Enabled = False
        Me.txtRDmdIldMax.Location = New System.Drawing.Point(218, 354)
        Me.txtRDmdIldMax.Name = "txtRDmdIldMax"
        Me.txtRDmdIldMax.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdIldMax.StyleController = Me.LayoutControl2
        Me.txtRDmdIldMax.TabIndex = 56
        Me.txtRDmdIldMax.Tag = "3,29"
        '
        'txtRDmdPFKVAmax
        '
        Me.txtRDmdPFKVAmax.Enabled = False
        Me.txtRDmdPFKVAmax.Location = New System.Drawing.Point(110, 378)
        Me.txtRDmdPFKVAmax.Name = "txtRDmdPFKVAmax"
        Me.txtRDmdPFKVAmax.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdPFKVAmax.StyleController = Me.LayoutControl2
        Me.txtRDmdPFKVAmax.TabIndex = 36
        Me.txtRDmdPFKVAmax.Tag = "3,14"
        '
        'txtRDmdPFKVAmaxMin
        '
        Me.txtRDmdPFKVAmaxMin.Enabled = False
        Me.txtRDmdPFKVAmaxMin.Location = New System.Drawing.Point(164, 378)
        Me.txtRDmdPFKVAmaxMin.Name = "txtRDmdPFKVAmaxMin"
        Me.txtRDmdPFKVAmaxMin.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdPFKVAmaxMin.StyleController = Me.LayoutControl2
        Me.txtRDmdPFKVAmaxMin.TabIndex = 46
        Me.txtRDmdPFKVAmaxMin.Tag = ""
        '
        'txtRDmdPFKVAmaxMax
        '
        Me.txtRDmdPFKVAmaxMax.Enabled = False
        Me.txtRDmdPFKVAmaxMax.Location = New System.Drawing.Point(218, 378)
        Me.txtRDmdPFKVAmaxMax.Name = "txtRDmdPFKVAmaxMax"
        Me.txtRDmdPFKVAmaxMax.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdPFKVAmaxMax.StyleController = Me.LayoutControl2
        Me.txtRDmdPFKVAmaxMax.TabIndex = 56
        Me.txtRDmdPFKVAmaxMax.Tag = ""
        '
        'txtRDmdPFKVAmin
        '
        Me.txtRDmdPFKVAmin.Enabled = False
        Me.txtRDmdPFKVAmin.Location = New System.Drawing.Point(110, 402)
        Me.txtRDmdPFKVAmin.Name = "txtRDmdPFKVAmin"
        Me.txtRDmdPFKVAmin.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdPFKVAmin.StyleController = Me.LayoutControl2
        Me.txtRDmdPFKVAmin.TabIndex = 36
        Me.txtRDmdPFKVAmin.Tag = "3,15"
        '
        'txtRDmdPFKVAminMin
        '
        Me.txtRDmdPFKVAminMin.Enabled = False
        Me.txtRDmdPFKVAminMin.Location = New System.Drawing.Point(164, 402)
        Me.txtRDmdPFKVAminMin.Name = "txtRDmdPFKVAminMin"
        Me.txtRDmdPFKVAminMin.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdPFKVAminMin.StyleController = Me.LayoutControl2
        Me.txtRDmdPFKVAminMin.TabIndex = 46
        Me.txtRDmdPFKVAminMin.Tag = ""
        '
        'txtRDmdPFKVAminMax
        '
        Me.txtRDmdPFKVAminMax.Enabled = False
        Me.txtRDmdPFKVAminMax.Location = New System.Drawing.Point(218, 402)
        Me.txtRDmdPFKVAminMax.Name = "txtRDmdPFKVAminMax"
        Me.txtRDmdPFKVAminMax.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdPFKVAminMax.StyleController = Me.LayoutControl2
        Me.txtRDmdPFKVAminMax.TabIndex = 56
        Me.txtRDmdPFKVAminMax.Tag = ""
        '
        'txtRDmdKW
        '
        Me.txtRDmdKW.Enabled = False
        Me.txtRDmdKW.Location = New System.Drawing.Point(110, 426)
        Me.txtRDmdKW.Name = "txtRDmdKW"
        Me.txtRDmdKW.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdKW.StyleController = Me.LayoutControl2
        Me.txtRDmdKW.TabIndex = 36
        Me.txtRDmdKW.Tag = "3,9"
        '
        'txtRDmdKWMin
        '
        Me.txtRDmdKWMin.Enabled = False
        Me.txtRDmdKWMin.Location = New System.Drawing.Point(164, 426)
        Me.txtRDmdKWMin.Name = "txtRDmdKWMin"
        Me.txtRDmdKWMin.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdKWMin.StyleController = Me.LayoutControl2
        Me.txtRDmdKWMin.TabIndex = 46
        Me.txtRDmdKWMin.Tag = "3,34"
        '
        'txtRDmdKWMax
        '
        Me.txtRDmdKWMax.Enabled = False
        Me.txtRDmdKWMax.Location = New System.Drawing.Point(218, 426)
        Me.txtRDmdKWMax.Name = "txtRDmdKWMax"
        Me.txtRDmdKWMax.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdKWMax.StyleController = Me.LayoutControl2
        Me.txtRDmdKWMax.TabIndex = 56
        Me.txtRDmdKWMax.Tag = "3,35"
        '
        'txtRDmdKVAR
        '
        Me.txtRDmdKVAR.Enabled = False
        Me.txtRDmdKVAR.Location = New System.Drawing.Point(110, 450)
        Me.txtRDmdKVAR.Name = "txtRDmdKVAR"
        Me.txtRDmdKVAR.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdKVAR.StyleController = Me.LayoutControl2
        Me.txtRDmdKVAR.TabIndex = 36
        Me.txtRDmdKVAR.Tag = "3,8"
        '
        'txtRDmdKVARMin
        '
        Me.txtRDmdKVARMin.Enabled = False
        Me.txtRDmdKVARMin.Location = New System.Drawing.Point(164, 450)
        Me.txtRDmdKVARMin.Name = "txtRDmdKVARMin"
        Me.txtRDmdKVARMin.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdKVARMin.StyleController = Me.LayoutControl2
        Me.txtRDmdKVARMin.TabIndex = 46
        Me.txtRDmdKVARMin.Tag = "3,32"
        '
        'txtRDmdKVARMax
        '
        Me.txtRDmdKVARMax.Enabled = False
        Me.txtRDmdKVARMax.Location = New System.Drawing.Point(218, 450)
        Me.txtRDmdKVARMax.Name = "txtRDmdKVARMax"
        Me.txtRDmdKVARMax.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdKVARMax.StyleController = Me.LayoutControl2
        Me.txtRDmdKVARMax.TabIndex = 56
        Me.txtRDmdKVARMax.Tag = "3,33"
        '
        'txtRDmdKVA
        '
        Me.txtRDmdKVA.Enabled = False
        Me.txtRDmdKVA.Location = New System.Drawing.Point(110, 474)
        Me.txtRDmdKVA.Name = "txtRDmdKVA"
        Me.txtRDmdKVA.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdKVA.StyleController = Me.LayoutControl2
        Me.txtRDmdKVA.TabIndex = 36
        Me.txtRDmdKVA.Tag = "3,7"
        '
        'txtRDmdKVAMin
        '
        Me.txtRDmdKVAMin.Enabled = False
        Me.txtRDmdKVAMin.Location = New System.Drawing.Point(164, 474)
        Me.txtRDmdKVAMin.Name = "txtRDmdKVAMin"
        Me.txtRDmdKVAMin.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdKVAMin.StyleController = Me.LayoutControl2
        Me.txtRDmdKVAMin.TabIndex = 46
        Me.txtRDmdKVAMin.Tag = "3,30"
        '
        'txtRDmdKVAMax
        '
        Me.txtRDmdKVAMax.Enabled = False
        Me.txtRDmdKVAMax.Location = New System.Drawing.Point(218, 474)
        Me.txtRDmdKVAMax.Name = "txtRDmdKVAMax"
        Me.txtRDmdKVAMax.Size = New System.Drawing.Size(50, 20)
        Me.txtRDmdKVAMax.StyleController = Me.LayoutControl2
        Me.txtRDmdKVAMax.TabIndex = 56
        Me.txtRDmdKVAMax.Tag = "3,31"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem17, Me.LayoutControlItem18, Me.LayoutControlItem19, Me.LayoutControlItem20, Me.LayoutControlItem21, Me.LayoutControlItem40, Me.LayoutControlItem41, Me.LayoutControlItem42, Me.LayoutControlItem50, Me.LayoutControlItem54, Me.LayoutControlItem55, Me.LayoutControlItem57, Me.LayoutControlItem58, Me.LayoutControlItem59, Me.LayoutControlItem60, Me.LayoutControlItem61, Me.LayoutControlItem62, Me.LayoutControlItem64, Me.LayoutControlItem65, Me.LayoutControlItem66, Me.LayoutControlItem67, Me.EmptySpaceItem8, Me.EmptySpaceItem12, Me.EmptySpaceItem13, Me.EmptySpaceItem15, Me.LayoutControlItem71, Me.EmptySpaceItem16, Me.LayoutControlItem51, Me.LayoutControlItem52, Me.LayoutControlItem53, Me.LayoutControlItem68, Me.LayoutControlItem69, Me.LayoutControlItem70, Me.LayoutControlItem73, Me.LayoutControlItem74, Me.LayoutControlItem75, Me.LayoutControlItem76, Me.LayoutControlItem77, Me.LayoutControlItem78, Me.LayoutControlItem79, Me.LayoutControlItem80, Me.LayoutControlItem81, Me.LayoutControlItem82, Me.LayoutControlItem83, Me.LayoutControlItem84, Me.LayoutControlItem85, Me.LayoutControlItem86, Me.LayoutControlItem87, Me.LayoutControlItem88, Me.LayoutControlItem89, Me.LayoutControlItem90, Me.LayoutControlItem91, Me.LayoutControlItem92, Me.LayoutControlItem93, Me.LayoutControlItem22, Me.LayoutControlItem56, Me.LayoutControlItem63, Me.EmptySpaceItem18, Me.EmptySpaceItem19, Me.EmptySpaceItem3, Me.EmptySpaceItem7})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(317, 506)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.txtFDmdVld
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 43)
        Me.LayoutControlItem12.Name = "LayoutControlItem1"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem12.Text = "F Dmd Vld:"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.txtFDmdVldMin
        Me.LayoutControlItem13.Location = New System.Drawing.Point(152, 43)
        Me.LayoutControlItem13.Name = "LCIVldMin"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem13.TextLocation = DevExpress.Utils.Locations.Bottom
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.txtFDmdVldMax
        Me.LayoutControlItem14.Location = New System.Drawing.Point(206, 43)
        Me.LayoutControlItem14.Name = "LayoutControlItem3"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem14.TextLocation = DevExpress.Utils.Locations.Bottom
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.LabelControl2
        Me.LayoutControlItem15.Location = New System.Drawing.Point(151, 26)
        Me.LayoutControlItem15.Name = "LCIMin"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(20, 17)
        Me.LayoutControlItem15.Text = "Min"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.LabelControl1
        Me.LayoutControlItem16.Location = New System.Drawing.Point(206, 26)
        Me.LayoutControlItem16.Name = "LayoutControlItem5"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(24, 17)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.txtFDmdVs
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 67)
        Me.LayoutControlItem17.Name = "LayoutControlItem8"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem17.Text = "F Dmd Vs:"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.txtFDmdVsMin
        Me.LayoutControlItem18.Location = New System.Drawing.Point(152, 67)
        Me.LayoutControlItem18.Name = "LayoutControlItem9"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.txtFDmdVsMax
        Me.LayoutControlItem19.Location = New System.Drawing.Point(206, 67)
        Me.LayoutControlItem19.Name = "LayoutControlItem10"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.txtFDmdVcomp
        Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 91)
        Me.LayoutControlItem20.Name = "LayoutControlItem23"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem20.Text = "F Dmd Vcomp:"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.txtFDmdIld
        Me.LayoutControlItem21.Location = New System.Drawing.Point(0, 115)
        Me.LayoutControlItem21.Name = "LayoutControlItem25"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem21.Text = "F Dmd Ild:"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem40
        '
        Me.LayoutControlItem40.Control = Me.txtFPFKVAmax
        Me.LayoutControlItem40.Location = New System.Drawing.Point(0, 139)
        Me.LayoutControlItem40.Name = "LayoutControlItem27"
        Me.LayoutControlItem40.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem40.Text = "F PF KVA max:"
        Me.LayoutControlItem40.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem41
        '
        Me.LayoutControlItem41.Control = Me.txtFDmdPFKVAMin
        Me.LayoutControlItem41.Location = New System.Drawing.Point(0, 163)
        Me.LayoutControlItem41.Name = "LayoutControlItem28"
        Me.LayoutControlItem41.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem41.Text = "F Dmd PF KVA min:"
        Me.LayoutControlItem41.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem42
        '
        Me.LayoutControlItem42.Control = Me.txtFDmdKW
        Me.LayoutControlItem42.Location = New System.Drawing.Point(0, 187)
        Me.LayoutControlItem42.Name = "LayoutControlItem29"
        Me.LayoutControlItem42.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem42.Text = "F Dmd KW:"
        Me.LayoutControlItem42.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem50
        '
        Me.LayoutControlItem50.Control = Me.txtFDmdKVAR
        Me.LayoutControlItem50.Location = New System.Drawing.Point(0, 211)
        Me.LayoutControlItem50.Name = "LayoutControlItem30"
        Me.LayoutControlItem50.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem50.Text = "F Dmd KVAR:"
        Me.LayoutControlItem50.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem54
        '
        Me.LayoutControlItem54.Control = Me.txtFDmdVcompMin
        Me.LayoutControlItem54.Location = New System.Drawing.Point(152, 91)
        Me.LayoutControlItem54.Name = "LayoutControlItem24"
        Me.LayoutControlItem54.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem54.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem54.TextVisible = False
        '
        'LayoutControlItem55
        '
        Me.LayoutControlItem55.Control = Me.txtFDmdIldMin
        Me.LayoutControlItem55.Location = New System.Drawing.Point(152, 115)
        Me.LayoutControlItem55.Name = "LayoutControlItem34"
        Me.LayoutControlItem55.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem55.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem55.TextVisible = False
        '
        'LayoutControlItem57
        '
        Me.LayoutControlItem57.Control = Me.txtFPFKVAmaxMin
        Me.LayoutControlItem57.Location = New System.Drawing.Point(152, 139)
        Me.LayoutControlItem57.Name = "LayoutControlItem36"
        Me.LayoutControlItem57.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem57.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem57.TextVisible = False
        '
        'LayoutControlItem58
        '
        Me.LayoutControlItem58.Control = Me.txtFDmdPFKVAMinMin
        Me.LayoutControlItem58.Location = New System.Drawing.Point(152, 163)
        Me.LayoutControlItem58.Name = "LayoutControlItem37"
        Me.LayoutControlItem58.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem58.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem58.TextVisible = False
        '
        'LayoutControlItem59
        '
        Me.LayoutControlItem59.Control = Me.txtFDmdKWMin
        Me.LayoutControlItem59.Location = New System.Drawing.Point(152, 187)
        Me.LayoutControlItem59.Name = "LayoutControlItem38"
        Me.LayoutControlItem59.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem59.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem59.TextVisible = False
        '
        'LayoutControlItem60
        '
        Me.LayoutControlItem60.Control = Me.txtFDmdKVARMin
        Me.LayoutControlItem60.Location = New System.Drawing.Point(152, 211)
        Me.LayoutControlItem60.Name = "LayoutControlItem39"
        Me.LayoutControlItem60.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem60.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem60.TextVisible = False
        '
        'LayoutControlItem61
        '
        Me.LayoutControlItem61.Control = Me.txtFMdmVcompMax
        Me.LayoutControlItem61.Location = New System.Drawing.Point(206, 91)
        Me.LayoutControlItem61.Name = "LayoutControlItem43"
        Me.LayoutControlItem61.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem61.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem61.TextVisible = False
        '
        'LayoutControlItem62
        '
        Me.LayoutControlItem62.Control = Me.txtFDmdIldMax
        Me.LayoutControlItem62.Location = New System.Drawing.Point(206, 115)
        Me.LayoutControlItem62.Name = "LayoutControlItem44"
        Me.LayoutControlItem62.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem62.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem62.TextVisible = False
        '
        'LayoutControlItem64
        '
        Me.LayoutControlItem64.Control = Me.txtFPFKVAmaxMax
        Me.LayoutControlItem64.Location = New System.Drawing.Point(206, 139)
        Me.LayoutControlItem64.Name = "LayoutControlItem46"
        Me.LayoutControlItem64.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem64.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem64.TextVisible = False
        '
        'LayoutControlItem65
        '
        Me.LayoutControlItem65.Control = Me.txtFDmdPFKVAMinMax
        Me.LayoutControlItem65.Location = New System.Drawing.Point(206, 163)
        Me.LayoutControlItem65.Name = "LayoutControlItem47"
        Me.LayoutControlItem65.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem65.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem65.TextVisible = False
        '
        'LayoutControlItem66
        '
        Me.LayoutControlItem66.Control = Me.txtFDmdKWMax
        Me.LayoutControlItem66.Location = New System.Drawing.Point(206, 187)
        Me.LayoutControlItem66.Name = "LayoutControlItem48"
        Me.LayoutControlItem66.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem66.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem66.TextVisible = False
        '
        'LayoutControlItem67
        '
        Me.LayoutControlItem67.Control = Me.txtFDmdKVARMax
        Me.LayoutControlItem67.Location = New System.Drawing.Point(206, 211)
        Me.LayoutControlItem67.Name = "LayoutControlItem49"
        Me.LayoutControlItem67.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem67.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem67.TextVisible = False
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(230, 26)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(10, 17)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem12
        '
        Me.EmptySpaceItem12.AllowHotTrack = False
        Me.EmptySpaceItem12.Location = New System.Drawing.Point(97, 26)
        Me.EmptySpaceItem12.MaxSize = New System.Drawing.Size(54, 17)
        Me.EmptySpaceItem12.MinSize = New System.Drawing.Size(54, 17)
        Me.EmptySpaceItem12.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem12.Size = New System.Drawing.Size(54, 17)
        Me.EmptySpaceItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem12.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem13
        '
        Me.EmptySpaceItem13.AllowHotTrack = False
        Me.EmptySpaceItem13.Location = New System.Drawing.Point(171, 26)
        Me.EmptySpaceItem13.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem13.Size = New System.Drawing.Size(35, 17)
        Me.EmptySpaceItem13.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem15
        '
        Me.EmptySpaceItem15.AllowHotTrack = False
        Me.EmptySpaceItem15.Location = New System.Drawing.Point(260, 26)
        Me.EmptySpaceItem15.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem15.Size = New System.Drawing.Size(37, 460)
        Me.EmptySpaceItem15.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem71
        '
        Me.LayoutControlItem71.Control = Me.CmdRead
        Me.LayoutControlItem71.Location = New System.Drawing.Point(152, 0)
        Me.LayoutControlItem71.Name = "LayoutControlItem2"
        Me.LayoutControlItem71.Size = New System.Drawing.Size(108, 26)
        Me.LayoutControlItem71.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem71.TextVisible = False
        '
        'EmptySpaceItem16
        '
        Me.EmptySpaceItem16.AllowHotTrack = False
        Me.EmptySpaceItem16.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem16.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem16.Size = New System.Drawing.Size(152, 26)
        Me.EmptySpaceItem16.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem51
        '
        Me.LayoutControlItem51.Control = Me.txtFDmdKVA
        Me.LayoutControlItem51.CustomizationFormText = "Freq:"
        Me.LayoutControlItem51.Location = New System.Drawing.Point(0, 235)
        Me.LayoutControlItem51.Name = "LayoutControlItem51"
        Me.LayoutControlItem51.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem51.Text = "F Dmd KVA:"
        Me.LayoutControlItem51.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem52
        '
        Me.LayoutControlItem52.Control = Me.txtFDmdKVAMin
        Me.LayoutControlItem52.CustomizationFormText = "LayoutControlItem39"
        Me.LayoutControlItem52.Location = New System.Drawing.Point(152, 235)
        Me.LayoutControlItem52.Name = "LayoutControlItem52"
        Me.LayoutControlItem52.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem52.Text = "LayoutControlItem39"
        Me.LayoutControlItem52.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem52.TextVisible = False
        '
        'LayoutControlItem53
        '
        Me.LayoutControlItem53.Control = Me.txtFDmdKVAMax
        Me.LayoutControlItem53.CustomizationFormText = "LayoutControlItem49"
        Me.LayoutControlItem53.Location = New System.Drawing.Point(206, 235)
        Me.LayoutControlItem53.Name = "LayoutControlItem53"
        Me.LayoutControlItem53.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem53.Text = "LayoutControlItem49"
        Me.LayoutControlItem53.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem53.TextVisible = False
        '
        'LayoutControlItem68
        '
        Me.LayoutControlItem68.Control = Me.txtRDmdVld
        Me.LayoutControlItem68.CustomizationFormText = "Freq:"
        Me.LayoutControlItem68.Location = New System.Drawing.Point(0, 270)
        Me.LayoutControlItem68.Name = "LayoutControlItem68"
        Me.LayoutControlItem68.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem68.Text = "R Dmd Vld:"
        Me.LayoutControlItem68.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem69
        '
        Me.LayoutControlItem69.Control = Me.txtRDmdVldMin
        Me.LayoutControlItem69.CustomizationFormText = "LayoutControlItem39"
        Me.LayoutControlItem69.Location = New System.Drawing.Point(152, 270)
        Me.LayoutControlItem69.Name = "LayoutControlItem69"
        Me.LayoutControlItem69.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem69.Text = "LayoutControlItem39"
        Me.LayoutControlItem69.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem69.TextVisible = False
        '
        'LayoutControlItem70
        '
        Me.LayoutControlItem70.Control = Me.txtRDmdVldMax
        Me.LayoutControlItem70.CustomizationFormText = "LayoutControlItem49"
        Me.LayoutControlItem70.Location = New System.Drawing.Point(206, 270)
        Me.LayoutControlItem70.Name = "LayoutControlItem70"
        Me.LayoutControlItem70.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem70.Text = "LayoutControlItem49"
        Me.LayoutControlItem70.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem70.TextVisible = False
        '
        'LayoutControlItem73
        '
        Me.LayoutControlItem73.Control = Me.TxtDmdVs
        Me.LayoutControlItem73.CustomizationFormText = "Freq:"
        Me.LayoutControlItem73.Location = New System.Drawing.Point(0, 294)
        Me.LayoutControlItem73.Name = "LayoutControlItem73"
        Me.LayoutControlItem73.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem73.Text = "R Dmd Vs:"
        Me.LayoutControlItem73.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem74
        '
        Me.LayoutControlItem74.Control = Me.TxtDmdVsMin
        Me.LayoutControlItem74.CustomizationFormText = "LayoutControlItem39"
        Me.LayoutControlItem74.Location = New System.Drawing.Point(152, 294)
        Me.LayoutControlItem74.Name = "LayoutControlItem74"
        Me.LayoutControlItem74.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem74.Text = "LayoutControlItem39"
        Me.LayoutControlItem74.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem74.TextVisible = False
        '
        'LayoutControlItem75
        '
        Me.LayoutControlItem75.Control = Me.TxtDmdVsMax
        Me.LayoutControlItem75.CustomizationFormText = "LayoutControlItem49"
        Me.LayoutControlItem75.Location = New System.Drawing.Point(206, 294)
        Me.LayoutControlItem75.Name = "LayoutControlItem75"
        Me.LayoutControlItem75.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem75.Text = "LayoutControlItem49"
        Me.LayoutControlItem75.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem75.TextVisible = False
        '
        'LayoutControlItem76
        '
        Me.LayoutControlItem76.Control = Me.txtRDmdVcomp
        Me.LayoutControlItem76.CustomizationFormText = "Freq:"
        Me.LayoutControlItem76.Location = New System.Drawing.Point(0, 318)
        Me.LayoutControlItem76.Name = "LayoutControlItem76"
        Me.LayoutControlItem76.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem76.Text = "R Dmd Vcomp:"
        Me.LayoutControlItem76.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem77
        '
        Me.LayoutControlItem77.Control = Me.txtRDmdVcompMin
        Me.LayoutControlItem77.CustomizationFormText = "LayoutControlItem39"
        Me.LayoutControlItem77.Location = New System.Drawing.Point(152, 318)
        Me.LayoutControlItem77.Name = "LayoutControlItem77"
        Me.LayoutControlItem77.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem77.Text = "LayoutControlItem39"
        Me.LayoutControlItem77.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem77.TextVisible = False
        '
        'LayoutControlItem78
        '
        Me.LayoutControlItem78.Control = Me.txtRDmdVcompMax
        Me.LayoutControlItem78.CustomizationFormText = "LayoutControlItem49"
        Me.LayoutControlItem78.Location = New System.Drawing.Point(206, 318)
        Me.LayoutControlItem78.Name = "LayoutControlItem78"
        Me.LayoutControlItem78.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem78.Text = "LayoutControlItem49"
        Me.LayoutControlItem78.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem78.TextVisible = False
        '
        'LayoutControlItem79
        '
        Me.LayoutControlItem79.Control = Me.txtRDmdIld
        Me.LayoutControlItem79.CustomizationFormText = "Freq:"
        Me.LayoutControlItem79.Location = New System.Drawing.Point(0, 342)
        Me.LayoutControlItem79.Name = "LayoutControlItem79"
        Me.LayoutControlItem79.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem79.Text = "R Dmd Ild:"
        Me.LayoutControlItem79.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem80
        '
        Me.LayoutControlItem80.Control = Me.txtRDmdIldMin
        Me.LayoutControlItem80.CustomizationFormText = "LayoutControlItem39"
        Me.LayoutControlItem80.Location = New System.Drawing.Point(152, 342)
        Me.LayoutControlItem80.Name = "LayoutControlItem80"
        Me.LayoutControlItem80.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem80.Text = "LayoutControlItem39"
        Me.LayoutControlItem80.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem80.TextVisible = False
        '
        'LayoutControlItem81
        '
        Me.LayoutControlItem81.Control = Me.txtRDmdIldMax
        Me.LayoutControlItem81.CustomizationFormText = "LayoutControlItem49"
        Me.LayoutControlItem81.Location = New System.Drawing.Point(206, 342)
        Me.LayoutControlItem81.Name = "LayoutControlItem81"
        Me.LayoutControlItem81.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem81.Text = "LayoutControlItem49"
        Me.LayoutControlItem81.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem81.TextVisible = False
        '
        'LayoutControlItem82
        '
        Me.LayoutControlItem82.Control = Me.txtRDmdPFKVAmax
        Me.LayoutControlItem82.CustomizationFormText = "Freq:"
        Me.LayoutControlItem82.Location = New System.Drawing.Point(0, 366)
        Me.LayoutControlItem82.Name = "LayoutControlItem82"
        Me.LayoutControlItem82.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem82.Text = "R Dmd PF KVA max:"
        Me.LayoutControlItem82.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem83
        '
        Me.LayoutControlItem83.Control = Me.txtRDmdPFKVAmaxMin
        Me.LayoutControlItem83.CustomizationFormText = "LayoutControlItem39"
        Me.LayoutControlItem83.Location = New System.Drawing.Point(152, 366)
        Me.LayoutControlItem83.Name = "LayoutControlItem83"
        Me.LayoutControlItem83.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem83.Text = "LayoutControlItem39"
        Me.LayoutControlItem83.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem83.TextVisible = False
        '
        'LayoutControlItem84
        '
        Me.LayoutControlItem84.Control = Me.txtRDmdPFKVAmaxMax
        Me.LayoutControlItem84.CustomizationFormText = "LayoutControlItem49"
        Me.LayoutControlItem84.Location = New System.Drawing.Point(206, 366)
        Me.LayoutControlItem84.Name = "LayoutControlItem84"
        Me.LayoutControlItem84.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem84.Text = "LayoutControlItem49"
        Me.LayoutControlItem84.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem84.TextVisible = False
        '
        'LayoutControlItem85
        '
        Me.LayoutControlItem85.Control = Me.txtRDmdPFKVAmin
        Me.LayoutControlItem85.CustomizationFormText = "Freq:"
        Me.LayoutControlItem85.Location = New System.Drawing.Point(0, 390)
        Me.LayoutControlItem85.Name = "LayoutControlItem85"
        Me.LayoutControlItem85.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem85.Text = "R Dmd PF KVA min:"
        Me.LayoutControlItem85.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem86
        '
        Me.LayoutControlItem86.Control = Me.txtRDmdPFKVAminMin
        Me.LayoutControlItem86.CustomizationFormText = "LayoutControlItem39"
        Me.LayoutControlItem86.Location = New System.Drawing.Point(152, 390)
        Me.LayoutControlItem86.Name = "LayoutControlItem86"
        Me.LayoutControlItem86.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem86.Text = "LayoutControlItem39"
        Me.LayoutControlItem86.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem86.TextVisible = False
        '
        'LayoutControlItem87
        '
        Me.LayoutControlItem87.Control = Me.txtRDmdPFKVAminMax
        Me.LayoutControlItem87.CustomizationFormText = "LayoutControlItem49"
        Me.LayoutControlItem87.Location = New System.Drawing.Point(206, 390)
        Me.LayoutControlItem87.Name = "LayoutControlItem87"
        Me.LayoutControlItem87.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem87.Text = "LayoutControlItem49"
        Me.LayoutControlItem87.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem87.TextVisible = False
        '
        'LayoutControlItem88
        '
        Me.LayoutControlItem88.Control = Me.txtRDmdKW
        Me.LayoutControlItem88.CustomizationFormText = "Freq:"
        Me.LayoutControlItem88.Location = New System.Drawing.Point(0, 414)
        Me.LayoutControlItem88.Name = "LayoutControlItem88"
        Me.LayoutControlItem88.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem88.Text = "R Dmd KW:"
        Me.LayoutControlItem88.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem89
        '
        Me.LayoutControlItem89.Control = Me.txtRDmdKWMin
        Me.LayoutControlItem89.CustomizationFormText = "LayoutControlItem39"
        Me.LayoutControlItem89.Location = New System.Drawing.Point(152, 414)
        Me.LayoutControlItem89.Name = "LayoutControlItem89"
        Me.LayoutControlItem89.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem89.Text = "LayoutControlItem39"
        Me.LayoutControlItem89.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem89.TextVisible = False
        '
        'LayoutControlItem90
        '
        Me.LayoutControlItem90.Control = Me.txtRDmdKWMax
        Me.LayoutControlItem90.CustomizationFormText = "LayoutControlItem49"
        Me.LayoutControlItem90.Location = New System.Drawing.Point(206, 414)
        Me.LayoutControlItem90.Name = "LayoutControlItem90"
        Me.LayoutControlItem90.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem90.Text = "LayoutControlItem49"
        Me.LayoutControlItem90.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem90.TextVisible = False
        '
        'LayoutControlItem91
        '
        Me.LayoutControlItem91.Control = Me.txtRDmdKVAR
        Me.LayoutControlItem91.CustomizationFormText = "Freq:"
        Me.LayoutControlItem91.Location = New System.Drawing.Point(0, 438)
        Me.LayoutControlItem91.Name = "LayoutControlItem91"
        Me.LayoutControlItem91.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem91.Text = "R Dmd KVAR:"
        Me.LayoutControlItem91.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem92
        '
        Me.LayoutControlItem92.Control = Me.txtRDmdKVARMin
        Me.LayoutControlItem92.CustomizationFormText = "LayoutControlItem39"
        Me.LayoutControlItem92.Location = New System.Drawing.Point(152, 438)
        Me.LayoutControlItem92.Name = "LayoutControlItem92"
        Me.LayoutControlItem92.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem92.Text = "LayoutControlItem39"
        Me.LayoutControlItem92.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem92.TextVisible = False
        '
        'LayoutControlItem93
        '
        Me.LayoutControlItem93.Control = Me.txtRDmdKVARMax
        Me.LayoutControlItem93.CustomizationFormText = "LayoutControlItem49"
        Me.LayoutControlItem93.Location = New System.Drawing.Point(206, 438)
        Me.LayoutControlItem93.Name = "LayoutControlItem93"
        Me.LayoutControlItem93.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem93.Text = "LayoutControlItem49"
        Me.LayoutControlItem93.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem93.TextVisible = False
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.txtRDmdKVA
        Me.LayoutControlItem22.CustomizationFormText = "Freq:"
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 462)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(152, 24)
        Me.LayoutControlItem22.Text = "R Dmd KVA:"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem56
        '
        Me.LayoutControlItem56.Control = Me.txtRDmdKVAMin
        Me.LayoutControlItem56.CustomizationFormText = "LayoutControlItem39"
        Me.LayoutControlItem56.Location = New System.Drawing.Point(152, 462)
        Me.LayoutControlItem56.Name = "LayoutControlItem56"
        Me.LayoutControlItem56.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem56.Text = "LayoutControlItem39"
        Me.LayoutControlItem56.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem56.TextVisible = False
        '
        'LayoutControlItem63
        '
        Me.LayoutControlItem63.Control = Me.txtRDmdKVAMax
        Me.LayoutControlItem63.CustomizationFormText = "LayoutControlItem49"
        Me.LayoutControlItem63.Location = New System.Drawing.Point(206, 462)
        Me.LayoutControlItem63.Name = "LayoutControlItem63"
        Me.LayoutControlItem63.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem63.Text = "LayoutControlItem49"
        Me.LayoutControlItem63.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem63.TextVisible = False
        '
        'EmptySpaceItem18
        '
        Me.EmptySpaceItem18.AllowHotTrack = False
        Me.EmptySpaceItem18.Location = New System.Drawing.Point(240, 26)
        Me.EmptySpaceItem18.Name = "EmptySpaceItem18"
        Me.EmptySpaceItem18.Size = New System.Drawing.Size(20, 17)
        Me.EmptySpaceItem18.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem19
        '
        Me.EmptySpaceItem19.AllowHotTrack = False
        Me.EmptySpaceItem19.Location = New System.Drawing.Point(0, 26)
        Me.EmptySpaceItem19.Name = "EmptySpaceItem19"
        Me.EmptySpaceItem19.Size = New System.Drawing.Size(97, 17)
        Me.EmptySpaceItem19.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(260, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(37, 26)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControl1
        '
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
        'txtFreqMax
        '
        Me.txtFreqMax.Location = New System.Drawing.Point(279, 269)
        Me.txtFreqMax.Name = "txtFreqMax"
        Me.txtFreqMax.Size = New System.Drawing.Size(50, 20)
        Me.txtFreqMax.StyleController = Me.LayoutControl1
        Me.txtFreqMax.TabIndex = 56
        Me.txtFreqMax.Tag = "8,164"
        '
        'txtKvarMax
        '
        Me.txtKvarMax.Location = New System.Drawing.Point(279, 245)
        Me.txtKvarMax.Name = "txtKvarMax"
        Me.txtKvarMax.Size = New System.Drawing.Size(50, 20)
        Me.txtKvarMax.StyleController = Me.LayoutControl1
        Me.txtKvarMax.TabIndex = 55
        Me.txtKvarMax.Tag = "8,152"
        '
        'txtKWMax
        '
        Me.txtKWMax.Location = New System.Drawing.Point(279, 221)
        Me.txtKWMax.Name = "txtKWMax"
        Me.txtKWMax.Size = New System.Drawing.Size(50, 20)
        Me.txtKWMax.StyleController = Me.LayoutControl1
        Me.txtKWMax.TabIndex = 54
        Me.txtKWMax.Tag = "8,140"
        '
        'txtKVAMax
        '
        Me.txtKVAMax.Location = New System.Drawing.Point(279, 197)
        Me.txtKVAMax.Name = "txtKVAMax"
        Me.txtKVAMax.Size = New System.Drawing.Size(50, 20)
        Me.txtKVAMax.StyleController = Me.LayoutControl1
        Me.txtKVAMax.TabIndex = 53
        Me.txtKVAMax.Tag = "8,128"
        '
        'txPFMax
        '
        Me.txPFMax.Location = New System.Drawing.Point(279, 173)
        Me.txPFMax.Name = "txPFMax"
        Me.txPFMax.Size = New System.Drawing.Size(50, 20)
        Me.txPFMax.StyleController = Me.LayoutControl1
        Me.txPFMax.TabIndex = 52
        Me.txPFMax.Tag = "8,122"
        '
        'txtIldMax
        '
        Me.txtIldMax.Location = New System.Drawing.Point(279, 149)
        Me.txtIldMax.Name = "txtIldMax"
        Me.txtIldMax.Size = New System.Drawing.Size(50, 20)
        Me.txtIldMax.StyleController = Me.LayoutControl1
        Me.txtIldMax.TabIndex = 51
        Me.txtIldMax.Tag = "8,110"
        '
        'txtVCompMax
        '
        Me.txtVCompMax.Location = New System.Drawing.Point(279, 125)
        Me.txtVCompMax.Name = "txtVCompMax"
        Me.txtVCompMax.Size = New System.Drawing.Size(50, 20)
        Me.txtVCompMax.StyleController = Me.LayoutControl1
        Me.txtVCompMax.TabIndex = 50
        Me.txtVCompMax.Tag = "8,98"
        '
        'txtFreqMin
        '
        Me.txtFreqMin.Location = New System.Drawing.Point(225, 269)
        Me.txtFreqMin.Name = "txtFreqMin"
        Me.txtFreqMin.Size = New System.Drawing.Size(50, 20)
        Me.txtFreqMin.StyleController = Me.LayoutControl1
        Me.txtFreqMin.TabIndex = 46
        Me.txtFreqMin.Tag = "8,161"
        '
        'txtKVarMin
        '
        Me.txtKVarMin.Location = New System.Drawing.Point(225, 245)
        Me.txtKVarMin.Name = "txtKVarMin"
        Me.txtKVarMin.Size = New System.Drawing.Size(50, 20)
        Me.txtKVarMin.StyleController = Me.LayoutControl1
        Me.txtKVarMin.TabIndex = 45
        Me.txtKVarMin.Tag = "8,149"
        '
        'txtKWMin
        '
        Me.txtKWMin.Location = New System.Drawing.Point(225, 221)
        Me.txtKWMin.Name = "txtKWMin"
        Me.txtKWMin.Size = New System.Drawing.Size(50, 20)
        Me.txtKWMin.StyleController = Me.LayoutControl1
        Me.txtKWMin.TabIndex = 44
        Me.txtKWMin.Tag = "8,137"
        '
        'txtKVAMin
        '
        Me.txtKVAMin.Location = New System.Drawing.Point(225, 197)
        Me.txtKVAMin.Name = "txtKVAMin"
        Me.txtKVAMin.Size = New System.Drawing.Size(50, 20)
        Me.txtKVAMin.StyleController = Me.LayoutControl1
        Me.txtKVAMin.TabIndex = 43
        Me.txtKVAMin.Tag = "8,125"
        '
        'txtPfMin
        '
        Me.txtPfMin.Location = New System.Drawing.Point(225, 173)
        Me.txtPfMin.Name = "txtPfMin"
        Me.txtPfMin.Size = New System.Drawing.Size(50, 20)
        Me.txtPfMin.StyleController = Me.LayoutControl1
        Me.txtPfMin.TabIndex = 42
        Me.txtPfMin.Tag = "8,119"
        '
        'txtIldMin
        '
        Me.txtIldMin.Location = New System.Drawing.Point(225, 149)
        Me.txtIldMin.Name = "txtIldMin"
        Me.txtIldMin.Size = New System.Drawing.Size(50, 20)
        Me.txtIldMin.StyleController = Me.LayoutControl1
        Me.txtIldMin.TabIndex = 41
        Me.txtIldMin.Tag = "8,107"
        '
        'txtVcompMin
        '
        Me.txtVcompMin.Location = New System.Drawing.Point(225, 125)
        Me.txtVcompMin.Name = "txtVcompMin"
        Me.txtVcompMin.Size = New System.Drawing.Size(50, 20)
        Me.txtVcompMin.StyleController = Me.LayoutControl1
        Me.txtVcompMin.TabIndex = 40
        Me.txtVcompMin.Tag = "8,95"
        '
        'txtFreq
        '
        Me.txtFreq.Location = New System.Drawing.Point(111, 269)
        Me.txtFreq.Name = "txtFreq"
        Me.txtFreq.Size = New System.Drawing.Size(110, 20)
        Me.txtFreq.StyleController = Me.LayoutControl1
        Me.txtFreq.TabIndex = 36
        Me.txtFreq.Tag = "1,26"
        '
        'txtKVar
        '
        Me.txtKVar.Location = New System.Drawing.Point(111, 245)
        Me.txtKVar.Name = "txtKVar"
        Me.txtKVar.Size = New System.Drawing.Size(110, 20)
        Me.txtKVar.StyleController = Me.LayoutControl1
        Me.txtKVar.TabIndex = 35
        Me.txtKVar.Tag = "1,9"
        '
        'txtKW
        '
        Me.txtKW.Location = New System.Drawing.Point(111, 221)
        Me.txtKW.Name = "txtKW"
        Me.txtKW.Size = New System.Drawing.Size(110, 20)
        Me.txtKW.StyleController = Me.LayoutControl1
        Me.txtKW.TabIndex = 34
        Me.txtKW.Tag = "1,10"
        '
        'txtKVA
        '
        Me.txtKVA.Location = New System.Drawing.Point(111, 197)
        Me.txtKVA.Name = "txtKVA"
        Me.txtKVA.Size = New System.Drawing.Size(110, 20)
        Me.txtKVA.StyleController = Me.LayoutControl1
        Me.txtKVA.TabIndex = 33
        Me.txtKVA.Tag = "1,8"
        '
        'txtPf
        '
        Me.txtPf.Location = New System.Drawing.Point(111, 173)
        Me.txtPf.Name = "txtPf"
        Me.txtPf.Size = New System.Drawing.Size(110, 20)
        Me.txtPf.StyleController = Me.LayoutControl1
        Me.txtPf.TabIndex = 32
        Me.txtPf.Tag = "1,11"
        '
        'txtIld
        '
        Me.txtIld.Location = New System.Drawing.Point(111, 149)
        Me.txtIld.Name = "txtIld"
        Me.txtIld.Size = New System.Drawing.Size(110, 20)
        Me.txtIld.StyleController = Me.LayoutControl1
        Me.txtIld.TabIndex = 31
        Me.txtIld.Tag = "1,1"
        '
        'txtVcomp
        '
        Me.txtVcomp.Location = New System.Drawing.Point(111, 125)
        Me.txtVcomp.Name = "txtVcomp"
        Me.txtVcomp.Size = New System.Drawing.Size(110, 20)
        Me.txtVcomp.StyleController = Me.LayoutControl1
        Me.txtVcomp.TabIndex = 29
        Me.txtVcomp.Tag = "1,14"
        '
        'TxtVsMax
        '
        Me.TxtVsMax.Location = New System.Drawing.Point(279, 101)
        Me.TxtVsMax.MaximumSize = New System.Drawing.Size(50, 0)
        Me.TxtVsMax.Name = "TxtVsMax"
        Me.TxtVsMax.Size = New System.Drawing.Size(50, 20)
        Me.TxtVsMax.StyleController = Me.LayoutControl1
        Me.TxtVsMax.TabIndex = 15
        Me.TxtVsMax.Tag = "8,86"
        '
        'TxtVsMin
        '
        Me.TxtVsMin.Location = New System.Drawing.Point(225, 101)
        Me.TxtVsMin.MaximumSize = New System.Drawing.Size(50, 0)
        Me.TxtVsMin.Name = "TxtVsMin"
        Me.TxtVsMin.Size = New System.Drawing.Size(50, 20)
        Me.TxtVsMin.StyleController = Me.LayoutControl1
        Me.TxtVsMin.TabIndex = 14
        Me.TxtVsMin.Tag = "8,83"
        '
        'TxtVS
        '
        Me.TxtVS.Location = New System.Drawing.Point(111, 101)
        Me.TxtVS.MaximumSize = New System.Drawing.Size(50, 0)
        Me.TxtVS.Name = "TxtVS"
        Me.TxtVS.Size = New System.Drawing.Size(50, 20)
        Me.TxtVS.StyleController = Me.LayoutControl1
        Me.TxtVS.TabIndex = 13
        Me.TxtVS.Tag = "1,4"
        '
        'LCIMax
        '
        Me.LCIMax.Location = New System.Drawing.Point(279, 12)
        Me.LCIMax.Name = "LCIMax"
        Me.LCIMax.Size = New System.Drawing.Size(20, 13)
        Me.LCIMax.StyleController = Me.LayoutControl1
        Me.LCIMax.TabIndex = 9
        Me.LCIMax.Text = "Max"
        '
        'LCMin
        '
        Me.LCMin.Location = New System.Drawing.Point(225, 12)
        Me.LCMin.Name = "LCMin"
        Me.LCMin.Size = New System.Drawing.Size(16, 13)
        Me.LCMin.StyleController = Me.LayoutControl1
        Me.LCMin.TabIndex = 8
        Me.LCMin.Text = "Min"
        '
        'txtVldMax
        '
        Me.txtVldMax.Location = New System.Drawing.Point(279, 77)
        Me.txtVldMax.Name = "txtVldMax"
        Me.txtVldMax.Size = New System.Drawing.Size(50, 20)
        Me.txtVldMax.StyleController = Me.LayoutControl1
        Me.txtVldMax.TabIndex = 6
        Me.txtVldMax.Tag = "8,74"
        '
        'txtVldMin
        '
        Me.txtVldMin.EditValue = ""
        Me.txtVldMin.Location = New System.Drawing.Point(225, 77)
        Me.txtVldMin.Name = "txtVldMin"
        Me.txtVldMin.Size = New System.Drawing.Size(50, 20)
        Me.txtVldMin.StyleController = Me.LayoutControl1
        Me.txtVldMin.TabIndex = 5
        Me.txtVldMin.Tag = "8,71"
        '
        'txtVld
        '
        Me.txtVld.EditValue = ""
        Me.txtVld.Location = New System.Drawing.Point(111, 77)
        Me.txtVld.Name = "txtVld"
        Me.txtVld.Size = New System.Drawing.Size(110, 20)
        Me.txtVld.StyleController = Me.LayoutControl1
        Me.txtVld.TabIndex = 4
        Me.txtVld.Tag = "1,2"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LCIVldMin, Me.LayoutControlItem3, Me.LCIMin, Me.LayoutControlItem5, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.EmptySpaceItem5, Me.EmptySpaceItem6, Me.LayoutControlItem23, Me.LayoutControlItem25, Me.LayoutControlItem26, Me.LayoutControlItem27, Me.LayoutControlItem28, Me.LayoutControlItem29, Me.LayoutControlItem30, Me.LayoutControlItem31, Me.LayoutControlItem32, Me.LayoutControlItem33, Me.LayoutControlItem24, Me.LayoutControlItem34, Me.LayoutControlItem35, Me.LayoutControlItem36, Me.LayoutControlItem37, Me.LayoutControlItem38, Me.LayoutControlItem39, Me.LayoutControlItem43, Me.LayoutControlItem44, Me.LayoutControlItem45, Me.LayoutControlItem46, Me.LayoutControlItem47, Me.LayoutControlItem48, Me.LayoutControlItem49, Me.EmptySpaceItem9, Me.EmptySpaceItem10, Me.EmptySpaceItem11, Me.LCIKWHR, Me.EmptySpaceItem4, Me.LCIKVARHRRLead, Me.LCIKVARHRRLag, Me.EmptySpaceItem1, Me.LayoutControlItem2, Me.LayoutControlItem4, Me.EmptySpaceItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(351, 455)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtVld
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 65)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(213, 24)
        Me.LayoutControlItem1.Text = "Vld:"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(96, 13)
        '
        'LCIVldMin
        '
        Me.LCIVldMin.Control = Me.txtVldMin
        Me.LCIVldMin.Location = New System.Drawing.Point(213, 65)
        Me.LCIVldMin.Name = "LCIVldMin"
        Me.LCIVldMin.Size = New System.Drawing.Size(54, 24)
        Me.LCIVldMin.TextLocation = DevExpress.Utils.Locations.Bottom
        Me.LCIVldMin.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIVldMin.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.txtVldMax
        Me.LayoutControlItem3.Location = New System.Drawing.Point(267, 65)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Bottom
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LCIMin
        '
        Me.LCIMin.Control = Me.LCMin
        Me.LCIMin.Location = New System.Drawing.Point(213, 0)
        Me.LCIMin.Name = "LCIMin"
        Me.LCIMin.Size = New System.Drawing.Size(20, 65)
        Me.LCIMin.Text = "Min"
        Me.LCIMin.TextSize = New System.Drawing.Size(0, 0)
        Me.LCIMin.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.LCIMax
        Me.LayoutControlItem5.Location = New System.Drawing.Point(267, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(24, 65)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.TxtVS
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 89)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(213, 24)
        Me.LayoutControlItem8.Text = "Vs:"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.TxtVsMin
        Me.LayoutControlItem9.Location = New System.Drawing.Point(213, 89)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.TxtVsMax
        Me.LayoutControlItem10.Location = New System.Drawing.Point(267, 89)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(213, 281)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(54, 154)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(267, 281)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(54, 154)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.txtVcomp
        Me.LayoutControlItem23.Location = New System.Drawing.Point(0, 113)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(213, 24)
        Me.LayoutControlItem23.Text = "Vcomp:"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.txtIld
        Me.LayoutControlItem25.Location = New System.Drawing.Point(0, 137)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(213, 24)
        Me.LayoutControlItem25.Text = "Ild:"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.txtPf
        Me.LayoutControlItem26.Location = New System.Drawing.Point(0, 161)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(213, 24)
        Me.LayoutControlItem26.Text = "Pf:"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.txtKVA
        Me.LayoutControlItem27.Location = New System.Drawing.Point(0, 185)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(213, 24)
        Me.LayoutControlItem27.Text = "KVA:"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.txtKW
        Me.LayoutControlItem28.Location = New System.Drawing.Point(0, 209)
        Me.LayoutControlItem28.Name = "LayoutControlItem28"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(213, 24)
        Me.LayoutControlItem28.Text = "KW:"
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.txtKVar
        Me.LayoutControlItem29.Location = New System.Drawing.Point(0, 233)
        Me.LayoutControlItem29.Name = "LayoutControlItem29"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(213, 24)
        Me.LayoutControlItem29.Text = "KVAR:"
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.Control = Me.txtFreq
        Me.LayoutControlItem30.Location = New System.Drawing.Point(0, 257)
        Me.LayoutControlItem30.Name = "LayoutControlItem30"
        Me.LayoutControlItem30.Size = New System.Drawing.Size(213, 24)
        Me.LayoutControlItem30.Text = "Freq:"
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Location = New System.Drawing.Point(0, 281)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Size = New System.Drawing.Size(213, 24)
        Me.LayoutControlItem31.Text = "KWHR F:"
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Location = New System.Drawing.Point(0, 305)
        Me.LayoutControlItem32.Name = "LayoutControlItem32"
        Me.LayoutControlItem32.Size = New System.Drawing.Size(213, 24)
        Me.LayoutControlItem32.Text = "KVAR HR: F Lead"
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Location = New System.Drawing.Point(0, 329)
        Me.LayoutControlItem33.Name = "LayoutControlItem33"
        Me.LayoutControlItem33.Size = New System.Drawing.Size(213, 24)
        Me.LayoutControlItem33.Text = "KVAR HR: F LAG"
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.txtVcompMin
        Me.LayoutControlItem24.Location = New System.Drawing.Point(213, 113)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.TextVisible = False
        '
        'LayoutControlItem34
        '
        Me.LayoutControlItem34.Control = Me.txtIldMin
        Me.LayoutControlItem34.Location = New System.Drawing.Point(213, 137)
        Me.LayoutControlItem34.Name = "LayoutControlItem34"
        Me.LayoutControlItem34.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem34.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem34.TextVisible = False
        '
        'LayoutControlItem35
        '
        Me.LayoutControlItem35.Control = Me.txtPfMin
        Me.LayoutControlItem35.Location = New System.Drawing.Point(213, 161)
        Me.LayoutControlItem35.Name = "LayoutControlItem35"
        Me.LayoutControlItem35.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem35.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem35.TextVisible = False
        '
        'LayoutControlItem36
        '
        Me.LayoutControlItem36.Control = Me.txtKVAMin
        Me.LayoutControlItem36.Location = New System.Drawing.Point(213, 185)
        Me.LayoutControlItem36.Name = "LayoutControlItem36"
        Me.LayoutControlItem36.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem36.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem36.TextVisible = False
        '
        'LayoutControlItem37
        '
        Me.LayoutControlItem37.Control = Me.txtKWMin
        Me.LayoutControlItem37.Location = New System.Drawing.Point(213, 209)
        Me.LayoutControlItem37.Name = "LayoutControlItem37"
        Me.LayoutControlItem37.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem37.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem37.TextVisible = False
        '
        'LayoutControlItem38
        '
        Me.LayoutControlItem38.Control = Me.txtKVarMin
        Me.LayoutControlItem38.Location = New System.Drawing.Point(213, 233)
        Me.LayoutControlItem38.Name = "LayoutControlItem38"
        Me.LayoutControlItem38.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem38.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem38.TextVisible = False
        '
        'LayoutControlItem39
        '
        Me.LayoutControlItem39.Control = Me.txtFreqMin
        Me.LayoutControlItem39.Location = New System.Drawing.Point(213, 257)
        Me.LayoutControlItem39.Name = "LayoutControlItem39"
        Me.LayoutControlItem39.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem39.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem39.TextVisible = False
        '
        'LayoutControlItem43
        '
        Me.LayoutControlItem43.Control = Me.txtVCompMax
        Me.LayoutControlItem43.Location = New System.Drawing.Point(267, 113)
        Me.LayoutControlItem43.Name = "LayoutControlItem43"
        Me.LayoutControlItem43.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem43.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem43.TextVisible = False
        '
        'LayoutControlItem44
        '
        Me.LayoutControlItem44.Control = Me.txtIldMax
        Me.LayoutControlItem44.Location = New System.Drawing.Point(267, 137)
        Me.LayoutControlItem44.Name = "LayoutControlItem44"
        Me.LayoutControlItem44.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem44.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem44.TextVisible = False
        '
        'LayoutControlItem45
        '
        Me.LayoutControlItem45.Control = Me.txPFMax
        Me.LayoutControlItem45.Location = New System.Drawing.Point(267, 161)
        Me.LayoutControlItem45.Name = "LayoutControlItem45"
        Me.LayoutControlItem45.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem45.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem45.TextVisible = False
        '
        'LayoutControlItem46
        '
        Me.LayoutControlItem46.Control = Me.txtKVAMax
        Me.LayoutControlItem46.Location = New System.Drawing.Point(267, 185)
        Me.LayoutControlItem46.Name = "LayoutControlItem46"
        Me.LayoutControlItem46.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem46.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem46.TextVisible = False
        '
        'LayoutControlItem47
        '
        Me.LayoutControlItem47.Control = Me.txtKWMax
        Me.LayoutControlItem47.Location = New System.Drawing.Point(267, 209)
        Me.LayoutControlItem47.Name = "LayoutControlItem47"
        Me.LayoutControlItem47.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem47.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem47.TextVisible = False
        '
        'LayoutControlItem48
        '
        Me.LayoutControlItem48.Control = Me.txtKvarMax
        Me.LayoutControlItem48.Location = New System.Drawing.Point(267, 233)
        Me.LayoutControlItem48.Name = "LayoutControlItem48"
        Me.LayoutControlItem48.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem48.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem48.TextVisible = False
        '
        'LayoutControlItem49
        '
        Me.LayoutControlItem49.Control = Me.txtFreqMax
        Me.LayoutControlItem49.Location = New System.Drawing.Point(267, 257)
        Me.LayoutControlItem49.Name = "LayoutControlItem49"
        Me.LayoutControlItem49.Size = New System.Drawing.Size(54, 24)
        Me.LayoutControlItem49.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem49.TextVisible = False
        '
        'EmptySpaceItem9
        '
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(291, 0)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(30, 65)
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem10
        '
        Me.EmptySpaceItem10.AllowHotTrack = False
        Me.EmptySpaceItem10.Location = New System.Drawing.Point(0, 48)
        Me.EmptySpaceItem10.MaxSize = New System.Drawing.Size(54, 17)
        Me.EmptySpaceItem10.MinSize = New System.Drawing.Size(54, 17)
        Me.EmptySpaceItem10.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Size = New System.Drawing.Size(213, 17)
        Me.EmptySpaceItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem10.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem11
        '
        Me.EmptySpaceItem11.AllowHotTrack = False
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(233, 0)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(34, 65)
        Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIKWHR
        '
        Me.LCIKWHR.Location = New System.Drawing.Point(0, 353)
        Me.LCIKWHR.Name = "LCIKWHR"
        Me.LCIKWHR.Size = New System.Drawing.Size(213, 24)
        Me.LCIKWHR.Text = "KWHR R:"
        Me.LCIKWHR.TextSize = New System.Drawing.Size(96, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 425)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(213, 10)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCIKVARHRRLead
        '
        Me.LCIKVARHRRLead.Location = New System.Drawing.Point(0, 377)
        Me.LCIKVARHRRLead.Name = "LCIKVARHRRLead"
        Me.LCIKVARHRRLead.Size = New System.Drawing.Size(213, 24)
        Me.LCIKVARHRRLead.Text = "KVAR HR: R Lead"
        Me.LCIKVARHRRLead.TextSize = New System.Drawing.Size(96, 13)
        '
        'LCIKVARHRRLag
        '
        Me.LCIKVARHRRLag.Location = New System.Drawing.Point(0, 401)
        Me.LCIKVARHRRLag.Name = "LCIKVARHRRLag"
        Me.LCIKVARHRRLag.Size = New System.Drawing.Size(213, 24)
        Me.LCIKVARHRRLag.Text = "KVAR HR: R Lag"
        Me.LCIKVARHRRLag.TextSize = New System.Drawing.Size(96, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(321, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(10, 435)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(203, 24)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(203, 24)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(96, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(203, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(10, 48)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(50, 271)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(50, 20)
        Me.TextEdit1.TabIndex = 36
        Me.TextEdit1.Tag = "1,26"
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(339, 12)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Size = New System.Drawing.Size(117, 20)
        Me.TextEdit2.TabIndex = 56
        Me.TextEdit2.Tag = "8,164"
        '
        'TextEdit3
        '
        Me.TextEdit3.Location = New System.Drawing.Point(12, 295)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Size = New System.Drawing.Size(323, 20)
        Me.TextEdit3.TabIndex = 46
        Me.TextEdit3.Tag = "8,161"
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.TextEdit1
        Me.LayoutControlItem6.CustomizationFormText = "Freq:"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 259)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(92, 24)
        Me.LayoutControlItem6.Text = "Freq:"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.TextEdit3
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem39"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 283)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(327, 118)
        Me.LayoutControlItem7.Text = "LayoutControlItem39"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.TextEdit2
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem49"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(327, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(121, 401)
        Me.LayoutControlItem11.Text = "LayoutControlItem49"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 259)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(260, 11)
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'UCFwdReverseDemand
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GCForwardReverseDemand)
        Me.Name = "UCFwdReverseDemand"
        Me.Size = New System.Drawing.Size(321, 528)
        CType(Me.GCForwardReverseDemand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCForwardReverseDemand.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.txtFDmdKVARMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdKWMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdPFKVAMinMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFPFKVAmaxMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdIldMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFMdmVcompMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdKVARMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdKWMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdPFKVAMinMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFPFKVAmaxMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdIldMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdVcompMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdKVAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdKW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdPFKVAMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFPFKVAmax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdIld.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdVcomp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdVsMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdVsMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdVs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdVldMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdVldMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdVld.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdKVA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdKVAMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDmdKVAMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdVld.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdVldMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdVldMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDmdVs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDmdVsMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDmdVsMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdVcomp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdVcompMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdVcompMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdIld.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdIldMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdIldMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdPFKVAmax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdPFKVAmaxMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdPFKVAmaxMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdPFKVAmin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdPFKVAminMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdPFKVAminMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdKW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdKWMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdKWMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdKVAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdKVARMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdKVARMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdKVA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdKVAMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRDmdKVAMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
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
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
