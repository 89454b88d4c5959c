Imports DevExpress.XtraEditors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPasswords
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
        Me.GCPasswords = New DevExpress.XtraEditors.GroupControl()
        Me.lcPasswords = New DevExpress.XtraLayout.LayoutControl()
        Me.txtLevel2Pass = New DevExpress.XtraEditors.TextEdit()
        Me.txtLevel1Pass = New DevExpress.XtraEditors.TextEdit()
        Me.txtSystemPass = New DevExpress.XtraEditors.TextEdit()
        Me.CMBLevel2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMBLevel1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CMBSystem = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LCPassword = New DevExpress.XtraEditors.LabelControl()
        Me.LCOnOff = New DevExpress.XtraEditors.LabelControl()
        Me.cmdRead = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdWrite = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCISystemPass = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILevel1Pass = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCILevel2Pass = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.GCPasswords, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPasswords.SuspendLayout()
        CType(Me.lcPasswords, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lcPasswords.SuspendLayout()
        CType(Me.txtLevel2Pass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLevel1Pass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSystemPass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBLevel2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBLevel1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMBSystem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCISystemPass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILevel1Pass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCILevel2Pass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCPasswords
        '
        Me.GCPasswords.Controls.Add(Me.lcPasswords)
        Me.GCPasswords.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCPasswords.Location = New System.Drawing.Point(0, 0)
        Me.GCPasswords.Name = "GCPasswords"
        Me.GCPasswords.Size = New System.Drawing.Size(300, 472)
        Me.GCPasswords.TabIndex = 0
        Me.GCPasswords.Text = "Passwords"
        '
        'lcPasswords
        '
        Me.lcPasswords.Controls.Add(Me.txtLevel2Pass)
        Me.lcPasswords.Controls.Add(Me.txtLevel1Pass)
        Me.lcPasswords.Controls.Add(Me.txtSystemPass)
        Me.lcPasswords.Controls.Add(Me.CMBLevel2)
        Me.lcPasswords.Controls.Add(Me.CMBLevel1)
        Me.lcPasswords.Controls.Add(Me.CMBSystem)
        Me.lcPasswords.Controls.Add(Me.LCPassword)
        Me.lcPasswords.Controls.Add(Me.LCOnOff)
        Me.lcPasswords.Controls.Add(Me.cmdRead)
        Me.lcPasswords.Controls.Add(Me.cmdWrite)
        Me.lcPasswords.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lcPasswords.Location = New System.Drawing.Point(2, 20)
        Me.lcPasswords.Name = "lcPasswords"
        Me.lcPasswords.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(700, 302, 655, 350)
        Me.lcPasswords.Root = Me.LayoutControlGroup1
        Me.lcPasswords.Size = New System.Drawing.Size(296, 450)
        Me.lcPasswords.TabIndex = 0
        Me.lcPasswords.Text = "LayoutControl1"
        '
        'txtLevel2Pass
        '
        Me.txtLevel2Pass.Location = New System.Drawing.Point(132, 103)
        Me.txtLevel2Pass.Name = "txtLevel2Pass"
        Me.txtLevel2Pass.Size = New System.Drawing.Size(152, 20)
        Me.txtLevel2Pass.StyleController = Me.lcPasswords
        Me.txtLevel2Pass.TabIndex = 13
        Me.txtLevel2Pass.Tag = "11,198"
        '
        'txtLevel1Pass
        '
        Me.txtLevel1Pass.Location = New System.Drawing.Point(132, 79)
        Me.txtLevel1Pass.Name = "txtLevel1Pass"
        Me.txtLevel1Pass.Size = New System.Drawing.Size(152, 20)
        Me.txtLevel1Pass.StyleController = Me.lcPasswords
        Me.txtLevel1Pass.TabIndex = 12
        Me.txtLevel1Pass.Tag = "11,196"
        '
        'txtSystemPass
        '
        Me.txtSystemPass.Location = New System.Drawing.Point(132, 55)
        Me.txtSystemPass.Name = "txtSystemPass"
        Me.txtSystemPass.Size = New System.Drawing.Size(152, 20)
        Me.txtSystemPass.StyleController = Me.lcPasswords
        Me.txtSystemPass.TabIndex = 11
        Me.txtSystemPass.Tag = "11,194"
        '
        'CMBLevel2
        '
        Me.CMBLevel2.Location = New System.Drawing.Point(54, 103)
        Me.CMBLevel2.Name = "CMBLevel2"
        Me.CMBLevel2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBLevel2.Size = New System.Drawing.Size(74, 20)
        Me.CMBLevel2.StyleController = Me.lcPasswords
        Me.CMBLevel2.TabIndex = 10
        Me.CMBLevel2.Tag = "11,197"
        '
        'CMBLevel1
        '
        Me.CMBLevel1.Location = New System.Drawing.Point(54, 79)
        Me.CMBLevel1.Name = "CMBLevel1"
        Me.CMBLevel1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBLevel1.Size = New System.Drawing.Size(74, 20)
        Me.CMBLevel1.StyleController = Me.lcPasswords
        Me.CMBLevel1.TabIndex = 9
        Me.CMBLevel1.Tag = "11,195"
        '
        'CMBSystem
        '
        Me.CMBSystem.Location = New System.Drawing.Point(54, 55)
        Me.CMBSystem.Name = "CMBSystem"
        Me.CMBSystem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CMBSystem.Size = New System.Drawing.Size(74, 20)
        Me.CMBSystem.StyleController = Me.lcPasswords
        Me.CMBSystem.TabIndex = 8
        Me.CMBSystem.Tag = "11,193"
        '
        'LCPassword
        '
        Me.LCPassword.Location = New System.Drawing.Point(132, 38)
        Me.LCPassword.Name = "LCPassword"
        Me.LCPassword.Size = New System.Drawing.Size(46, 13)
        Me.LCPassword.StyleController = Me.lcPasswords
        Me.LCPassword.TabIndex = 7
        Me.LCPassword.Text = "Password"
        '
        'LCOnOff
        '
        Me.LCOnOff.Location = New System.Drawing.Point(71, 38)
        Me.LCOnOff.Name = "LCOnOff"
        Me.LCOnOff.Size = New System.Drawing.Size(35, 13)
        Me.LCOnOff.StyleController = Me.lcPasswords
        Me.LCOnOff.TabIndex = 6
        Me.LCOnOff.Text = "On/Off"
        '
        'cmdRead
        '
        Me.cmdRead.Enabled = False
        Me.cmdRead.Location = New System.Drawing.Point(109, 12)
        Me.cmdRead.Name = "cmdRead"
        Me.cmdRead.Size = New System.Drawing.Size(83, 22)
        Me.cmdRead.StyleController = Me.lcPasswords
        Me.cmdRead.TabIndex = 22
        Me.cmdRead.Tag = "11"
        Me.cmdRead.Text = "Read"
        '
        'cmdWrite
        '
        Me.cmdWrite.Enabled = False
        Me.cmdWrite.Location = New System.Drawing.Point(196, 12)
        Me.cmdWrite.Name = "cmdWrite"
        Me.cmdWrite.Size = New System.Drawing.Size(88, 22)
        Me.cmdWrite.StyleController = Me.lcPasswords
        Me.cmdWrite.TabIndex = 23
        Me.cmdWrite.Tag = "11"
        Me.cmdWrite.Text = "Write"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem4, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.LCISystemPass, Me.LCILevel1Pass, Me.LCILevel2Pass, Me.EmptySpaceItem2, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.EmptySpaceItem5, Me.LayoutControlItem5, Me.LayoutControlItem20, Me.EmptySpaceItem7})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(296, 450)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.LCOnOff
        Me.LayoutControlItem3.Location = New System.Drawing.Point(59, 26)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(39, 17)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.LCPassword
        Me.LayoutControlItem4.Location = New System.Drawing.Point(120, 26)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(50, 17)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 26)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(59, 17)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(170, 26)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(106, 17)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCISystemPass
        '
        Me.LCISystemPass.Control = Me.CMBSystem
        Me.LCISystemPass.Location = New System.Drawing.Point(0, 43)
        Me.LCISystemPass.Name = "LCISystemPass"
        Me.LCISystemPass.Size = New System.Drawing.Size(120, 24)
        Me.LCISystemPass.Text = "System:"
        Me.LCISystemPass.TextSize = New System.Drawing.Size(39, 13)
        '
        'LCILevel1Pass
        '
        Me.LCILevel1Pass.Control = Me.CMBLevel1
        Me.LCILevel1Pass.Location = New System.Drawing.Point(0, 67)
        Me.LCILevel1Pass.Name = "LCILevel1Pass"
        Me.LCILevel1Pass.Size = New System.Drawing.Size(120, 24)
        Me.LCILevel1Pass.Text = "Level 1:"
        Me.LCILevel1Pass.TextSize = New System.Drawing.Size(39, 13)
        '
        'LCILevel2Pass
        '
        Me.LCILevel2Pass.Control = Me.CMBLevel2
        Me.LCILevel2Pass.Location = New System.Drawing.Point(0, 91)
        Me.LCILevel2Pass.Name = "LCILevel2Pass"
        Me.LCILevel2Pass.Size = New System.Drawing.Size(120, 24)
        Me.LCILevel2Pass.Text = "Level 2:"
        Me.LCILevel2Pass.TextSize = New System.Drawing.Size(39, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 115)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(276, 315)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.txtSystemPass
        Me.LayoutControlItem8.Location = New System.Drawing.Point(120, 43)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(156, 24)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.txtLevel1Pass
        Me.LayoutControlItem9.Location = New System.Drawing.Point(120, 67)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(156, 24)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.txtLevel2Pass
        Me.LayoutControlItem10.Location = New System.Drawing.Point(120, 91)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(156, 24)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(98, 26)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(22, 17)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.cmdRead
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem19"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(97, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(87, 26)
        Me.LayoutControlItem5.Text = "LayoutControlItem19"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.cmdWrite
        Me.LayoutControlItem20.CustomizationFormText = "LayoutControlItem20"
        Me.LayoutControlItem20.Location = New System.Drawing.Point(184, 0)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(92, 26)
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextVisible = False
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(97, 26)
        Me.EmptySpaceItem7.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'ucPasswords
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GCPasswords)
        Me.Name = "ucPasswords"
        Me.Size = New System.Drawing.Size(300, 472)
        CType(Me.GCPasswords, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPasswords.ResumeLayout(False)
        CType(Me.lcPasswords, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lcPasswords.ResumeLayout(False)
        CType(Me.txtLevel2Pass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLevel1Pass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSystemPass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBLevel2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBLevel1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMBSystem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCISystemPass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILevel1Pass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCILevel2Pass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCPasswords As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lcPasswords As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCPassword As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LCOnOff As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents txtLevel2Pass As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLevel1Pass As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSystemPass As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CMBLevel2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMBLevel1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CMBSystem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LCISystemPass As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILevel1Pass As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCILevel2Pass As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents cmdRead As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdWrite As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
End Class
