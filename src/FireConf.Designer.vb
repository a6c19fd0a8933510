<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.Runtime.InteropServices.ProgId("LorraBex38_0.FireConf")> Public Class FireConf
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ChkFireActive As System.Windows.Forms.CheckBox
    Friend WithEvents TxtElev As System.Windows.Forms.TextBox
    Friend WithEvents ChkDrainCredit As System.Windows.Forms.CheckBox
    Friend WithEvents ChkInsulCredit As System.Windows.Forms.CheckBox
    Friend WithEvents ChkRefrigTank As System.Windows.Forms.CheckBox
    Friend WithEvents ChkSprayCredit As System.Windows.Forms.CheckBox
    Friend WithEvents ChkPorttank As System.Windows.Forms.CheckBox
    Friend WithEvents TxtEnvFactor As System.Windows.Forms.TextBox
    Friend WithEvents TxtDesignP As System.Windows.Forms.TextBox
    Friend WithEvents cbodesignPuom As System.Windows.Forms.ComboBox
    Friend WithEvents LblEnvValue As System.Windows.Forms.Label
    Friend WithEvents LblAllCredit As System.Windows.Forms.Label
    Friend WithEvents LblDesignP As System.Windows.Forms.Label
    Friend WithEvents LblnfpaAI2000 As System.Windows.Forms.Label
    Friend WithEvents LblNFPA30 As System.Windows.Forms.Label
    Friend WithEvents LblSprayCredit As System.Windows.Forms.Label
    Friend WithEvents FrmFireParams As System.Windows.Forms.GroupBox
    Friend WithEvents cboFireStd As System.Windows.Forms.ComboBox
    Friend WithEvents CboElevuom As System.Windows.Forms.ComboBox
    Friend WithEvents lblFireStd As System.Windows.Forms.Label
    Friend WithEvents LblElev As System.Windows.Forms.Label
    Friend WithEvents Frame1 As System.Windows.Forms.Panel
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame1 = New System.Windows.Forms.Panel
        Me.ChkFireActive = New System.Windows.Forms.CheckBox
        Me.TxtElev = New System.Windows.Forms.TextBox
        Me.FrmFireParams = New System.Windows.Forms.GroupBox
        Me.ChkDrainCredit = New System.Windows.Forms.CheckBox
        Me.ChkInsulCredit = New System.Windows.Forms.CheckBox
        Me.ChkRefrigTank = New System.Windows.Forms.CheckBox
        Me.ChkSprayCredit = New System.Windows.Forms.CheckBox
        Me.ChkPorttank = New System.Windows.Forms.CheckBox
        Me.TxtEnvFactor = New System.Windows.Forms.TextBox
        Me.TxtDesignP = New System.Windows.Forms.TextBox
        Me.cbodesignPuom = New System.Windows.Forms.ComboBox
        Me.LblEnvValue = New System.Windows.Forms.Label
        Me.LblAllCredit = New System.Windows.Forms.Label
        Me.LblDesignP = New System.Windows.Forms.Label
        Me.LblnfpaAI2000 = New System.Windows.Forms.Label
        Me.LblNFPA30 = New System.Windows.Forms.Label
        Me.LblSprayCredit = New System.Windows.Forms.Label
        Me.cboFireStd = New System.Windows.Forms.ComboBox
        Me.CboElevuom = New System.Windows.Forms.ComboBox
        Me.lblFireStd = New System.Windows.Forms.Label
        Me.LblElev = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        Me.FrmFireParams.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.ChkFireActive)
        Me.Frame1.Controls.Add(Me.TxtElev)
        Me.Frame1.Controls.Add(Me.FrmFireParams)
        Me.Frame1.Controls.Add(Me.cboFireStd)
        Me.Frame1.Controls.Add(Me.CboElevuom)
        Me.Frame1.Controls.Add(Me.lblFireStd)
        Me.Frame1.Controls.Add(Me.LblElev)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(0, 11)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(416, 282)
        Me.Frame1.TabIndex = 0
        '
        'ChkFireActive
        '
        Me.ChkFireActive.BackColor = System.Drawing.SystemColors.Control
        Me.ChkFireActive.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkFireActive.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkFireActive.Location = New System.Drawing.Point(19, 35)
        Me.ChkFireActive.Name = "ChkFireActive"
        Me.ChkFireActive.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkFireActive.Size = New System.Drawing.Size(89, 17)
        Me.ChkFireActive.TabIndex = 21
        Me.ChkFireActive.Text = "Fire active"
        Me.ChkFireActive.UseVisualStyleBackColor = False
        '
        'TxtElev
        '
        Me.TxtElev.AcceptsReturn = True
        Me.TxtElev.BackColor = System.Drawing.SystemColors.Window
        Me.TxtElev.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtElev.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtElev.Location = New System.Drawing.Point(205, 62)
        Me.TxtElev.MaxLength = 0
        Me.TxtElev.Name = "TxtElev"
        Me.TxtElev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtElev.Size = New System.Drawing.Size(79, 20)
        Me.TxtElev.TabIndex = 20
        '
        'FrmFireParams
        '
        Me.FrmFireParams.BackColor = System.Drawing.SystemColors.Control
        Me.FrmFireParams.Controls.Add(Me.ChkDrainCredit)
        Me.FrmFireParams.Controls.Add(Me.ChkInsulCredit)
        Me.FrmFireParams.Controls.Add(Me.ChkRefrigTank)
        Me.FrmFireParams.Controls.Add(Me.ChkSprayCredit)
        Me.FrmFireParams.Controls.Add(Me.ChkPorttank)
        Me.FrmFireParams.Controls.Add(Me.TxtEnvFactor)
        Me.FrmFireParams.Controls.Add(Me.TxtDesignP)
        Me.FrmFireParams.Controls.Add(Me.cbodesignPuom)
        Me.FrmFireParams.Controls.Add(Me.LblEnvValue)
        Me.FrmFireParams.Controls.Add(Me.LblAllCredit)
        Me.FrmFireParams.Controls.Add(Me.LblDesignP)
        Me.FrmFireParams.Controls.Add(Me.LblnfpaAI2000)
        Me.FrmFireParams.Controls.Add(Me.LblNFPA30)
        Me.FrmFireParams.Controls.Add(Me.LblSprayCredit)
        Me.FrmFireParams.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrmFireParams.Location = New System.Drawing.Point(8, 88)
        Me.FrmFireParams.Name = "FrmFireParams"
        Me.FrmFireParams.Padding = New System.Windows.Forms.Padding(0)
        Me.FrmFireParams.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrmFireParams.Size = New System.Drawing.Size(397, 185)
        Me.FrmFireParams.TabIndex = 3
        Me.FrmFireParams.TabStop = False
        Me.FrmFireParams.Text = "Fire Credits"
        '
        'ChkDrainCredit
        '
        Me.ChkDrainCredit.BackColor = System.Drawing.SystemColors.Control
        Me.ChkDrainCredit.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkDrainCredit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkDrainCredit.Location = New System.Drawing.Point(227, 68)
        Me.ChkDrainCredit.Name = "ChkDrainCredit"
        Me.ChkDrainCredit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkDrainCredit.Size = New System.Drawing.Size(145, 17)
        Me.ChkDrainCredit.TabIndex = 8
        Me.ChkDrainCredit.Text = "Drainage credit"
        Me.ChkDrainCredit.UseVisualStyleBackColor = False
        '
        'ChkInsulCredit
        '
        Me.ChkInsulCredit.BackColor = System.Drawing.SystemColors.Control
        Me.ChkInsulCredit.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkInsulCredit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkInsulCredit.Location = New System.Drawing.Point(227, 48)
        Me.ChkInsulCredit.Name = "ChkInsulCredit"
        Me.ChkInsulCredit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkInsulCredit.Size = New System.Drawing.Size(145, 17)
        Me.ChkInsulCredit.TabIndex = 7
        Me.ChkInsulCredit.Text = "Insulation credit"
        Me.ChkInsulCredit.UseVisualStyleBackColor = False
        '
        'ChkRefrigTank
        '
        Me.ChkRefrigTank.BackColor = System.Drawing.SystemColors.Control
        Me.ChkRefrigTank.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkRefrigTank.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkRefrigTank.Location = New System.Drawing.Point(16, 128)
        Me.ChkRefrigTank.Name = "ChkRefrigTank"
        Me.ChkRefrigTank.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkRefrigTank.Size = New System.Drawing.Size(145, 17)
        Me.ChkRefrigTank.TabIndex = 6
        Me.ChkRefrigTank.Text = "Refrigerated tank?"
        Me.ChkRefrigTank.UseVisualStyleBackColor = False
        '
        'ChkSprayCredit
        '
        Me.ChkSprayCredit.BackColor = System.Drawing.SystemColors.Control
        Me.ChkSprayCredit.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkSprayCredit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkSprayCredit.Location = New System.Drawing.Point(16, 71)
        Me.ChkSprayCredit.Name = "ChkSprayCredit"
        Me.ChkSprayCredit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkSprayCredit.Size = New System.Drawing.Size(145, 17)
        Me.ChkSprayCredit.TabIndex = 5
        Me.ChkSprayCredit.Text = "Water spray credit"
        Me.ChkSprayCredit.UseVisualStyleBackColor = False
        '
        'ChkPorttank
        '
        Me.ChkPorttank.BackColor = System.Drawing.SystemColors.Control
        Me.ChkPorttank.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkPorttank.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkPorttank.Location = New System.Drawing.Point(16, 48)
        Me.ChkPorttank.Name = "ChkPorttank"
        Me.ChkPorttank.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkPorttank.Size = New System.Drawing.Size(145, 17)
        Me.ChkPorttank.TabIndex = 4
        Me.ChkPorttank.Text = "Portable tank"
        Me.ChkPorttank.UseVisualStyleBackColor = False
        '
        'TxtEnvFactor
        '
        Me.TxtEnvFactor.AcceptsReturn = True
        Me.TxtEnvFactor.BackColor = System.Drawing.SystemColors.Window
        Me.TxtEnvFactor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtEnvFactor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtEnvFactor.Location = New System.Drawing.Point(331, 90)
        Me.TxtEnvFactor.MaxLength = 0
        Me.TxtEnvFactor.Name = "TxtEnvFactor"
        Me.TxtEnvFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtEnvFactor.Size = New System.Drawing.Size(62, 20)
        Me.TxtEnvFactor.TabIndex = 17
        '
        'TxtDesignP
        '
        Me.TxtDesignP.AcceptsReturn = True
        Me.TxtDesignP.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDesignP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtDesignP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtDesignP.Location = New System.Drawing.Point(110, 152)
        Me.TxtDesignP.MaxLength = 0
        Me.TxtDesignP.Name = "TxtDesignP"
        Me.TxtDesignP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDesignP.Size = New System.Drawing.Size(91, 20)
        Me.TxtDesignP.TabIndex = 13
        '
        'cbodesignPuom
        '
        Me.cbodesignPuom.BackColor = System.Drawing.SystemColors.Window
        Me.cbodesignPuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbodesignPuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbodesignPuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbodesignPuom.Location = New System.Drawing.Point(207, 152)
        Me.cbodesignPuom.Name = "cbodesignPuom"
        Me.cbodesignPuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbodesignPuom.Size = New System.Drawing.Size(94, 21)
        Me.cbodesignPuom.TabIndex = 14
        '
        'LblEnvValue
        '
        Me.LblEnvValue.BackColor = System.Drawing.SystemColors.Control
        Me.LblEnvValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblEnvValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblEnvValue.Location = New System.Drawing.Point(213, 93)
        Me.LblEnvValue.Name = "LblEnvValue"
        Me.LblEnvValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblEnvValue.Size = New System.Drawing.Size(112, 17)
        Me.LblEnvValue.TabIndex = 16
        Me.LblEnvValue.Text = "Environmental factor"
        '
        'LblAllCredit
        '
        Me.LblAllCredit.BackColor = System.Drawing.SystemColors.Control
        Me.LblAllCredit.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblAllCredit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAllCredit.Location = New System.Drawing.Point(224, 24)
        Me.LblAllCredit.Name = "LblAllCredit"
        Me.LblAllCredit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblAllCredit.Size = New System.Drawing.Size(97, 17)
        Me.LblAllCredit.TabIndex = 15
        Me.LblAllCredit.Text = "All Standards"
        '
        'LblDesignP
        '
        Me.LblDesignP.BackColor = System.Drawing.SystemColors.Control
        Me.LblDesignP.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblDesignP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblDesignP.Location = New System.Drawing.Point(9, 152)
        Me.LblDesignP.Name = "LblDesignP"
        Me.LblDesignP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblDesignP.Size = New System.Drawing.Size(89, 17)
        Me.LblDesignP.TabIndex = 12
        Me.LblDesignP.Text = "Design pressure"
        '
        'LblnfpaAI2000
        '
        Me.LblnfpaAI2000.BackColor = System.Drawing.SystemColors.Control
        Me.LblnfpaAI2000.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblnfpaAI2000.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblnfpaAI2000.Location = New System.Drawing.Point(8, 104)
        Me.LblnfpaAI2000.Name = "LblnfpaAI2000"
        Me.LblnfpaAI2000.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblnfpaAI2000.Size = New System.Drawing.Size(137, 17)
        Me.LblnfpaAI2000.TabIndex = 11
        Me.LblnfpaAI2000.Text = "NFPA-30 and API-2000"
        '
        'LblNFPA30
        '
        Me.LblNFPA30.BackColor = System.Drawing.SystemColors.Control
        Me.LblNFPA30.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblNFPA30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNFPA30.Location = New System.Drawing.Point(8, 24)
        Me.LblNFPA30.Name = "LblNFPA30"
        Me.LblNFPA30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblNFPA30.Size = New System.Drawing.Size(57, 17)
        Me.LblNFPA30.TabIndex = 10
        Me.LblNFPA30.Text = "NFPA-30:"
        '
        'LblSprayCredit
        '
        Me.LblSprayCredit.BackColor = System.Drawing.SystemColors.Control
        Me.LblSprayCredit.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblSprayCredit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblSprayCredit.Location = New System.Drawing.Point(8, 64)
        Me.LblSprayCredit.Name = "LblSprayCredit"
        Me.LblSprayCredit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblSprayCredit.Size = New System.Drawing.Size(97, 17)
        Me.LblSprayCredit.TabIndex = 9
        '
        'cboFireStd
        '
        Me.cboFireStd.BackColor = System.Drawing.SystemColors.Window
        Me.cboFireStd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboFireStd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFireStd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboFireStd.Location = New System.Drawing.Point(91, 8)
        Me.cboFireStd.Name = "cboFireStd"
        Me.cboFireStd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboFireStd.Size = New System.Drawing.Size(89, 21)
        Me.cboFireStd.TabIndex = 19
        '
        'CboElevuom
        '
        Me.CboElevuom.BackColor = System.Drawing.SystemColors.Window
        Me.CboElevuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.CboElevuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboElevuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CboElevuom.Location = New System.Drawing.Point(290, 61)
        Me.CboElevuom.Name = "CboElevuom"
        Me.CboElevuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CboElevuom.Size = New System.Drawing.Size(95, 21)
        Me.CboElevuom.TabIndex = 2
        '
        'lblFireStd
        '
        Me.lblFireStd.BackColor = System.Drawing.SystemColors.Control
        Me.lblFireStd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFireStd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFireStd.Location = New System.Drawing.Point(16, 11)
        Me.lblFireStd.Name = "lblFireStd"
        Me.lblFireStd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFireStd.Size = New System.Drawing.Size(69, 18)
        Me.lblFireStd.TabIndex = 18
        Me.lblFireStd.Text = "Fire standard"
        '
        'LblElev
        '
        Me.LblElev.BackColor = System.Drawing.SystemColors.Control
        Me.LblElev.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblElev.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblElev.Location = New System.Drawing.Point(16, 62)
        Me.LblElev.Name = "LblElev"
        Me.LblElev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblElev.Size = New System.Drawing.Size(164, 17)
        Me.LblElev.TabIndex = 1
        Me.LblElev.Text = "Elevation above source of flame"
        '
        'FireConf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Controls.Add(Me.Frame1)
        Me.Name = "FireConf"
        Me.Size = New System.Drawing.Size(423, 301)
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.FrmFireParams.ResumeLayout(False)
        Me.FrmFireParams.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
