Partial Class Flash2Conf
	Inherits DynamicsShared.UserControlBase
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me.GroupBox3.Size = New System.Drawing.Size(472, 69)
		Me.GroupBox3.TabIndex = 102
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "Catalyst Specifications"
		Me.TextBox7.AcceptsReturn = True
		Me.TextBox7.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox7.Location = New System.Drawing.Point(289, 39)
		Me.TextBox7.MaxLength = 0
		Me.TextBox7.Name = "TextBox7"
		Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox7.Size = New System.Drawing.Size(65, 20)
		Me.TextBox7.TabIndex = 105
		Me.TextBox8.AcceptsReturn = True
		Me.TextBox8.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox8.Location = New System.Drawing.Point(289, 16)
		Me.TextBox8.MaxLength = 0
		Me.TextBox8.Name = "TextBox8"
		Me.TextBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox8.Size = New System.Drawing.Size(134, 20)
		Me.TextBox8.TabIndex = 104
		Me.ComboBox2.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox2.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox2.Location = New System.Drawing.Point(358, 39)
		Me.ComboBox2.Name = "ComboBox2"
		Me.ComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox2.Size = New System.Drawing.Size(65, 21)
		Me.ComboBox2.TabIndex = 103
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(12, 42)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(197, 17)
		Me.Label9.TabIndex = 107
		Me.Label9.Text = "Particle density:"
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(12, 20)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(161, 17)
		Me.Label10.TabIndex = 106
		Me.Label10.Text = "Bed voidage:"
		Me.TabPage3.Controls.Add(GroupBox4)
		Me.TabPage3.Controls.Add(GroupBox5)
		Me.TabPage3.Controls.Add(GroupBox6)
		Me.TabPage3.Location = New System.Drawing.Point(4, 22)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Size = New System.Drawing.Size(509, 386)
		Me.TabPage3.TabIndex = 2
		Me.TabPage3.Text = "Disengagement"
		Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox4.Controls.Add(ComboBox3)
		Me.GroupBox4.Controls.Add(ComboBox4)
		Me.GroupBox4.Controls.Add(TextBox9)
		Me.GroupBox4.Controls.Add(Label11)
		Me.GroupBox4.Controls.Add(Label12)
		Me.GroupBox4.Controls.Add(Label13)
		Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox4.Location = New System.Drawing.Point(10, 164)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox4.Size = New System.Drawing.Size(472, 101)
		Me.GroupBox4.TabIndex = 80
		Me.GroupBox4.TabStop = False
		Me.GroupBox4.Text = "Disengagement Settings"
		Me.ComboBox3.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox3.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox3.Location = New System.Drawing.Point(240, 24)
		Me.ComboBox3.Name = "ComboBox3"
		Me.ComboBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox3.Size = New System.Drawing.Size(161, 21)
		Me.ComboBox3.TabIndex = 83
		Me.ComboBox4.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox4.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox4.Location = New System.Drawing.Point(240, 48)
		Me.ComboBox4.Name = "ComboBox4"
		Me.ComboBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox4.Size = New System.Drawing.Size(161, 21)
		Me.ComboBox4.TabIndex = 82
		Me.TextBox9.AcceptsReturn = True
		Me.TextBox9.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox9.Location = New System.Drawing.Point(240, 72)
		Me.TextBox9.MaxLength = 0
		Me.TextBox9.Name = "TextBox9"
		Me.TextBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox9.Size = New System.Drawing.Size(93, 20)
		Me.TextBox9.TabIndex = 81
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(12, 26)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(193, 17)
		Me.Label11.TabIndex = 86
		Me.Label11.Text = "Method for disengagement:"
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(12, 50)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(177, 17)
		Me.Label12.TabIndex = 85
		Me.Label12.Text = "Method for coupling equation:"
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(12, 74)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(217, 17)
		Me.Label13.TabIndex = 84
		Me.Label13.Text = "DIERS data-correlating parameter C0:"
		Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox5.Controls.Add(ComboBox5)
		Me.GroupBox5.Controls.Add(Label14)
		Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox5.Location = New System.Drawing.Point(10, 272)
		Me.GroupBox5.Name = "GroupBox5"
		Me.GroupBox5.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox5.Size = New System.Drawing.Size(472, 53)
		Me.GroupBox5.TabIndex = 77
		Me.GroupBox5.TabStop = False
		Me.GroupBox5.Text = "Swelling Settings"
		Me.ComboBox5.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox5.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox5.Location = New System.Drawing.Point(240, 22)
		Me.ComboBox5.Name = "ComboBox5"
		Me.ComboBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox5.Size = New System.Drawing.Size(161, 21)
		Me.ComboBox5.TabIndex = 78
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(12, 25)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(185, 17)
		Me.Label14.TabIndex = 79
		Me.Label14.Text = "Method for calculating void fraction:"
		Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox6.Controls.Add(ComboBox6)
		Me.GroupBox6.Controls.Add(ComboBox7)
		Me.GroupBox6.Controls.Add(TextBox10)
		Me.GroupBox6.Controls.Add(TextBox11)
		Me.GroupBox6.Controls.Add(TextBox12)
		Me.GroupBox6.Controls.Add(Label15)
		Me.GroupBox6.Controls.Add(Label16)
		Me.GroupBox6.Controls.Add(Label17)
		Me.GroupBox6.Controls.Add(Label18)
		Me.GroupBox6.Controls.Add(Label19)
		Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox6.Location = New System.Drawing.Point(10, 12)
		Me.GroupBox6.Name = "GroupBox6"
		Me.GroupBox6.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox6.Size = New System.Drawing.Size(472, 145)
		Me.GroupBox6.TabIndex = 66
		Me.GroupBox6.TabStop = False
		Me.GroupBox6.Text = "Flow Type Settings"
		Me.ComboBox6.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox6.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox6.Location = New System.Drawing.Point(206, 20)
		Me.ComboBox6.Name = "ComboBox6"
		Me.ComboBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox6.Size = New System.Drawing.Size(165, 21)
		Me.ComboBox6.Sorted = True
		Me.ComboBox6.TabIndex = 71
		Me.ComboBox7.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox7.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox7.Location = New System.Drawing.Point(206, 44)
		Me.ComboBox7.Name = "ComboBox7"
		Me.ComboBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox7.Size = New System.Drawing.Size(165, 21)
		Me.ComboBox7.TabIndex = 70
		Me.TextBox10.AcceptsReturn = True
		Me.TextBox10.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox10.Location = New System.Drawing.Point(206, 68)
		Me.TextBox10.MaxLength = 0
		Me.TextBox10.Name = "TextBox10"
		Me.TextBox10.ReadOnly = True
		Me.TextBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox10.Size = New System.Drawing.Size(165, 20)
		Me.TextBox10.TabIndex = 69
		Me.TextBox10.Text = "Top"
		Me.TextBox11.AcceptsReturn = True
		Me.TextBox11.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox11.Location = New System.Drawing.Point(206, 92)
		Me.TextBox11.MaxLength = 0
		Me.TextBox11.Name = "TextBox11"
		Me.TextBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox11.Size = New System.Drawing.Size(165, 20)
		Me.TextBox11.TabIndex = 68
		Me.TextBox12.AcceptsReturn = True
		Me.TextBox12.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox12.Location = New System.Drawing.Point(206, 116)
		Me.TextBox12.MaxLength = 0
		Me.TextBox12.Name = "TextBox12"
		Me.TextBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox12.Size = New System.Drawing.Size(165, 20)
		Me.TextBox12.TabIndex = 67
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(12, 24)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(89, 17)
		Me.Label15.TabIndex = 76
		Me.Label15.Text = "Stream:"
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(12, 48)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(69, 17)
		Me.Label16.TabIndex = 75
		Me.Label16.Text = "Flow type:"
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(12, 96)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(141, 17)
		Me.Label17.TabIndex = 74
		Me.Label17.Text = "Outlet molar vapor fraction:"
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(12, 120)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(133, 17)
		Me.Label18.TabIndex = 73
		Me.Label18.Text = "Outlet molar beta fraction:"
		Me.Label19.BackColor = System.Drawing.SystemColors.Control
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Location = New System.Drawing.Point(12, 72)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(89, 17)
		Me.Label19.TabIndex = 72
		Me.Label19.Text = "Stream location:"
		Me.TabPage4.Controls.Add(Me.TabControl2)
		Me.TabPage4.Location = New System.Drawing.Point(4, 22)
		Me.TabPage4.Name = "TabPage4"
		Me.TabPage4.Size = New System.Drawing.Size(509, 386)
		Me.TabPage4.TabIndex = 3
		Me.TabPage4.Text = "Heat Transfer"
		Me.TabControl2.Controls.Add(TabPage5)
		Me.TabControl2.Controls.Add(TabPage6)
		Me.TabControl2.Controls.Add(TabPage7)
		Me.TabControl2.Controls.Add(TabPage8)
		Me.TabControl2.ItemSize = New System.Drawing.Size(42, 18)
		Me.TabControl2.Location = New System.Drawing.Point(8, 12)
		Me.TabControl2.Name = "TabControl2"
		Me.TabControl2.SelectedIndex = 2
		Me.TabControl2.Size = New System.Drawing.Size(471, 329)
		Me.TabControl2.TabIndex = 125
		Me.TabPage5.Controls.Add(GroupBox7)
		Me.TabPage5.Location = New System.Drawing.Point(4, 22)
		Me.TabPage5.Name = "TabPage5"
		Me.TabPage5.Size = New System.Drawing.Size(463, 303)
		Me.TabPage5.TabIndex = 0
		Me.TabPage5.Text = "Heating"
		Me.GroupBox7.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox7.Controls.Add(ComboBox8)
		Me.GroupBox7.Controls.Add(ComboBox9)
		Me.GroupBox7.Controls.Add(TextBox13)
		Me.GroupBox7.Controls.Add(ComboBox10)
		Me.GroupBox7.Controls.Add(TextBox14)
		Me.GroupBox7.Controls.Add(ComboBox11)
		Me.GroupBox7.Controls.Add(TextBox15)
		Me.GroupBox7.Controls.Add(ComboBox12)
		Me.GroupBox7.Controls.Add(TextBox16)
		Me.GroupBox7.Controls.Add(ComboBox13)
		Me.GroupBox7.Controls.Add(ComboBox14)
		Me.GroupBox7.Controls.Add(ComboBox15)
		Me.GroupBox7.Controls.Add(TextBox17)
		Me.GroupBox7.Controls.Add(TextBox18)
		Me.GroupBox7.Controls.Add(ComboBox16)
		Me.GroupBox7.Controls.Add(ComboBox17)
		Me.GroupBox7.Controls.Add(TextBox19)
		Me.GroupBox7.Controls.Add(ComboBox18)
		Me.GroupBox7.Controls.Add(Label20)
		Me.GroupBox7.Controls.Add(Label21)
		Me.GroupBox7.Controls.Add(Label22)
		Me.GroupBox7.Controls.Add(Label23)
		Me.GroupBox7.Controls.Add(Label24)
		Me.GroupBox7.Controls.Add(Label25)
		Me.GroupBox7.Controls.Add(Label26)
		Me.GroupBox7.Controls.Add(Label27)
		Me.GroupBox7.Controls.Add(Label28)
		Me.GroupBox7.Controls.Add(Label29)
		Me.GroupBox7.Controls.Add(Label30)
		Me.GroupBox7.Controls.Add(TextBox20)
		Me.GroupBox7.Controls.Add(TextBox21)
		Me.GroupBox7.Controls.Add(TextBox22)
		Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox7.Location = New System.Drawing.Point(9, 12)
		Me.GroupBox7.Name = "GroupBox7"
		Me.GroupBox7.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox7.Size = New System.Drawing.Size(439, 270)
		Me.GroupBox7.TabIndex = 148
		Me.GroupBox7.TabStop = False
		Me.GroupBox7.Text = "Heat Transfer Settings : Heating"
		Me.ComboBox8.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox8.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox8.Location = New System.Drawing.Point(307, 48)
		Me.ComboBox8.Name = "ComboBox8"
		Me.ComboBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox8.Size = New System.Drawing.Size(88, 21)
		Me.ComboBox8.TabIndex = 169
		Me.ComboBox9.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox9.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox9.Location = New System.Drawing.Point(307, 144)
		Me.ComboBox9.Name = "ComboBox9"
		Me.ComboBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox9.Size = New System.Drawing.Size(88, 21)
		Me.ComboBox9.TabIndex = 167
		Me.TextBox13.AcceptsReturn = True
		Me.TextBox13.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox13.Location = New System.Drawing.Point(215, 145)
		Me.TextBox13.MaxLength = 0
		Me.TextBox13.Name = "TextBox13"
		Me.TextBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox13.Size = New System.Drawing.Size(89, 20)
		Me.TextBox13.TabIndex = 166
		Me.ComboBox10.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox10.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox10.Location = New System.Drawing.Point(307, 120)
		Me.ComboBox10.Name = "ComboBox10"
		Me.ComboBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox10.Size = New System.Drawing.Size(88, 21)
		Me.ComboBox10.TabIndex = 165
		Me.TextBox14.AcceptsReturn = True
		Me.TextBox14.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox14.Location = New System.Drawing.Point(215, 121)
		Me.TextBox14.MaxLength = 0
		Me.TextBox14.Name = "TextBox14"
		Me.TextBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox14.Size = New System.Drawing.Size(89, 20)
		Me.TextBox14.TabIndex = 164
		Me.ComboBox11.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox11.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox11.Location = New System.Drawing.Point(307, 168)
		Me.ComboBox11.Name = "ComboBox11"
		Me.ComboBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox11.Size = New System.Drawing.Size(88, 21)
		Me.ComboBox11.TabIndex = 163
		Me.TextBox15.AcceptsReturn = True
		Me.TextBox15.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox15.Location = New System.Drawing.Point(215, 49)
		Me.TextBox15.MaxLength = 0
		Me.TextBox15.Name = "TextBox15"
		Me.TextBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox15.Size = New System.Drawing.Size(89, 20)
		Me.TextBox15.TabIndex = 161
		Me.ComboBox12.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox12.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox12.Location = New System.Drawing.Point(307, 48)
		Me.ComboBox12.Name = "ComboBox12"
		Me.ComboBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox12.Size = New System.Drawing.Size(88, 21)
		Me.ComboBox12.TabIndex = 160
		Me.TextBox16.AcceptsReturn = True
		Me.TextBox16.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox16.Location = New System.Drawing.Point(215, 193)
		Me.TextBox16.MaxLength = 0
		Me.TextBox16.Name = "TextBox16"
		Me.TextBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox16.Size = New System.Drawing.Size(89, 20)
		Me.TextBox16.TabIndex = 159
		Me.ComboBox13.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox13.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox13.Location = New System.Drawing.Point(307, 192)
		Me.ComboBox13.Name = "ComboBox13"
		Me.ComboBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox13.Size = New System.Drawing.Size(88, 21)
		Me.ComboBox13.TabIndex = 158
		Me.ComboBox14.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox14.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox14.Location = New System.Drawing.Point(307, 168)
		Me.ComboBox14.Name = "ComboBox14"
		Me.ComboBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox14.Size = New System.Drawing.Size(88, 21)
		Me.ComboBox14.TabIndex = 156
		Me.ComboBox15.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox15.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox15.Location = New System.Drawing.Point(215, 24)
		Me.ComboBox15.Name = "ComboBox15"
		Me.ComboBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox15.Size = New System.Drawing.Size(180, 21)
		Me.ComboBox15.TabIndex = 155
		Me.TextBox17.AcceptsReturn = True
		Me.TextBox17.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox17.Location = New System.Drawing.Point(215, 73)
		Me.TextBox17.MaxLength = 0
		Me.TextBox17.Name = "TextBox17"
		Me.TextBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox17.Size = New System.Drawing.Size(89, 20)
		Me.TextBox17.TabIndex = 154
		Me.TextBox18.AcceptsReturn = True
		Me.TextBox18.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox18.Location = New System.Drawing.Point(215, 97)
		Me.TextBox18.MaxLength = 0
		Me.TextBox18.Name = "TextBox18"
		Me.TextBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox18.Size = New System.Drawing.Size(89, 20)
		Me.TextBox18.TabIndex = 153
		Me.ComboBox16.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox16.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox16.Location = New System.Drawing.Point(307, 72)
		Me.ComboBox16.Name = "ComboBox16"
		Me.ComboBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox16.Size = New System.Drawing.Size(88, 21)
		Me.ComboBox16.TabIndex = 152
		Me.ComboBox17.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox17.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox17.Location = New System.Drawing.Point(307, 96)
		Me.ComboBox17.Name = "ComboBox17"
		Me.ComboBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox17.Size = New System.Drawing.Size(88, 21)
		Me.ComboBox17.TabIndex = 151
		Me.TextBox19.AcceptsReturn = True
		Me.TextBox19.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox19.Location = New System.Drawing.Point(215, 217)
		Me.TextBox19.MaxLength = 0
		Me.TextBox19.Name = "TextBox19"
		Me.TextBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox19.Size = New System.Drawing.Size(89, 20)
		Me.TextBox19.TabIndex = 150
		Me.ComboBox18.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox18.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox18.Location = New System.Drawing.Point(307, 216)
		Me.ComboBox18.Name = "ComboBox18"
		Me.ComboBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox18.Size = New System.Drawing.Size(88, 21)
		Me.ComboBox18.TabIndex = 149
		Me.Label20.BackColor = System.Drawing.SystemColors.Control
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Location = New System.Drawing.Point(8, 146)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(193, 17)
		Me.Label20.TabIndex = 180
		Me.Label20.Text = "Medium flow rate:"
		Me.Label21.BackColor = System.Drawing.SystemColors.Control
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.Location = New System.Drawing.Point(8, 122)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(165, 17)
		Me.Label21.TabIndex = 179
		Me.Label21.Text = "Medium temperature:"
		Me.Label22.BackColor = System.Drawing.SystemColors.Control
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label22.Location = New System.Drawing.Point(8, 169)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(201, 21)
		Me.Label22.TabIndex = 178
		Me.Label22.Text = "Heat medium specific latent heat:"
		Me.Label23.BackColor = System.Drawing.SystemColors.Control
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.Location = New System.Drawing.Point(8, 194)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(177, 17)
		Me.Label23.TabIndex = 177
		Me.Label23.Text = "Medium heat capacity:"
		Me.Label24.BackColor = System.Drawing.SystemColors.Control
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.Location = New System.Drawing.Point(8, 170)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(185, 17)
		Me.Label24.TabIndex = 176
		Me.Label24.Text = "Medium inlet temperature:"
		Me.Label25.BackColor = System.Drawing.SystemColors.Control
		Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label25.Location = New System.Drawing.Point(8, 48)
		Me.Label25.Name = "Label25"
		Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label25.Size = New System.Drawing.Size(97, 17)
		Me.Label25.TabIndex = 175
		Me.Label25.Text = "Specified duty:"
		Me.Label26.BackColor = System.Drawing.SystemColors.Control
		Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.Location = New System.Drawing.Point(8, 24)
		Me.Label26.Name = "Label26"
		Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label26.Size = New System.Drawing.Size(93, 17)
		Me.Label26.TabIndex = 174
		Me.Label26.Text = "Heating option:"
		Me.Label27.BackColor = System.Drawing.SystemColors.Control
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label27.Location = New System.Drawing.Point(8, 72)
		Me.Label27.Name = "Label27"
		Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label27.Size = New System.Drawing.Size(201, 17)
		Me.Label27.TabIndex = 173
		Me.Label27.Text = "Heat transfer surface top level:"
		Me.Label28.BackColor = System.Drawing.SystemColors.Control
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label28.Location = New System.Drawing.Point(8, 96)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(209, 17)
		Me.Label28.TabIndex = 172
		Me.Label28.Text = "Heat transfer surface bottom level:"
		Me.Label29.BackColor = System.Drawing.SystemColors.Control
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label29.Location = New System.Drawing.Point(8, 48)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(209, 17)
		Me.Label29.TabIndex = 171
		Me.Label29.Text = "Overall heat tranfer coefficient * area: "
		Me.Label30.BackColor = System.Drawing.SystemColors.Control
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.Location = New System.Drawing.Point(8, 218)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(209, 21)
		Me.Label30.TabIndex = 170
		Me.Label30.Text = "Heat medium mass holdup:"
		Me.TextBox20.AcceptsReturn = True
		Me.TextBox20.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox20.Location = New System.Drawing.Point(215, 168)
		Me.TextBox20.MaxLength = 0
		Me.TextBox20.Name = "TextBox20"
		Me.TextBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox20.Size = New System.Drawing.Size(90, 20)
		Me.TextBox20.TabIndex = 162
		Me.TextBox21.AcceptsReturn = True
		Me.TextBox21.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox21.Location = New System.Drawing.Point(215, 49)
		Me.TextBox21.MaxLength = 0
		Me.TextBox21.Name = "TextBox21"
		Me.TextBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox21.Size = New System.Drawing.Size(89, 20)
		Me.TextBox21.TabIndex = 168
		Me.TextBox22.AcceptsReturn = True
		Me.TextBox22.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox22.Location = New System.Drawing.Point(215, 168)
		Me.TextBox22.MaxLength = 0
		Me.TextBox22.Name = "TextBox22"
		Me.TextBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox22.Size = New System.Drawing.Size(90, 20)
		Me.TextBox22.TabIndex = 157
		Me.TabPage6.Controls.Add(GroupBox8)
		Me.TabPage6.Controls.Add(GroupBox9)
		Me.TabPage6.Location = New System.Drawing.Point(4, 22)
		Me.TabPage6.Name = "TabPage6"
		Me.TabPage6.Size = New System.Drawing.Size(463, 303)
		Me.TabPage6.TabIndex = 1
		Me.TabPage6.Text = "Cooling"
		Me.GroupBox8.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox8.Controls.Add(ComboBox19)
		Me.GroupBox8.Controls.Add(TextBox23)
		Me.GroupBox8.Controls.Add(Label31)
		Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox8.Location = New System.Drawing.Point(8, 213)
		Me.GroupBox8.Name = "GroupBox8"
		Me.GroupBox8.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox8.Size = New System.Drawing.Size(439, 57)
		Me.GroupBox8.TabIndex = 228
		Me.GroupBox8.TabStop = False
		Me.GroupBox8.Text = "Emission Calculations:"
		Me.ComboBox19.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox19.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox19.Location = New System.Drawing.Point(315, 24)
		Me.ComboBox19.Name = "ComboBox19"
		Me.ComboBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox19.Size = New System.Drawing.Size(69, 21)
		Me.ComboBox19.TabIndex = 230
		Me.TextBox23.AcceptsReturn = True
		Me.TextBox23.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox23.Location = New System.Drawing.Point(215, 24)
		Me.TextBox23.MaxLength = 0
		Me.TextBox23.Name = "TextBox23"
		Me.TextBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox23.Size = New System.Drawing.Size(97, 20)
		Me.TextBox23.TabIndex = 229
		Me.Label31.BackColor = System.Drawing.SystemColors.Control
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.Location = New System.Drawing.Point(8, 26)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(161, 19)
		Me.Label31.TabIndex = 231
		Me.Label31.Text = "Vent condenser temperature:"
		Me.GroupBox9.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox9.Controls.Add(TextBox24)
		Me.GroupBox9.Controls.Add(TextBox25)
		Me.GroupBox9.Controls.Add(TextBox26)
		Me.GroupBox9.Controls.Add(TextBox27)
		Me.GroupBox9.Controls.Add(ComboBox20)
		Me.GroupBox9.Controls.Add(ComboBox21)
		Me.GroupBox9.Controls.Add(ComboBox22)
		Me.GroupBox9.Controls.Add(ComboBox23)
		Me.GroupBox9.Controls.Add(TextBox28)
		Me.GroupBox9.Controls.Add(ComboBox24)
		Me.GroupBox9.Controls.Add(TextBox29)
		Me.GroupBox9.Controls.Add(ComboBox25)
		Me.GroupBox9.Controls.Add(ComboBox26)
		Me.GroupBox9.Controls.Add(ComboBox27)
		Me.GroupBox9.Controls.Add(TextBox30)
		Me.GroupBox9.Controls.Add(ComboBox28)
		Me.GroupBox9.Controls.Add(TextBox31)
		Me.GroupBox9.Controls.Add(Label32)
		Me.GroupBox9.Controls.Add(Label33)
		Me.GroupBox9.Controls.Add(Label34)
		Me.GroupBox9.Controls.Add(Label35)
		Me.GroupBox9.Controls.Add(Label36)
		Me.GroupBox9.Controls.Add(Label37)
		Me.GroupBox9.Controls.Add(Label38)
		Me.GroupBox9.Controls.Add(Label39)
		Me.GroupBox9.Controls.Add(Label40)
		Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox9.Location = New System.Drawing.Point(8, 12)
		Me.GroupBox9.Name = "GroupBox9"
		Me.GroupBox9.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox9.Size = New System.Drawing.Size(439, 197)
		Me.GroupBox9.TabIndex = 181
		Me.GroupBox9.TabStop = False
		Me.GroupBox9.Text = "Heat Transfer Settings : Cooling"
		Me.TextBox24.AcceptsReturn = True
		Me.TextBox24.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox24.Location = New System.Drawing.Point(215, 168)
		Me.TextBox24.MaxLength = 0
		Me.TextBox24.Name = "TextBox24"
		Me.TextBox24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox24.Size = New System.Drawing.Size(97, 20)
		Me.TextBox24.TabIndex = 198
		Me.TextBox25.AcceptsReturn = True
		Me.TextBox25.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox25.Location = New System.Drawing.Point(215, 144)
		Me.TextBox25.MaxLength = 0
		Me.TextBox25.Name = "TextBox25"
		Me.TextBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox25.Size = New System.Drawing.Size(97, 20)
		Me.TextBox25.TabIndex = 197
		Me.TextBox26.AcceptsReturn = True
		Me.TextBox26.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox26.Location = New System.Drawing.Point(215, 120)
		Me.TextBox26.MaxLength = 0
		Me.TextBox26.Name = "TextBox26"
		Me.TextBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox26.Size = New System.Drawing.Size(97, 20)
		Me.TextBox26.TabIndex = 196
		Me.TextBox27.AcceptsReturn = True
		Me.TextBox27.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox27.Location = New System.Drawing.Point(215, 48)
		Me.TextBox27.MaxLength = 0
		Me.TextBox27.Name = "TextBox27"
		Me.TextBox27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox27.Size = New System.Drawing.Size(97, 20)
		Me.TextBox27.TabIndex = 195
		Me.ComboBox20.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox20.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox20.Location = New System.Drawing.Point(315, 168)
		Me.ComboBox20.Name = "ComboBox20"
		Me.ComboBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox20.Size = New System.Drawing.Size(69, 21)
		Me.ComboBox20.TabIndex = 194
		Me.ComboBox21.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox21.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox21.Location = New System.Drawing.Point(315, 144)
		Me.ComboBox21.Name = "ComboBox21"
		Me.ComboBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox21.Size = New System.Drawing.Size(69, 21)
		Me.ComboBox21.TabIndex = 193
		Me.ComboBox22.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox22.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox22.Location = New System.Drawing.Point(315, 120)
		Me.ComboBox22.Name = "ComboBox22"
		Me.ComboBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox22.Size = New System.Drawing.Size(69, 21)
		Me.ComboBox22.TabIndex = 192
		Me.ComboBox23.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox23.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox23.Location = New System.Drawing.Point(315, 48)
		Me.ComboBox23.Name = "ComboBox23"
		Me.ComboBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox23.Size = New System.Drawing.Size(69, 21)
		Me.ComboBox23.TabIndex = 191
		Me.TextBox28.AcceptsReturn = True
		Me.TextBox28.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox28.Location = New System.Drawing.Point(215, 120)
		Me.TextBox28.MaxLength = 0
		Me.TextBox28.Name = "TextBox28"
		Me.TextBox28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox28.Size = New System.Drawing.Size(97, 20)
		Me.TextBox28.TabIndex = 190
		Me.ComboBox24.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox24.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox24.Location = New System.Drawing.Point(315, 120)
		Me.ComboBox24.Name = "ComboBox24"
		Me.ComboBox24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox24.Size = New System.Drawing.Size(69, 21)
		Me.ComboBox24.TabIndex = 189
		Me.TextBox29.AcceptsReturn = True
		Me.TextBox29.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox29.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox29.Location = New System.Drawing.Point(215, 48)
		Me.TextBox29.MaxLength = 0
		Me.TextBox29.Name = "TextBox29"
		Me.TextBox29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox29.Size = New System.Drawing.Size(97, 20)
		Me.TextBox29.TabIndex = 188
		Me.ComboBox25.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox25.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox25.Location = New System.Drawing.Point(315, 48)
		Me.ComboBox25.Name = "ComboBox25"
		Me.ComboBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox25.Size = New System.Drawing.Size(69, 21)
		Me.ComboBox25.TabIndex = 187
		Me.ComboBox26.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox26.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox26.Location = New System.Drawing.Point(215, 24)
		Me.ComboBox26.Name = "ComboBox26"
		Me.ComboBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox26.Size = New System.Drawing.Size(169, 21)
		Me.ComboBox26.TabIndex = 186
		Me.ComboBox27.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox27.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox27.Location = New System.Drawing.Point(315, 72)
		Me.ComboBox27.Name = "ComboBox27"
		Me.ComboBox27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox27.Size = New System.Drawing.Size(69, 21)
		Me.ComboBox27.TabIndex = 185
		Me.TextBox30.AcceptsReturn = True
		Me.TextBox30.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox30.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox30.Location = New System.Drawing.Point(215, 72)
		Me.TextBox30.MaxLength = 0
		Me.TextBox30.Name = "TextBox30"
		Me.TextBox30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox30.Size = New System.Drawing.Size(97, 20)
		Me.TextBox30.TabIndex = 184
		Me.ComboBox28.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox28.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox28.Location = New System.Drawing.Point(315, 96)
		Me.ComboBox28.Name = "ComboBox28"
		Me.ComboBox28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox28.Size = New System.Drawing.Size(69, 21)
		Me.ComboBox28.TabIndex = 183
		Me.TextBox31.AcceptsReturn = True
		Me.TextBox31.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox31.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox31.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox31.Location = New System.Drawing.Point(215, 96)
		Me.TextBox31.MaxLength = 0
		Me.TextBox31.Name = "TextBox31"
		Me.TextBox31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox31.Size = New System.Drawing.Size(97, 20)
		Me.TextBox31.TabIndex = 182
		Me.Label32.BackColor = System.Drawing.SystemColors.Control
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Location = New System.Drawing.Point(8, 120)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(161, 17)
		Me.Label32.TabIndex = 207
		Me.Label32.Text = "Medium temperature:"
		Me.Label33.BackColor = System.Drawing.SystemColors.Control
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Location = New System.Drawing.Point(8, 48)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(211, 17)
		Me.Label33.TabIndex = 206
		Me.Label33.Text = "Overall heat tranfer coefficient * area: "
		Me.Label34.BackColor = System.Drawing.SystemColors.Control
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label34.Location = New System.Drawing.Point(8, 120)
		Me.Label34.Name = "Label34"
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label34.Size = New System.Drawing.Size(141, 17)
		Me.Label34.TabIndex = 205
		Me.Label34.Text = "Medium flow rate:"
		Me.Label35.BackColor = System.Drawing.SystemColors.Control
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label35.Location = New System.Drawing.Point(8, 144)
		Me.Label35.Name = "Label35"
		Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label35.Size = New System.Drawing.Size(201, 17)
		Me.Label35.TabIndex = 204
		Me.Label35.Text = "Medium heat capacity:"
		Me.Label36.BackColor = System.Drawing.SystemColors.Control
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label36.Location = New System.Drawing.Point(8, 168)
		Me.Label36.Name = "Label36"
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label36.Size = New System.Drawing.Size(201, 17)
		Me.Label36.TabIndex = 203
		Me.Label36.Text = "Medium inlet temperature:"
		Me.Label37.BackColor = System.Drawing.SystemColors.Control
		Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label37.Location = New System.Drawing.Point(8, 48)
		Me.Label37.Name = "Label37"
		Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label37.Size = New System.Drawing.Size(145, 17)
		Me.Label37.TabIndex = 202
		Me.Label37.Text = "Specified duty:"
		Me.Label38.BackColor = System.Drawing.SystemColors.Control
		Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label38.Location = New System.Drawing.Point(8, 24)
		Me.Label38.Name = "Label38"
		Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label38.Size = New System.Drawing.Size(141, 17)
		Me.Label38.TabIndex = 201
		Me.Label38.Text = "Cooling option:"
		Me.Label39.BackColor = System.Drawing.SystemColors.Control
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label39.Location = New System.Drawing.Point(8, 72)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(201, 17)
		Me.Label39.TabIndex = 200
		Me.Label39.Text = "Heat transfer surface top level:"
		Me.Label40.BackColor = System.Drawing.SystemColors.Control
		Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label40.Location = New System.Drawing.Point(8, 96)
		Me.Label40.Name = "Label40"
		Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label40.Size = New System.Drawing.Size(211, 17)
		Me.Label40.TabIndex = 199
		Me.Label40.Text = "Heat transfer surface bottom level:"
		Me.TabPage7.Controls.Add(GroupBox10)
		Me.TabPage7.Controls.Add(GroupBox11)
		Me.TabPage7.Location = New System.Drawing.Point(4, 22)
		Me.TabPage7.Name = "TabPage7"
		Me.TabPage7.Size = New System.Drawing.Size(463, 303)
		Me.TabPage7.TabIndex = 2
		Me.TabPage7.Text = "Equipment"
		Me.GroupBox10.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox10.Controls.Add(CheckBox3)
		Me.GroupBox10.Controls.Add(ComboBox29)
		Me.GroupBox10.Controls.Add(ComboBox30)
		Me.GroupBox10.Controls.Add(CheckBox4)
		Me.GroupBox10.Controls.Add(Label41)
		Me.GroupBox10.Controls.Add(Label42)
		Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox10.Location = New System.Drawing.Point(8, 12)
		Me.GroupBox10.Name = "GroupBox10"
		Me.GroupBox10.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox10.Size = New System.Drawing.Size(439, 117)
		Me.GroupBox10.TabIndex = 208
		Me.GroupBox10.TabStop = False
		Me.GroupBox10.Text = "Parameter Settings"
		Me.CheckBox3.BackColor = System.Drawing.SystemColors.Control
		Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox3.Location = New System.Drawing.Point(12, 71)
		Me.CheckBox3.Name = "CheckBox3"
		Me.CheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox3.Size = New System.Drawing.Size(230, 16)
		Me.CheckBox3.TabIndex = 212
		Me.CheckBox3.Text = "Model environmental heat transfer"
		Me.CheckBox3.UseVisualStyleBackColor = False
		Me.ComboBox29.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox29.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox29.Location = New System.Drawing.Point(248, 19)
		Me.ComboBox29.Name = "ComboBox29"
		Me.ComboBox29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox29.Size = New System.Drawing.Size(153, 21)
		Me.ComboBox29.TabIndex = 211
	End Sub
#End Region 
End Class
