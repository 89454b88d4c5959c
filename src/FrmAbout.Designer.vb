<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAbout
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdUpdates = New DevExpress.XtraEditors.SimpleButton()
        Me.CMBVersionInfo = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdUserControl = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblUpdates = New DevExpress.XtraEditors.LabelControl()
        Me.GrpActions = New System.Windows.Forms.GroupBox()
        Me.GrpActions.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(110, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "MJExplorer Version 6.2"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 31)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(197, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Fabrikam Power Ltd., Copyright (C) 2016"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(117, 163)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "Ok"
        '
        'CmdUpdates
        '
        Me.CmdUpdates.Location = New System.Drawing.Point(105, 72)
        Me.CmdUpdates.Name = "CmdUpdates"
        Me.CmdUpdates.Size = New System.Drawing.Size(75, 23)
        Me.CmdUpdates.TabIndex = 3
        Me.CmdUpdates.Text = "Updates"
        '
        'CMBVersionInfo
        '
        Me.CMBVersionInfo.Location = New System.Drawing.Point(105, 43)
        Me.CMBVersionInfo.Name = "CMBVersionInfo"
        Me.CMBVersionInfo.Size = New System.Drawing.Size(75, 23)
        Me.CMBVersionInfo.TabIndex = 4
        Me.CMBVersionInfo.Text = "Version Info"
        '
        'CmdUserControl
        '
        Me.CmdUserControl.Location = New System.Drawing.Point(105, 14)
        Me.CmdUserControl.Name = "CmdUserControl"
        Me.CmdUserControl.Size = New System.Drawing.Size(75, 23)
        Me.CmdUserControl.TabIndex = 5
        Me.CmdUserControl.Text = "User Guide"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(6, 19)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "User Guide:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(6, 48)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "Version Info:"
        '
        'lblUpdates
        '
        Me.lblUpdates.Location = New System.Drawing.Point(6, 77)
        Me.lblUpdates.Name = "lblUpdates"
        Me.lblUpdates.Size = New System.Drawing.Size(93, 13)
        Me.lblUpdates.TabIndex = 8
        Me.lblUpdates.Text = "Check for Updates:"
        '
        'GrpActions
        '
        Me.GrpActions.Controls.Add(Me.lblUpdates)
        Me.GrpActions.Controls.Add(Me.CmdUpdates)
        Me.GrpActions.Controls.Add(Me.LabelControl4)
        Me.GrpActions.Controls.Add(Me.CMBVersionInfo)
        Me.GrpActions.Controls.Add(Me.LabelControl3)
        Me.GrpActions.Controls.Add(Me.CmdUserControl)
        Me.GrpActions.Location = New System.Drawing.Point(12, 50)
        Me.GrpActions.Name = "GrpActions"
        Me.GrpActions.Size = New System.Drawing.Size(197, 107)
        Me.GrpActions.TabIndex = 9
        Me.GrpActions.TabStop = False
        '
        'FrmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(217, 193)
        Me.Controls.Add(Me.GrpActions)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmAbout"
        Me.Text = "About"
        Me.GrpActions.ResumeLayout(False)
        Me.GrpActions.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdUpdates As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CMBVersionInfo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdUserControl As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUpdates As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GrpActions As System.Windows.Forms.GroupBox
End Class
