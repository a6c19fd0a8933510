Partial Class Flash2Conf
	Inherits DynamicsShared.UserControlBase
	
	
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart4()
		Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Me.Button6.Location = New System.Drawing.Point(240, 120)
		Me.Button6.Name = "Button6"
		Me.Button6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button6.Size = New System.Drawing.Size(57, 21)
		Me.Button6.TabIndex = 18
		Me.Button6.Text = "Edit"
		Me.Button6.UseVisualStyleBackColor = False
		Me.Label61.BackColor = System.Drawing.SystemColors.Control
		Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label61.Location = New System.Drawing.Point(8, 123)
		Me.Label61.Name = "Label61"
		Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label61.Size = New System.Drawing.Size(153, 16)
		Me.Label61.TabIndex = 28
		Me.Label61.Text = "Number of user reactions IDs:"
		Me.CheckBox11.BackColor = System.Drawing.SystemColors.Control
		Me.CheckBox11.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox11.Location = New System.Drawing.Point(12, 12)
		Me.CheckBox11.Name = "CheckBox11"
		Me.CheckBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox11.Size = New System.Drawing.Size(134, 21)
		Me.CheckBox11.TabIndex = 16
		Me.CheckBox11.Text = "Disable reactions"
		Me.CheckBox11.UseVisualStyleBackColor = False
		Me.GroupBox20.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox20.Controls.Add(Me.UltraGrid3)
		Me.GroupBox20.Controls.Add(Me.ComboBox52)
		Me.GroupBox20.Controls.Add(Me.Label62)
		Me.GroupBox20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox20.Location = New System.Drawing.Point(8, 194)
		Me.GroupBox20.Name = "GroupBox20"
		Me.GroupBox20.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox20.Size = New System.Drawing.Size(474, 172)
		Me.GroupBox20.TabIndex = 10
		Me.GroupBox20.TabStop = False
		Me.GroupBox20.Text = "Define activity"
		Appearance12.BackColor = System.Drawing.SystemColors.Window
		Appearance12.BorderColor = System.Drawing.SystemColors.InactiveCaption
		Me.UltraGrid3.DisplayLayout.Appearance = Appearance12
		Me.UltraGrid3.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
		Me.UltraGrid3.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
		Appearance13.BackColor = System.Drawing.SystemColors.ActiveBorder
		Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
		Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Appearance13.BorderColor = System.Drawing.SystemColors.Window
		Me.UltraGrid3.DisplayLayout.GroupByBox.Appearance = Appearance13
		Appearance31.ForeColor = System.Drawing.SystemColors.GrayText
		Me.UltraGrid3.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance31
		Me.UltraGrid3.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
		Appearance14.BackColor = System.Drawing.SystemColors.ControlLightLight
		Appearance14.BackColor2 = System.Drawing.SystemColors.Control
		Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
		Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
		Me.UltraGrid3.DisplayLayout.GroupByBox.PromptAppearance = Appearance14
		Me.UltraGrid3.DisplayLayout.MaxColScrollRegions = 1
		Me.UltraGrid3.DisplayLayout.MaxRowScrollRegions = 1
		Appearance38.BackColor = System.Drawing.SystemColors.Window
		Appearance38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.UltraGrid3.DisplayLayout.Override.ActiveCellAppearance = Appearance38
		Appearance28.BackColor = System.Drawing.SystemColors.Highlight
		Appearance28.ForeColor = System.Drawing.SystemColors.HighlightText
		Me.UltraGrid3.DisplayLayout.Override.ActiveRowAppearance = Appearance28
		Me.UltraGrid3.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
		Me.UltraGrid3.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
		Appearance30.BackColor = System.Drawing.SystemColors.Window
		Me.UltraGrid3.DisplayLayout.Override.CardAreaAppearance = Appearance30
		Appearance32.BorderColor = System.Drawing.Color.Silver
		Appearance32.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
		Me.UltraGrid3.DisplayLayout.Override.CellAppearance = Appearance32
		Me.UltraGrid3.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
		Me.UltraGrid3.DisplayLayout.Override.CellPadding = 0
		Appearance34.BackColor = System.Drawing.SystemColors.Control
		Appearance34.BackColor2 = System.Drawing.SystemColors.ControlDark
		Appearance34.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
		Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
		Appearance34.BorderColor = System.Drawing.SystemColors.Window
		Me.UltraGrid3.DisplayLayout.Override.GroupByRowAppearance = Appearance34
		Appearance37.TextHAlignAsString = "Left"
		Me.UltraGrid3.DisplayLayout.Override.HeaderAppearance = Appearance37
		Me.UltraGrid3.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
		Me.UltraGrid3.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
		Appearance33.BackColor = System.Drawing.SystemColors.Window
		Appearance33.BorderColor = System.Drawing.Color.Silver
		Me.UltraGrid3.DisplayLayout.Override.RowAppearance = Appearance33
		Me.UltraGrid3.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
		Appearance29.BackColor = System.Drawing.SystemColors.ControlLight
		Me.UltraGrid3.DisplayLayout.Override.TemplateAddRowAppearance = Appearance29
		Me.UltraGrid3.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
		Me.UltraGrid3.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
		Me.UltraGrid3.Location = New System.Drawing.Point(10, 49)
		Me.UltraGrid3.Name = "UltraGrid3"
		Me.UltraGrid3.Size = New System.Drawing.Size(260, 100)
		Me.UltraGrid3.TabIndex = 16
		Me.UltraGrid3.Text = "UltraGrid2"
		Me.ComboBox52.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox52.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox52.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox52.Location = New System.Drawing.Point(130, 19)
		Me.ComboBox52.Name = "ComboBox52"
		Me.ComboBox52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox52.Size = New System.Drawing.Size(89, 21)
		Me.ComboBox52.TabIndex = 11
		Me.ComboBox52.Text = "Combo1"
		Me.Label62.BackColor = System.Drawing.SystemColors.Control
		Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label62.Location = New System.Drawing.Point(8, 22)
		Me.Label62.Name = "Label62"
		Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label62.Size = New System.Drawing.Size(130, 17)
		Me.Label62.TabIndex = 15
		Me.Label62.Text = "Selected reaction set:"
		Me.Button7.BackColor = System.Drawing.SystemColors.Control
		Me.Button7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button7.Location = New System.Drawing.Point(152, 12)
		Me.Button7.Name = "Button7"
		Me.Button7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button7.Size = New System.Drawing.Size(97, 21)
		Me.Button7.TabIndex = 9
		Me.Button7.Text = "New reaction set"
		Me.Button7.UseVisualStyleBackColor = False
		Me.Button8.BackColor = System.Drawing.SystemColors.Control
		Me.Button8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button8.Location = New System.Drawing.Point(300, 12)
		Me.Button8.Name = "Button8"
		Me.Button8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button8.Size = New System.Drawing.Size(97, 21)
		Me.Button8.TabIndex = 3
		Me.Button8.Text = "Edit reaction set"
		Me.Button8.UseVisualStyleBackColor = False
		Me.TabPage11.Controls.Add(Me.FireConf2)
		Me.TabPage11.Location = New System.Drawing.Point(4, 22)
		Me.TabPage11.Name = "TabPage11"
		Me.TabPage11.Size = New System.Drawing.Size(509, 386)
		Me.TabPage11.TabIndex = 6
		Me.TabPage11.Text = "Fire"
		Me.FireConf2.ControlContext = Nothing
		Me.FireConf2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FireConf2.Location = New System.Drawing.Point(3, 3)
		Me.FireConf2.Name = "FireConf2"
		Me.FireConf2.OCXhWnd = 0
		Me.FireConf2.Size = New System.Drawing.Size(408, 367)
		Me.FireConf2.TabIndex = 0
		Me.FireConf2.VBUtils = Nothing
		Me._SSTabrcstrconfig_TabPage1.Controls.Add(Me.frmCatOpt)
		Me._SSTabrcstrconfig_TabPage1.Controls.Add(Me.Frmcatdim)
		Me._SSTabrcstrconfig_TabPage1.Controls.Add(Me.Frmcatalyst)
		Me._SSTabrcstrconfig_TabPage1.Location = New System.Drawing.Point(4, 22)
		Me._SSTabrcstrconfig_TabPage1.Name = "_SSTabrcstrconfig_TabPage1"
		Me._SSTabrcstrconfig_TabPage1.Size = New System.Drawing.Size(497, 386)
		Me._SSTabrcstrconfig_TabPage1.TabIndex = 1
		Me._SSTabrcstrconfig_TabPage1.Text = "Catalyst"
		Me.frmCatOpt.BackColor = System.Drawing.SystemColors.Control
		Me.frmCatOpt.Controls.Add(Me.chkcat)
		Me.frmCatOpt.Controls.Add(Me.chkIgnoreCatVol)
		Me.frmCatOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmCatOpt.Location = New System.Drawing.Point(2, 16)
		Me.frmCatOpt.Name = "frmCatOpt"
		Me.frmCatOpt.Padding = New System.Windows.Forms.Padding(0)
		Me.frmCatOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmCatOpt.Size = New System.Drawing.Size(472, 67)
		Me.frmCatOpt.TabIndex = 103
		Me.frmCatOpt.TabStop = False
		Me.frmCatOpt.Text = "Catalyst options"
		Me.chkcat.BackColor = System.Drawing.SystemColors.Control
		Me.chkcat.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkcat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkcat.Location = New System.Drawing.Point(8, 17)
		Me.chkcat.Name = "chkcat"
		Me.chkcat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkcat.Size = New System.Drawing.Size(189, 25)
		Me.chkcat.TabIndex = 8
		Me.chkcat.Text = "Model catalyst deactivation"
		Me.chkcat.UseVisualStyleBackColor = False
		Me.chkIgnoreCatVol.BackColor = System.Drawing.SystemColors.Control
		Me.chkIgnoreCatVol.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkIgnoreCatVol.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkIgnoreCatVol.Location = New System.Drawing.Point(8, 38)
		Me.chkIgnoreCatVol.Name = "chkIgnoreCatVol"
		Me.chkIgnoreCatVol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkIgnoreCatVol.Size = New System.Drawing.Size(329, 26)
		Me.chkIgnoreCatVol.TabIndex = 7
		Me.chkIgnoreCatVol.Text = "Ignore catalyst volume in rate calculations"
		Me.chkIgnoreCatVol.UseVisualStyleBackColor = False
		Me.Frmcatdim.BackColor = System.Drawing.SystemColors.Control
		Me.Frmcatdim.Controls.Add(Me.txtdeaconst)
		Me.Frmcatdim.Controls.Add(Me.txtconstk1)
		Me.Frmcatdim.Controls.Add(Me.txtconstk2)
		Me.Frmcatdim.Controls.Add(Me.txtconstk3)
		Me.Frmcatdim.Controls.Add(Me.txtconstk4)
		Me.Frmcatdim.Controls.Add(Me.txtconstn)
		Me.Frmcatdim.Controls.Add(Me.cboCatalyst)
		Me.Frmcatdim.Controls.Add(Me.lbldeaconst)
		Me.Frmcatdim.Controls.Add(Me.lblconstk1)
		Me.Frmcatdim.Controls.Add(Me.lblconstk2)
		Me.Frmcatdim.Controls.Add(Me.lblconstk3)
		Me.Frmcatdim.Controls.Add(Me.lblconstk4)
		Me.Frmcatdim.Controls.Add(Me.lblconstn)
		Me.Frmcatdim.Controls.Add(Me.lblcatalyst)
		Me.Frmcatdim.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmcatdim.Location = New System.Drawing.Point(2, 162)
		Me.Frmcatdim.Name = "Frmcatdim"
		Me.Frmcatdim.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmcatdim.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmcatdim.Size = New System.Drawing.Size(472, 189)
		Me.Frmcatdim.TabIndex = 104
		Me.Frmcatdim.TabStop = False
		Me.Frmcatdim.Text = "Catalyst Deactivation Settings"
		Me.txtdeaconst.AcceptsReturn = True
		Me.txtdeaconst.BackColor = System.Drawing.SystemColors.Window
		Me.txtdeaconst.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtdeaconst.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtdeaconst.Location = New System.Drawing.Point(289, 41)
		Me.txtdeaconst.MaxLength = 0
		Me.txtdeaconst.Name = "txtdeaconst"
		Me.txtdeaconst.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtdeaconst.Size = New System.Drawing.Size(134, 20)
		Me.txtdeaconst.TabIndex = 94
		Me.txtconstk1.AcceptsReturn = True
		Me.txtconstk1.BackColor = System.Drawing.SystemColors.Window
		Me.txtconstk1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtconstk1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtconstk1.Location = New System.Drawing.Point(289, 65)
		Me.txtconstk1.MaxLength = 0
		Me.txtconstk1.Name = "txtconstk1"
		Me.txtconstk1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtconstk1.Size = New System.Drawing.Size(134, 20)
		Me.txtconstk1.TabIndex = 93
		Me.txtconstk2.AcceptsReturn = True
		Me.txtconstk2.BackColor = System.Drawing.SystemColors.Window
		Me.txtconstk2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtconstk2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtconstk2.Location = New System.Drawing.Point(289, 89)
		Me.txtconstk2.MaxLength = 0
		Me.txtconstk2.Name = "txtconstk2"
		Me.txtconstk2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtconstk2.Size = New System.Drawing.Size(134, 20)
		Me.txtconstk2.TabIndex = 92
		Me.txtconstk3.AcceptsReturn = True
		Me.txtconstk3.BackColor = System.Drawing.SystemColors.Window
		Me.txtconstk3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtconstk3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtconstk3.Location = New System.Drawing.Point(289, 113)
		Me.txtconstk3.MaxLength = 0
		Me.txtconstk3.Name = "txtconstk3"
		Me.txtconstk3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtconstk3.Size = New System.Drawing.Size(134, 20)
		Me.txtconstk3.TabIndex = 91
		Me.txtconstk4.AcceptsReturn = True
		Me.txtconstk4.BackColor = System.Drawing.SystemColors.Window
		Me.txtconstk4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtconstk4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtconstk4.Location = New System.Drawing.Point(289, 137)
		Me.txtconstk4.MaxLength = 0
		Me.txtconstk4.Name = "txtconstk4"
		Me.txtconstk4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtconstk4.Size = New System.Drawing.Size(134, 20)
		Me.txtconstk4.TabIndex = 90
		Me.txtconstn.AcceptsReturn = True
		Me.txtconstn.BackColor = System.Drawing.SystemColors.Window
		Me.txtconstn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtconstn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtconstn.Location = New System.Drawing.Point(289, 161)
		Me.txtconstn.MaxLength = 0
		Me.txtconstn.Name = "txtconstn"
		Me.txtconstn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtconstn.Size = New System.Drawing.Size(134, 20)
		Me.txtconstn.TabIndex = 89
		Me.cboCatalyst.BackColor = System.Drawing.SystemColors.Window
		Me.cboCatalyst.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboCatalyst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboCatalyst.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboCatalyst.Location = New System.Drawing.Point(289, 16)
		Me.cboCatalyst.Name = "cboCatalyst"
		Me.cboCatalyst.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboCatalyst.Size = New System.Drawing.Size(134, 21)
		Me.cboCatalyst.TabIndex = 88
		Me.lbldeaconst.BackColor = System.Drawing.SystemColors.Control
		Me.lbldeaconst.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbldeaconst.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbldeaconst.Location = New System.Drawing.Point(12, 44)
		Me.lbldeaconst.Name = "lbldeaconst"
		Me.lbldeaconst.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbldeaconst.Size = New System.Drawing.Size(249, 17)
		Me.lbldeaconst.TabIndex = 101
		Me.lbldeaconst.Text = "Catalyst deactivation constant:"
		Me.lblconstk1.BackColor = System.Drawing.SystemColors.Control
		Me.lblconstk1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblconstk1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblconstk1.Location = New System.Drawing.Point(12, 68)
		Me.lblconstk1.Name = "lblconstk1"
		Me.lblconstk1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblconstk1.Size = New System.Drawing.Size(249, 17)
		Me.lblconstk1.TabIndex = 100
		Me.lblconstk1.Text = "Catalyst first deactivation parameter, K1:"
		Me.lblconstk2.BackColor = System.Drawing.SystemColors.Control
		Me.lblconstk2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblconstk2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblconstk2.Location = New System.Drawing.Point(12, 91)
		Me.lblconstk2.Name = "lblconstk2"
		Me.lblconstk2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblconstk2.Size = New System.Drawing.Size(260, 17)
		Me.lblconstk2.TabIndex = 99
		Me.lblconstk2.Text = "Catalyst second deactivation parameter, K2:"
		Me.lblconstk3.BackColor = System.Drawing.SystemColors.Control
		Me.lblconstk3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblconstk3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblconstk3.Location = New System.Drawing.Point(12, 115)
		Me.lblconstk3.Name = "lblconstk3"
		Me.lblconstk3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblconstk3.Size = New System.Drawing.Size(260, 17)
		Me.lblconstk3.TabIndex = 98
		Me.lblconstk3.Text = "Catalyst third deactivation parameter, K3:"
		Me.lblconstk4.BackColor = System.Drawing.SystemColors.Control
		Me.lblconstk4.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblconstk4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblconstk4.Location = New System.Drawing.Point(12, 138)
		Me.lblconstk4.Name = "lblconstk4"
		Me.lblconstk4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblconstk4.Size = New System.Drawing.Size(249, 17)
		Me.lblconstk4.TabIndex = 97
		Me.lblconstk4.Text = "Catalyst fourth deactivation parameter, K4:"
		Me.lblconstn.BackColor = System.Drawing.SystemColors.Control
		Me.lblconstn.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblconstn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblconstn.Location = New System.Drawing.Point(12, 163)
		Me.lblconstn.Name = "lblconstn"
		Me.lblconstn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblconstn.Size = New System.Drawing.Size(249, 17)
		Me.lblconstn.TabIndex = 96
		Me.lblconstn.Text = "Catalyst deactivation exponent, n:"
		Me.lblcatalyst.BackColor = System.Drawing.SystemColors.Control
		Me.lblcatalyst.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcatalyst.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcatalyst.Location = New System.Drawing.Point(12, 22)
		Me.lblcatalyst.Name = "lblcatalyst"
		Me.lblcatalyst.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcatalyst.Size = New System.Drawing.Size(249, 17)
		Me.lblcatalyst.TabIndex = 95
		Me.lblcatalyst.Text = "Method of calculating catalyst deactivation:"
		Me.Frmcatalyst.BackColor = System.Drawing.SystemColors.Control
		Me.Frmcatalyst.Controls.Add(Me.txtCatDens)
		Me.Frmcatalyst.Controls.Add(Me.txtBedVoidage)
		Me.Frmcatalyst.Controls.Add(Me.cboDensUOM)
		Me.Frmcatalyst.Controls.Add(Me.lblCatsDens)
		Me.Frmcatalyst.Controls.Add(Me.lblBedVoidage)
		Me.Frmcatalyst.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmcatalyst.Location = New System.Drawing.Point(2, 88)
		Me.Frmcatalyst.Name = "Frmcatalyst"
		Me.Frmcatalyst.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmcatalyst.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmcatalyst.Size = New System.Drawing.Size(472, 69)
		Me.Frmcatalyst.TabIndex = 105
		Me.Frmcatalyst.TabStop = False
		Me.Frmcatalyst.Text = "Catalyst Specifications"
		Me.txtCatDens.AcceptsReturn = True
		Me.txtCatDens.BackColor = System.Drawing.SystemColors.Window
		Me.txtCatDens.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCatDens.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCatDens.Location = New System.Drawing.Point(289, 39)
		Me.txtCatDens.MaxLength = 0
		Me.txtCatDens.Name = "txtCatDens"
		Me.txtCatDens.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCatDens.Size = New System.Drawing.Size(65, 20)
		Me.txtCatDens.TabIndex = 105
		Me.txtBedVoidage.AcceptsReturn = True
		Me.txtBedVoidage.BackColor = System.Drawing.SystemColors.Window
		Me.txtBedVoidage.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBedVoidage.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBedVoidage.Location = New System.Drawing.Point(289, 16)
		Me.txtBedVoidage.MaxLength = 0
		Me.txtBedVoidage.Name = "txtBedVoidage"
		Me.txtBedVoidage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBedVoidage.Size = New System.Drawing.Size(134, 20)
		Me.txtBedVoidage.TabIndex = 104
		Me.cboDensUOM.BackColor = System.Drawing.SystemColors.Window
		Me.cboDensUOM.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboDensUOM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboDensUOM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboDensUOM.Location = New System.Drawing.Point(358, 39)
		Me.cboDensUOM.Name = "cboDensUOM"
		Me.cboDensUOM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboDensUOM.Size = New System.Drawing.Size(65, 21)
		Me.cboDensUOM.TabIndex = 103
		Me.lblCatsDens.BackColor = System.Drawing.SystemColors.Control
		Me.lblCatsDens.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCatsDens.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCatsDens.Location = New System.Drawing.Point(12, 42)
		Me.lblCatsDens.Name = "lblCatsDens"
		Me.lblCatsDens.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCatsDens.Size = New System.Drawing.Size(197, 17)
		Me.lblCatsDens.TabIndex = 107
		Me.lblCatsDens.Text = "Particle density:"
		Me.lblBedVoidage.BackColor = System.Drawing.SystemColors.Control
		Me.lblBedVoidage.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBedVoidage.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBedVoidage.Location = New System.Drawing.Point(12, 20)
		Me.lblBedVoidage.Name = "lblBedVoidage"
		Me.lblBedVoidage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBedVoidage.Size = New System.Drawing.Size(161, 17)
		Me.lblBedVoidage.TabIndex = 106
		Me.lblBedVoidage.Text = "Bed voidage:"
		Me._SSTabrcstrconfig_TabPage2.Controls.Add(Me.Frmdiseng)
		Me._SSTabrcstrconfig_TabPage2.Controls.Add(Me.Frmswell)
		Me._SSTabrcstrconfig_TabPage2.Controls.Add(Me.FrmPortFlow)
		Me._SSTabrcstrconfig_TabPage2.Location = New System.Drawing.Point(4, 22)
		Me._SSTabrcstrconfig_TabPage2.Name = "_SSTabrcstrconfig_TabPage2"
		Me._SSTabrcstrconfig_TabPage2.Size = New System.Drawing.Size(497, 386)
		Me._SSTabrcstrconfig_TabPage2.TabIndex = 2
		Me._SSTabrcstrconfig_TabPage2.Text = "Disengagement"
		Me.Frmdiseng.BackColor = System.Drawing.SystemColors.Control
		Me.Frmdiseng.Controls.Add(Me.cbodiseng)
		Me.Frmdiseng.Controls.Add(Me.cbocoup)
		Me.Frmdiseng.Controls.Add(Me.txtC0)
		Me.Frmdiseng.Controls.Add(Me.Lbldiseng)
		Me.Frmdiseng.Controls.Add(Me.lblcoup)
		Me.Frmdiseng.Controls.Add(Me.lblC0)
		Me.Frmdiseng.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmdiseng.Location = New System.Drawing.Point(4, 179)
		Me.Frmdiseng.Name = "Frmdiseng"
		Me.Frmdiseng.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmdiseng.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmdiseng.Size = New System.Drawing.Size(472, 101)
		Me.Frmdiseng.TabIndex = 83
		Me.Frmdiseng.TabStop = False
		Me.Frmdiseng.Text = "Disengagement Settings"
		Me.cbodiseng.BackColor = System.Drawing.SystemColors.Window
		Me.cbodiseng.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbodiseng.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbodiseng.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbodiseng.Location = New System.Drawing.Point(240, 24)
		Me.cbodiseng.Name = "cbodiseng"
		Me.cbodiseng.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbodiseng.Size = New System.Drawing.Size(161, 21)
		Me.cbodiseng.TabIndex = 83
		Me.cbocoup.BackColor = System.Drawing.SystemColors.Window
		Me.cbocoup.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbocoup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbocoup.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbocoup.Location = New System.Drawing.Point(240, 48)
		Me.cbocoup.Name = "cbocoup"
		Me.cbocoup.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbocoup.Size = New System.Drawing.Size(161, 21)
		Me.cbocoup.TabIndex = 82
		Me.txtC0.AcceptsReturn = True
		Me.txtC0.BackColor = System.Drawing.SystemColors.Window
		Me.txtC0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtC0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtC0.Location = New System.Drawing.Point(240, 72)
		Me.txtC0.MaxLength = 0
		Me.txtC0.Name = "txtC0"
		Me.txtC0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtC0.Size = New System.Drawing.Size(93, 20)
		Me.txtC0.TabIndex = 81
		Me.Lbldiseng.BackColor = System.Drawing.SystemColors.Control
		Me.Lbldiseng.Cursor = System.Windows.Forms.Cursors.Default
		Me.Lbldiseng.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbldiseng.Location = New System.Drawing.Point(12, 26)
		Me.Lbldiseng.Name = "Lbldiseng"
		Me.Lbldiseng.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Lbldiseng.Size = New System.Drawing.Size(193, 17)
		Me.Lbldiseng.TabIndex = 86
		Me.Lbldiseng.Text = "Method for disengagement:"
		Me.lblcoup.BackColor = System.Drawing.SystemColors.Control
		Me.lblcoup.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcoup.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcoup.Location = New System.Drawing.Point(12, 50)
		Me.lblcoup.Name = "lblcoup"
		Me.lblcoup.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcoup.Size = New System.Drawing.Size(177, 17)
		Me.lblcoup.TabIndex = 85
		Me.lblcoup.Text = "Method for coupling equation:"
		Me.lblC0.BackColor = System.Drawing.SystemColors.Control
		Me.lblC0.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblC0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblC0.Location = New System.Drawing.Point(12, 74)
		Me.lblC0.Name = "lblC0"
		Me.lblC0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblC0.Size = New System.Drawing.Size(217, 17)
		Me.lblC0.TabIndex = 84
		Me.lblC0.Text = "DIERS data-correlating parameter C0:"
		Me.Frmswell.BackColor = System.Drawing.SystemColors.Control
		Me.Frmswell.Controls.Add(Me.cboswell)
		Me.Frmswell.Controls.Add(Me.lblswell)
		Me.Frmswell.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmswell.Location = New System.Drawing.Point(4, 287)
		Me.Frmswell.Name = "Frmswell"
		Me.Frmswell.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmswell.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmswell.Size = New System.Drawing.Size(472, 53)
		Me.Frmswell.TabIndex = 82
		Me.Frmswell.TabStop = False
		Me.Frmswell.Text = "Swelling Settings"
		Me.cboswell.BackColor = System.Drawing.SystemColors.Window
		Me.cboswell.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboswell.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboswell.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboswell.Location = New System.Drawing.Point(240, 22)
		Me.cboswell.Name = "cboswell"
		Me.cboswell.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboswell.Size = New System.Drawing.Size(161, 21)
		Me.cboswell.TabIndex = 78
		Me.lblswell.BackColor = System.Drawing.SystemColors.Control
		Me.lblswell.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblswell.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblswell.Location = New System.Drawing.Point(12, 25)
		Me.lblswell.Name = "lblswell"
		Me.lblswell.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblswell.Size = New System.Drawing.Size(185, 17)
		Me.lblswell.TabIndex = 79
		Me.lblswell.Text = "Method for calculating void fraction:"
		Me.FrmPortFlow.BackColor = System.Drawing.SystemColors.Control
		Me.FrmPortFlow.Controls.Add(Me.cboStream)
		Me.FrmPortFlow.Controls.Add(Me.cboFlowType)
		Me.FrmPortFlow.Controls.Add(Me.txtFlowLoc)
		Me.FrmPortFlow.Controls.Add(Me.txtFTvf)
		Me.FrmPortFlow.Controls.Add(Me.txtFTbeta)
		Me.FrmPortFlow.Controls.Add(Me.lblStream)
		Me.FrmPortFlow.Controls.Add(Me.lblPrtFlowType)
		Me.FrmPortFlow.Controls.Add(Me.lblFTvf)
		Me.FrmPortFlow.Controls.Add(Me.lblFTbeta)
		Me.FrmPortFlow.Controls.Add(Me.lblFlowLoc)
		Me.FrmPortFlow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FrmPortFlow.Location = New System.Drawing.Point(4, 27)
		Me.FrmPortFlow.Name = "FrmPortFlow"
		Me.FrmPortFlow.Padding = New System.Windows.Forms.Padding(0)
		Me.FrmPortFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FrmPortFlow.Size = New System.Drawing.Size(472, 145)
		Me.FrmPortFlow.TabIndex = 81
		Me.FrmPortFlow.TabStop = False
		Me.FrmPortFlow.Text = "Flow Type Settings"
		Me.cboStream.BackColor = System.Drawing.SystemColors.Window
		Me.cboStream.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboStream.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboStream.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboStream.Location = New System.Drawing.Point(206, 20)
		Me.cboStream.Name = "cboStream"
		Me.cboStream.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboStream.Size = New System.Drawing.Size(165, 21)
		Me.cboStream.Sorted = True
		Me.cboStream.TabIndex = 71
		Me.cboFlowType.BackColor = System.Drawing.SystemColors.Window
		Me.cboFlowType.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboFlowType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboFlowType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboFlowType.Location = New System.Drawing.Point(206, 44)
		Me.cboFlowType.Name = "cboFlowType"
		Me.cboFlowType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboFlowType.Size = New System.Drawing.Size(165, 21)
		Me.cboFlowType.TabIndex = 70
		Me.txtFlowLoc.AcceptsReturn = True
		Me.txtFlowLoc.BackColor = System.Drawing.SystemColors.Window
		Me.txtFlowLoc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFlowLoc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFlowLoc.Location = New System.Drawing.Point(206, 68)
		Me.txtFlowLoc.MaxLength = 0
		Me.txtFlowLoc.Name = "txtFlowLoc"
		Me.txtFlowLoc.ReadOnly = True
		Me.txtFlowLoc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFlowLoc.Size = New System.Drawing.Size(165, 20)
		Me.txtFlowLoc.TabIndex = 69
		Me.txtFlowLoc.Text = "Top"
		Me.txtFTvf.AcceptsReturn = True
		Me.txtFTvf.BackColor = System.Drawing.SystemColors.Window
		Me.txtFTvf.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFTvf.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFTvf.Location = New System.Drawing.Point(206, 92)
		Me.txtFTvf.MaxLength = 0
		Me.txtFTvf.Name = "txtFTvf"
		Me.txtFTvf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFTvf.Size = New System.Drawing.Size(165, 20)
		Me.txtFTvf.TabIndex = 68
		Me.txtFTbeta.AcceptsReturn = True
		Me.txtFTbeta.BackColor = System.Drawing.SystemColors.Window
		Me.txtFTbeta.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFTbeta.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFTbeta.Location = New System.Drawing.Point(206, 116)
		Me.txtFTbeta.MaxLength = 0
		Me.txtFTbeta.Name = "txtFTbeta"
		Me.txtFTbeta.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFTbeta.Size = New System.Drawing.Size(165, 20)
		Me.txtFTbeta.TabIndex = 67
		Me.lblStream.BackColor = System.Drawing.SystemColors.Control
		Me.lblStream.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblStream.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblStream.Location = New System.Drawing.Point(12, 24)
		Me.lblStream.Name = "lblStream"
		Me.lblStream.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblStream.Size = New System.Drawing.Size(89, 17)
		Me.lblStream.TabIndex = 76
		Me.lblStream.Text = "Stream:"
		Me.lblPrtFlowType.BackColor = System.Drawing.SystemColors.Control
		Me.lblPrtFlowType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblPrtFlowType.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPrtFlowType.Location = New System.Drawing.Point(12, 48)
		Me.lblPrtFlowType.Name = "lblPrtFlowType"
		Me.lblPrtFlowType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblPrtFlowType.Size = New System.Drawing.Size(69, 17)
		Me.lblPrtFlowType.TabIndex = 75
		Me.lblPrtFlowType.Text = "Flow type:"
		Me.lblFTvf.BackColor = System.Drawing.SystemColors.Control
		Me.lblFTvf.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFTvf.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFTvf.Location = New System.Drawing.Point(12, 96)
		Me.lblFTvf.Name = "lblFTvf"
		Me.lblFTvf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFTvf.Size = New System.Drawing.Size(141, 17)
		Me.lblFTvf.TabIndex = 74
		Me.lblFTvf.Text = "Outlet molar vapor fraction:"
		Me.lblFTbeta.BackColor = System.Drawing.SystemColors.Control
		Me.lblFTbeta.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFTbeta.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFTbeta.Location = New System.Drawing.Point(12, 120)
		Me.lblFTbeta.Name = "lblFTbeta"
		Me.lblFTbeta.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFTbeta.Size = New System.Drawing.Size(133, 17)
		Me.lblFTbeta.TabIndex = 73
		Me.lblFTbeta.Text = "Outlet molar beta fraction:"
		Me.lblFlowLoc.BackColor = System.Drawing.SystemColors.Control
		Me.lblFlowLoc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFlowLoc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFlowLoc.Location = New System.Drawing.Point(12, 72)
		Me.lblFlowLoc.Name = "lblFlowLoc"
		Me.lblFlowLoc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFlowLoc.Size = New System.Drawing.Size(89, 17)
		Me.lblFlowLoc.TabIndex = 72
		Me.lblFlowLoc.Text = "Stream location:"
		Me._SSTabrcstrconfig_TabPage3.Controls.Add(Me.tabHeating)
		Me._SSTabrcstrconfig_TabPage3.Location = New System.Drawing.Point(4, 22)
		Me._SSTabrcstrconfig_TabPage3.Name = "_SSTabrcstrconfig_TabPage3"
		Me._SSTabrcstrconfig_TabPage3.Size = New System.Drawing.Size(497, 386)
		Me._SSTabrcstrconfig_TabPage3.TabIndex = 3
		Me._SSTabrcstrconfig_TabPage3.Text = "Heat Transfer"
		Me.tabHeating.Controls.Add(Me._tabHeating_TabPage0)
		Me.tabHeating.Controls.Add(Me._tabHeating_TabPage1)
		Me.tabHeating.Controls.Add(Me._tabHeating_TabPage2)
		Me.tabHeating.Controls.Add(Me._tabHeating_TabPage3)
		Me.tabHeating.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabHeating.ItemSize = New System.Drawing.Size(42, 18)
		Me.tabHeating.Location = New System.Drawing.Point(7, 8)
		Me.tabHeating.Name = "tabHeating"
		Me.tabHeating.SelectedIndex = 0
		Me.tabHeating.Size = New System.Drawing.Size(471, 329)
		Me.tabHeating.TabIndex = 127
		Me._tabHeating_TabPage0.Controls.Add(Me.Frmhtset)
		Me._tabHeating_TabPage0.Location = New System.Drawing.Point(4, 22)
		Me._tabHeating_TabPage0.Name = "_tabHeating_TabPage0"
		Me._tabHeating_TabPage0.Size = New System.Drawing.Size(463, 303)
		Me._tabHeating_TabPage0.TabIndex = 0
		Me._tabHeating_TabPage0.Text = "Heating"
		Me.Frmhtset.BackColor = System.Drawing.SystemColors.Control
		Me.Frmhtset.Controls.Add(Me.cboMassMedUOM)
		Me.Frmhtset.Controls.Add(Me.cboTmedinuom)
		Me.Frmhtset.Controls.Add(Me.txtMassMed)
		Me.Frmhtset.Controls.Add(Me.cboL_UA_Botuom)
		Me.Frmhtset.Controls.Add(Me.cboL_UA_Topuom)
		Me.Frmhtset.Controls.Add(Me.txtL_UA_Bot)
		Me.Frmhtset.Controls.Add(Me.txtL_UA_Top)
		Me.Frmhtset.Controls.Add(Me.cbohtopt)
		Me.Frmhtset.Controls.Add(Me.txtTmedin)
		Me.Frmhtset.Controls.Add(Me.cboheatcpuom)
		Me.Frmhtset.Controls.Add(Me.txtheatcp)
		Me.Frmhtset.Controls.Add(Me.cboUAuom)
		Me.Frmhtset.Controls.Add(Me.txtUA)
		Me.Frmhtset.Controls.Add(Me.txtlamda)
		Me.Frmhtset.Controls.Add(Me.cbolamdauom)
		Me.Frmhtset.Controls.Add(Me.txtTmed)
		Me.Frmhtset.Controls.Add(Me.cboTmeduom)
		Me.Frmhtset.Controls.Add(Me.txtflm)
		Me.Frmhtset.Controls.Add(Me.cboflmuom)
		Me.Frmhtset.Controls.Add(Me.txtQr)
		Me.Frmhtset.Controls.Add(Me.cboQruom)
		Me.Frmhtset.Controls.Add(Me.txtProcessTemp)
		Me.Frmhtset.Controls.Add(Me.cboProcessTempuom)
		Me.Frmhtset.Controls.Add(Me.lblMassMed)
		Me.Frmhtset.Controls.Add(Me.lblUA)
		Me.Frmhtset.Controls.Add(Me.lblL_UA_Bot)
		Me.Frmhtset.Controls.Add(Me.lblL_UA_Top)
		Me.Frmhtset.Controls.Add(Me.lblhtopt)
		Me.Frmhtset.Controls.Add(Me.lblQr)
		Me.Frmhtset.Controls.Add(Me.lblTmedin)
		Me.Frmhtset.Controls.Add(Me.lblheatcp)
		Me.Frmhtset.Controls.Add(Me.lbllamda)
		Me.Frmhtset.Controls.Add(Me.lblTmed)
		Me.Frmhtset.Controls.Add(Me.lblflm)
		Me.Frmhtset.Controls.Add(Me.lblProcessTemp)
		Me.Frmhtset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frmhtset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmhtset.Location = New System.Drawing.Point(6, 7)
		Me.Frmhtset.Name = "Frmhtset"
		Me.Frmhtset.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmhtset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmhtset.Size = New System.Drawing.Size(439, 270)
		Me.Frmhtset.TabIndex = 179
		Me.Frmhtset.TabStop = False
		Me.Frmhtset.Text = "Heat Transfer Settings : Heating"
		Me.cboMassMedUOM.BackColor = System.Drawing.SystemColors.Window
		Me.cboMassMedUOM.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboMassMedUOM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboMassMedUOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboMassMedUOM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboMassMedUOM.Location = New System.Drawing.Point(307, 216)
		Me.cboMassMedUOM.Name = "cboMassMedUOM"
		Me.cboMassMedUOM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboMassMedUOM.Size = New System.Drawing.Size(88, 21)
		Me.cboMassMedUOM.TabIndex = 202
		Me.cboTmedinuom.BackColor = System.Drawing.SystemColors.Window
		Me.cboTmedinuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboTmedinuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboTmedinuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboTmedinuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboTmedinuom.Location = New System.Drawing.Point(307, 167)
		Me.cboTmedinuom.Name = "cboTmedinuom"
		Me.cboTmedinuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboTmedinuom.Size = New System.Drawing.Size(88, 21)
		Me.cboTmedinuom.TabIndex = 195
		Me.txtMassMed.AcceptsReturn = True
		Me.txtMassMed.BackColor = System.Drawing.SystemColors.Window
		Me.txtMassMed.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMassMed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMassMed.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMassMed.Location = New System.Drawing.Point(215, 216)
		Me.txtMassMed.MaxLength = 0
		Me.txtMassMed.Name = "txtMassMed"
		Me.txtMassMed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMassMed.Size = New System.Drawing.Size(89, 20)
		Me.txtMassMed.TabIndex = 201
		Me.cboL_UA_Botuom.BackColor = System.Drawing.SystemColors.Window
		Me.cboL_UA_Botuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboL_UA_Botuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboL_UA_Botuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboL_UA_Botuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboL_UA_Botuom.Location = New System.Drawing.Point(307, 94)
		Me.cboL_UA_Botuom.Name = "cboL_UA_Botuom"
		Me.cboL_UA_Botuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboL_UA_Botuom.Size = New System.Drawing.Size(88, 21)
		Me.cboL_UA_Botuom.TabIndex = 200
		Me.cboL_UA_Topuom.BackColor = System.Drawing.SystemColors.Window
		Me.cboL_UA_Topuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboL_UA_Topuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboL_UA_Topuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboL_UA_Topuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboL_UA_Topuom.Location = New System.Drawing.Point(307, 70)
		Me.cboL_UA_Topuom.Name = "cboL_UA_Topuom"
		Me.cboL_UA_Topuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboL_UA_Topuom.Size = New System.Drawing.Size(88, 21)
		Me.cboL_UA_Topuom.TabIndex = 199
		Me.txtL_UA_Bot.AcceptsReturn = True
		Me.txtL_UA_Bot.BackColor = System.Drawing.SystemColors.Window
		Me.txtL_UA_Bot.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtL_UA_Bot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtL_UA_Bot.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtL_UA_Bot.Location = New System.Drawing.Point(215, 96)
		Me.txtL_UA_Bot.MaxLength = 0
		Me.txtL_UA_Bot.Name = "txtL_UA_Bot"
		Me.txtL_UA_Bot.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtL_UA_Bot.Size = New System.Drawing.Size(89, 20)
		Me.txtL_UA_Bot.TabIndex = 198
		Me.txtL_UA_Top.AcceptsReturn = True
		Me.txtL_UA_Top.BackColor = System.Drawing.SystemColors.Window
		Me.txtL_UA_Top.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtL_UA_Top.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtL_UA_Top.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtL_UA_Top.Location = New System.Drawing.Point(215, 72)
		Me.txtL_UA_Top.MaxLength = 0
		Me.txtL_UA_Top.Name = "txtL_UA_Top"
		Me.txtL_UA_Top.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtL_UA_Top.Size = New System.Drawing.Size(89, 20)
		Me.txtL_UA_Top.TabIndex = 197
		Me.cbohtopt.BackColor = System.Drawing.SystemColors.Window
		Me.cbohtopt.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbohtopt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbohtopt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbohtopt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbohtopt.Location = New System.Drawing.Point(215, 24)
		Me.cbohtopt.Name = "cbohtopt"
		Me.cbohtopt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbohtopt.Size = New System.Drawing.Size(180, 21)
		Me.cbohtopt.TabIndex = 196
		Me.txtTmedin.AcceptsReturn = True
		Me.txtTmedin.BackColor = System.Drawing.SystemColors.Window
		Me.txtTmedin.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTmedin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTmedin.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTmedin.Location = New System.Drawing.Point(215, 170)
		Me.txtTmedin.MaxLength = 0
		Me.txtTmedin.Name = "txtTmedin"
		Me.txtTmedin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTmedin.Size = New System.Drawing.Size(89, 20)
		Me.txtTmedin.TabIndex = 194
		Me.cboheatcpuom.BackColor = System.Drawing.SystemColors.Window
		Me.cboheatcpuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboheatcpuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboheatcpuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboheatcpuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboheatcpuom.Location = New System.Drawing.Point(307, 192)
		Me.cboheatcpuom.Name = "cboheatcpuom"
		Me.cboheatcpuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboheatcpuom.Size = New System.Drawing.Size(88, 21)
		Me.cboheatcpuom.TabIndex = 193
		Me.txtheatcp.AcceptsReturn = True
		Me.txtheatcp.BackColor = System.Drawing.SystemColors.Window
		Me.txtheatcp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtheatcp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtheatcp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtheatcp.Location = New System.Drawing.Point(215, 192)
		Me.txtheatcp.MaxLength = 0
		Me.txtheatcp.Name = "txtheatcp"
		Me.txtheatcp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtheatcp.Size = New System.Drawing.Size(89, 20)
		Me.txtheatcp.TabIndex = 192
		Me.cboUAuom.BackColor = System.Drawing.SystemColors.Window
		Me.cboUAuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboUAuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboUAuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboUAuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboUAuom.Location = New System.Drawing.Point(307, 46)
		Me.cboUAuom.Name = "cboUAuom"
		Me.cboUAuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboUAuom.Size = New System.Drawing.Size(88, 21)
		Me.cboUAuom.TabIndex = 191
		Me.txtUA.AcceptsReturn = True
		Me.txtUA.BackColor = System.Drawing.SystemColors.Window
		Me.txtUA.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUA.Location = New System.Drawing.Point(215, 46)
		Me.txtUA.MaxLength = 0
		Me.txtUA.Name = "txtUA"
		Me.txtUA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUA.Size = New System.Drawing.Size(89, 20)
		Me.txtUA.TabIndex = 190
		Me.txtlamda.AcceptsReturn = True
		Me.txtlamda.BackColor = System.Drawing.SystemColors.Window
		Me.txtlamda.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtlamda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtlamda.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtlamda.Location = New System.Drawing.Point(215, 169)
		Me.txtlamda.MaxLength = 0
		Me.txtlamda.Name = "txtlamda"
		Me.txtlamda.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtlamda.Size = New System.Drawing.Size(89, 20)
		Me.txtlamda.TabIndex = 189
		Me.cbolamdauom.BackColor = System.Drawing.SystemColors.Window
		Me.cbolamdauom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbolamdauom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbolamdauom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbolamdauom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbolamdauom.Location = New System.Drawing.Point(308, 166)
		Me.cbolamdauom.Name = "cbolamdauom"
		Me.cbolamdauom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbolamdauom.Size = New System.Drawing.Size(88, 21)
		Me.cbolamdauom.TabIndex = 188
		Me.txtTmed.AcceptsReturn = True
		Me.txtTmed.BackColor = System.Drawing.SystemColors.Window
		Me.txtTmed.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTmed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTmed.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTmed.Location = New System.Drawing.Point(215, 120)
		Me.txtTmed.MaxLength = 0
		Me.txtTmed.Name = "txtTmed"
		Me.txtTmed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTmed.Size = New System.Drawing.Size(89, 20)
		Me.txtTmed.TabIndex = 187
		Me.cboTmeduom.BackColor = System.Drawing.SystemColors.Window
		Me.cboTmeduom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboTmeduom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboTmeduom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboTmeduom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboTmeduom.Location = New System.Drawing.Point(307, 120)
		Me.cboTmeduom.Name = "cboTmeduom"
		Me.cboTmeduom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboTmeduom.Size = New System.Drawing.Size(88, 21)
		Me.cboTmeduom.TabIndex = 186
		Me.txtflm.AcceptsReturn = True
		Me.txtflm.BackColor = System.Drawing.SystemColors.Window
		Me.txtflm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtflm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtflm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtflm.Location = New System.Drawing.Point(215, 144)
		Me.txtflm.MaxLength = 0
		Me.txtflm.Name = "txtflm"
		Me.txtflm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtflm.Size = New System.Drawing.Size(89, 20)
		Me.txtflm.TabIndex = 185
		Me.cboflmuom.BackColor = System.Drawing.SystemColors.Window
		Me.cboflmuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboflmuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboflmuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
End Class
