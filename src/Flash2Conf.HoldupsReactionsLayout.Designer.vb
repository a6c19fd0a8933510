Partial Class Flash2Conf
	Inherits DynamicsShared.UserControlBase
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Dim Appearance75 As New Infragistics.Win.Appearance
		Dim Appearance76 As New Infragistics.Win.Appearance
		Dim Appearance77 As New Infragistics.Win.Appearance
		Dim Appearance78 As New Infragistics.Win.Appearance
		Dim Appearance79 As New Infragistics.Win.Appearance
		Dim Appearance80 As New Infragistics.Win.Appearance
		Dim Appearance81 As New Infragistics.Win.Appearance
		Dim Appearance82 As New Infragistics.Win.Appearance
		Dim Appearance83 As New Infragistics.Win.Appearance
		Dim Appearance84 As New Infragistics.Win.Appearance
		Dim Appearance85 As New Infragistics.Win.Appearance
		Dim Appearance86 As New Infragistics.Win.Appearance
		Dim Appearance87 As New Infragistics.Win.Appearance
		Dim Appearance88 As New Infragistics.Win.Appearance
		Dim Appearance89 As New Infragistics.Win.Appearance
		Me.txtaint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtaint.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtaint.Location = New System.Drawing.Point(222, 20)
		Me.txtaint.MaxLength = 0
		Me.txtaint.Name = "txtaint"
		Me.txtaint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtaint.Size = New System.Drawing.Size(89, 20)
		Me.txtaint.TabIndex = 223
		Me.cboaintuom.BackColor = System.Drawing.SystemColors.Window
		Me.cboaintuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboaintuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboaintuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboaintuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboaintuom.Location = New System.Drawing.Point(317, 20)
		Me.cboaintuom.Name = "cboaintuom"
		Me.cboaintuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboaintuom.Size = New System.Drawing.Size(88, 21)
		Me.cboaintuom.TabIndex = 222
		Me.txtmint.AcceptsReturn = True
		Me.txtmint.BackColor = System.Drawing.SystemColors.Window
		Me.txtmint.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtmint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtmint.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtmint.Location = New System.Drawing.Point(222, 44)
		Me.txtmint.MaxLength = 0
		Me.txtmint.Name = "txtmint"
		Me.txtmint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtmint.Size = New System.Drawing.Size(89, 20)
		Me.txtmint.TabIndex = 221
		Me.cbomintuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbomintuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbomintuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbomintuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbomintuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbomintuom.Location = New System.Drawing.Point(317, 45)
		Me.cbomintuom.Name = "cbomintuom"
		Me.cbomintuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbomintuom.Size = New System.Drawing.Size(88, 21)
		Me.cbomintuom.TabIndex = 220
		Me.txtcpint.AcceptsReturn = True
		Me.txtcpint.BackColor = System.Drawing.SystemColors.Window
		Me.txtcpint.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtcpint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtcpint.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtcpint.Location = New System.Drawing.Point(222, 68)
		Me.txtcpint.MaxLength = 0
		Me.txtcpint.Name = "txtcpint"
		Me.txtcpint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtcpint.Size = New System.Drawing.Size(89, 20)
		Me.txtcpint.TabIndex = 219
		Me.cbocpintuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbocpintuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbocpintuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbocpintuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbocpintuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbocpintuom.Location = New System.Drawing.Point(317, 69)
		Me.cbocpintuom.Name = "cbocpintuom"
		Me.cbocpintuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbocpintuom.Size = New System.Drawing.Size(88, 21)
		Me.cbocpintuom.TabIndex = 218
		Me.txtuint.AcceptsReturn = True
		Me.txtuint.BackColor = System.Drawing.SystemColors.Window
		Me.txtuint.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtuint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtuint.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtuint.Location = New System.Drawing.Point(222, 92)
		Me.txtuint.MaxLength = 0
		Me.txtuint.Name = "txtuint"
		Me.txtuint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtuint.Size = New System.Drawing.Size(89, 20)
		Me.txtuint.TabIndex = 217
		Me.cbouintuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbouintuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbouintuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbouintuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbouintuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbouintuom.Location = New System.Drawing.Point(317, 93)
		Me.cbouintuom.Name = "cbouintuom"
		Me.cbouintuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbouintuom.Size = New System.Drawing.Size(88, 21)
		Me.cbouintuom.TabIndex = 216
		Me.lbluwall.BackColor = System.Drawing.SystemColors.Control
		Me.lbluwall.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbluwall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbluwall.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbluwall.Location = New System.Drawing.Point(12, 120)
		Me.lbluwall.Name = "lbluwall"
		Me.lbluwall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbluwall.Size = New System.Drawing.Size(177, 17)
		Me.lbluwall.TabIndex = 236
		Me.lbluwall.Text = "Heat transfer coefficient of vessel:"
		Me.lbluvwall.BackColor = System.Drawing.SystemColors.Control
		Me.lbluvwall.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbluvwall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbluvwall.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbluvwall.Location = New System.Drawing.Point(12, 144)
		Me.lbluvwall.Name = "lbluvwall"
		Me.lbluvwall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbluvwall.Size = New System.Drawing.Size(165, 17)
		Me.lbluvwall.TabIndex = 235
		Me.lbluvwall.Text = "Vapor heat transfer coefficient: "
		Me.lblulwall.BackColor = System.Drawing.SystemColors.Control
		Me.lblulwall.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblulwall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblulwall.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblulwall.Location = New System.Drawing.Point(12, 168)
		Me.lblulwall.Name = "lblulwall"
		Me.lblulwall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblulwall.Size = New System.Drawing.Size(165, 17)
		Me.lblulwall.TabIndex = 234
		Me.lblulwall.Text = "Liquid heat transfer coefficient:"
		Me.lblaint.BackColor = System.Drawing.SystemColors.Control
		Me.lblaint.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblaint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblaint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblaint.Location = New System.Drawing.Point(12, 24)
		Me.lblaint.Name = "lblaint"
		Me.lblaint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblaint.Size = New System.Drawing.Size(177, 17)
		Me.lblaint.TabIndex = 233
		Me.lblaint.Text = "Heat transfer area of internals:"
		Me.lblmint.BackColor = System.Drawing.SystemColors.Control
		Me.lblmint.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblmint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblmint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblmint.Location = New System.Drawing.Point(12, 48)
		Me.lblmint.Name = "lblmint"
		Me.lblmint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblmint.Size = New System.Drawing.Size(153, 17)
		Me.lblmint.TabIndex = 232
		Me.lblmint.Text = "Mass of internals:"
		Me.lblcpint.BackColor = System.Drawing.SystemColors.Control
		Me.lblcpint.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcpint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcpint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcpint.Location = New System.Drawing.Point(12, 72)
		Me.lblcpint.Name = "lblcpint"
		Me.lblcpint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcpint.Size = New System.Drawing.Size(177, 17)
		Me.lblcpint.TabIndex = 231
		Me.lblcpint.Text = "Heat capacity of internals:"
		Me.lbluint.BackColor = System.Drawing.SystemColors.Control
		Me.lbluint.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbluint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbluint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbluint.Location = New System.Drawing.Point(12, 96)
		Me.lbluint.Name = "lbluint"
		Me.lbluint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbluint.Size = New System.Drawing.Size(188, 17)
		Me.lbluint.TabIndex = 230
		Me.lbluint.Text = "Heat transfer coefficient of internals:"
		Me._SSTabrcstrconfig_TabPage4.Controls.Add(FrmInert)
		Me._SSTabrcstrconfig_TabPage4.Controls.Add(Frmpsoec)
		Me._SSTabrcstrconfig_TabPage4.Controls.Add(frmSpecStat)
		Me._SSTabrcstrconfig_TabPage4.Location = New System.Drawing.Point(4, 22)
		Me._SSTabrcstrconfig_TabPage4.Name = "_SSTabrcstrconfig_TabPage4"
		Me._SSTabrcstrconfig_TabPage4.Size = New System.Drawing.Size(497, 386)
		Me._SSTabrcstrconfig_TabPage4.TabIndex = 4
		Me._SSTabrcstrconfig_TabPage4.Text = "Holdups"
		Me.FrmInert.BackColor = System.Drawing.SystemColors.Control
		Me.FrmInert.Controls.Add(cboInert)
		Me.FrmInert.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FrmInert.Location = New System.Drawing.Point(13, 3)
		Me.FrmInert.Name = "FrmInert"
		Me.FrmInert.Padding = New System.Windows.Forms.Padding(0)
		Me.FrmInert.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FrmInert.Size = New System.Drawing.Size(234, 49)
		Me.FrmInert.TabIndex = 67
		Me.FrmInert.TabStop = False
		Me.FrmInert.Text = "Pad Component"
		Me.cboInert.BackColor = System.Drawing.SystemColors.Window
		Me.cboInert.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboInert.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboInert.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboInert.Location = New System.Drawing.Point(12, 18)
		Me.cboInert.Name = "cboInert"
		Me.cboInert.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboInert.Size = New System.Drawing.Size(158, 21)
		Me.cboInert.TabIndex = 65
		Me.Frmpsoec.BackColor = System.Drawing.SystemColors.Control
		Me.Frmpsoec.Controls.Add(Chkpspec)
		Me.Frmpsoec.Controls.Add(cbopressuom)
		Me.Frmpsoec.Controls.Add(txtpress)
		Me.Frmpsoec.Controls.Add(Chktspec)
		Me.Frmpsoec.Controls.Add(txttemp)
		Me.Frmpsoec.Controls.Add(cbotempuom)
		Me.Frmpsoec.Controls.Add(Chktmass)
		Me.Frmpsoec.Controls.Add(txttmass)
		Me.Frmpsoec.Controls.Add(cbotmassuom)
		Me.Frmpsoec.Controls.Add(cbovolluom)
		Me.Frmpsoec.Controls.Add(txtvoll)
		Me.Frmpsoec.Controls.Add(Chkvlspec)
		Me.Frmpsoec.Controls.Add(chkadspec)
		Me.Frmpsoec.Controls.Add(txtad)
		Me.Frmpsoec.Controls.Add(cbotmolesuom)
		Me.Frmpsoec.Controls.Add(txttmoles)
		Me.Frmpsoec.Controls.Add(chktmoles)
		Me.Frmpsoec.Controls.Add(frmInitialComposition)
		Me.Frmpsoec.Controls.Add(lblpress)
		Me.Frmpsoec.Controls.Add(lbltemp)
		Me.Frmpsoec.Controls.Add(lbltmass)
		Me.Frmpsoec.Controls.Add(lblvoll)
		Me.Frmpsoec.Controls.Add(lblad)
		Me.Frmpsoec.Controls.Add(lbltmoles)
		Me.Frmpsoec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmpsoec.Location = New System.Drawing.Point(13, 59)
		Me.Frmpsoec.Name = "Frmpsoec"
		Me.Frmpsoec.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmpsoec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmpsoec.Size = New System.Drawing.Size(473, 305)
		Me.Frmpsoec.TabIndex = 66
		Me.Frmpsoec.TabStop = False
		Me.Frmpsoec.Text = "Initial Conditions"
		Me.Chkpspec.BackColor = System.Drawing.SystemColors.Control
		Me.Chkpspec.Cursor = System.Windows.Forms.Cursors.Default
		Me.Chkpspec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Chkpspec.Location = New System.Drawing.Point(12, 16)
		Me.Chkpspec.Name = "Chkpspec"
		Me.Chkpspec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Chkpspec.Size = New System.Drawing.Size(215, 17)
		Me.Chkpspec.TabIndex = 57
		Me.Chkpspec.Text = "Specify initial pressure"
		Me.Chkpspec.UseVisualStyleBackColor = False
		Me.cbopressuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbopressuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbopressuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbopressuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbopressuom.Location = New System.Drawing.Point(366, 12)
		Me.cbopressuom.Name = "cbopressuom"
		Me.cbopressuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbopressuom.Size = New System.Drawing.Size(72, 21)
		Me.cbopressuom.TabIndex = 56
		Me.txtpress.AcceptsReturn = True
		Me.txtpress.BackColor = System.Drawing.SystemColors.Window
		Me.txtpress.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtpress.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtpress.Location = New System.Drawing.Point(275, 12)
		Me.txtpress.MaxLength = 0
		Me.txtpress.Name = "txtpress"
		Me.txtpress.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtpress.Size = New System.Drawing.Size(86, 20)
		Me.txtpress.TabIndex = 55
		Me.Chktspec.BackColor = System.Drawing.SystemColors.Control
		Me.Chktspec.Cursor = System.Windows.Forms.Cursors.Default
		Me.Chktspec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Chktspec.Location = New System.Drawing.Point(12, 40)
		Me.Chktspec.Name = "Chktspec"
		Me.Chktspec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Chktspec.Size = New System.Drawing.Size(215, 17)
		Me.Chktspec.TabIndex = 54
		Me.Chktspec.Text = "Specify initial temperature"
		Me.Chktspec.UseVisualStyleBackColor = False
		Me.txttemp.AcceptsReturn = True
		Me.txttemp.BackColor = System.Drawing.SystemColors.Window
		Me.txttemp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txttemp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txttemp.Location = New System.Drawing.Point(275, 36)
		Me.txttemp.MaxLength = 0
		Me.txttemp.Name = "txttemp"
		Me.txttemp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txttemp.Size = New System.Drawing.Size(86, 20)
		Me.txttemp.TabIndex = 53
		Me.cbotempuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbotempuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbotempuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbotempuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbotempuom.Location = New System.Drawing.Point(366, 36)
		Me.cbotempuom.Name = "cbotempuom"
		Me.cbotempuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbotempuom.Size = New System.Drawing.Size(72, 21)
		Me.cbotempuom.TabIndex = 52
		Me.Chktmass.BackColor = System.Drawing.SystemColors.Control
		Me.Chktmass.Cursor = System.Windows.Forms.Cursors.Default
		Me.Chktmass.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Chktmass.Location = New System.Drawing.Point(12, 64)
		Me.Chktmass.Name = "Chktmass"
		Me.Chktmass.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Chktmass.Size = New System.Drawing.Size(194, 17)
		Me.Chktmass.TabIndex = 51
		Me.Chktmass.Text = "Specify initial total mass"
		Me.Chktmass.UseVisualStyleBackColor = False
		Me.txttmass.AcceptsReturn = True
		Me.txttmass.BackColor = System.Drawing.SystemColors.Window
		Me.txttmass.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txttmass.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txttmass.Location = New System.Drawing.Point(275, 60)
		Me.txttmass.MaxLength = 0
		Me.txttmass.Name = "txttmass"
		Me.txttmass.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txttmass.Size = New System.Drawing.Size(86, 20)
		Me.txttmass.TabIndex = 50
		Me.cbotmassuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbotmassuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbotmassuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbotmassuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbotmassuom.Location = New System.Drawing.Point(366, 60)
		Me.cbotmassuom.Name = "cbotmassuom"
		Me.cbotmassuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbotmassuom.Size = New System.Drawing.Size(72, 21)
		Me.cbotmassuom.TabIndex = 49
		Me.cbovolluom.BackColor = System.Drawing.SystemColors.Window
		Me.cbovolluom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbovolluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbovolluom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbovolluom.Location = New System.Drawing.Point(366, 108)
		Me.cbovolluom.Name = "cbovolluom"
		Me.cbovolluom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbovolluom.Size = New System.Drawing.Size(72, 21)
		Me.cbovolluom.TabIndex = 48
		Me.txtvoll.AcceptsReturn = True
		Me.txtvoll.BackColor = System.Drawing.SystemColors.Window
		Me.txtvoll.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtvoll.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtvoll.Location = New System.Drawing.Point(275, 108)
		Me.txtvoll.MaxLength = 0
		Me.txtvoll.Name = "txtvoll"
		Me.txtvoll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtvoll.Size = New System.Drawing.Size(86, 20)
		Me.txtvoll.TabIndex = 47
		Me.Chkvlspec.BackColor = System.Drawing.SystemColors.Control
		Me.Chkvlspec.Cursor = System.Windows.Forms.Cursors.Default
		Me.Chkvlspec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Chkvlspec.Location = New System.Drawing.Point(12, 112)
		Me.Chkvlspec.Name = "Chkvlspec"
		Me.Chkvlspec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Chkvlspec.Size = New System.Drawing.Size(215, 17)
		Me.Chkvlspec.TabIndex = 46
		Me.Chkvlspec.Text = "Specify initial liquid volume"
		Me.Chkvlspec.UseVisualStyleBackColor = False
		Me.chkadspec.BackColor = System.Drawing.SystemColors.Control
		Me.chkadspec.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkadspec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkadspec.Location = New System.Drawing.Point(12, 132)
		Me.chkadspec.Name = "chkadspec"
		Me.chkadspec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkadspec.Size = New System.Drawing.Size(219, 23)
		Me.chkadspec.TabIndex = 45
		Me.chkadspec.Text = "Specify initial vapor volume fraction"
		Me.chkadspec.UseVisualStyleBackColor = False
		Me.txtad.AcceptsReturn = True
		Me.txtad.BackColor = System.Drawing.SystemColors.Window
		Me.txtad.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtad.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtad.Location = New System.Drawing.Point(275, 132)
		Me.txtad.MaxLength = 0
		Me.txtad.Name = "txtad"
		Me.txtad.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtad.Size = New System.Drawing.Size(86, 20)
		Me.txtad.TabIndex = 44
		Me.cbotmolesuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbotmolesuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbotmolesuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbotmolesuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbotmolesuom.Location = New System.Drawing.Point(366, 84)
		Me.cbotmolesuom.Name = "cbotmolesuom"
		Me.cbotmolesuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbotmolesuom.Size = New System.Drawing.Size(72, 21)
		Me.cbotmolesuom.TabIndex = 43
		Me.txttmoles.AcceptsReturn = True
		Me.txttmoles.BackColor = System.Drawing.SystemColors.Window
		Me.txttmoles.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txttmoles.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txttmoles.Location = New System.Drawing.Point(275, 84)
		Me.txttmoles.MaxLength = 0
		Me.txttmoles.Name = "txttmoles"
		Me.txttmoles.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txttmoles.Size = New System.Drawing.Size(86, 20)
		Me.txttmoles.TabIndex = 42
		Me.chktmoles.BackColor = System.Drawing.SystemColors.Control
		Me.chktmoles.Cursor = System.Windows.Forms.Cursors.Default
		Me.chktmoles.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chktmoles.Location = New System.Drawing.Point(12, 88)
		Me.chktmoles.Name = "chktmoles"
		Me.chktmoles.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chktmoles.Size = New System.Drawing.Size(215, 17)
		Me.chktmoles.TabIndex = 41
		Me.chktmoles.Text = "Specify initial  total moles"
		Me.chktmoles.UseVisualStyleBackColor = False
		Me.frmInitialComposition.BackColor = System.Drawing.SystemColors.Control
		Me.frmInitialComposition.Controls.Add(UltraGrid1)
		Me.frmInitialComposition.Controls.Add(cmdNormalize)
		Me.frmInitialComposition.Controls.Add(_cboinitbasis_2)
		Me.frmInitialComposition.Controls.Add(_cboinitbasis_0)
		Me.frmInitialComposition.Controls.Add(cbocompuom)
		Me.frmInitialComposition.Controls.Add(_cboinitbasis_1)
		Me.frmInitialComposition.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmInitialComposition.Location = New System.Drawing.Point(8, 161)
		Me.frmInitialComposition.Name = "frmInitialComposition"
		Me.frmInitialComposition.Padding = New System.Windows.Forms.Padding(0)
		Me.frmInitialComposition.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmInitialComposition.Size = New System.Drawing.Size(457, 140)
		Me.frmInitialComposition.TabIndex = 33
		Me.frmInitialComposition.TabStop = False
		Me.frmInitialComposition.Text = "Initial Composition"
		Appearance75.BackColor = System.Drawing.SystemColors.Window
		Appearance75.BorderColor = System.Drawing.SystemColors.InactiveCaption
		Me.UltraGrid1.DisplayLayout.Appearance = Appearance75
		Me.UltraGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
		Me.UltraGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
		Appearance76.BackColor = System.Drawing.SystemColors.ActiveBorder
		Appearance76.BackColor2 = System.Drawing.SystemColors.ControlDark
		Appearance76.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Appearance76.BorderColor = System.Drawing.SystemColors.Window
		Me.UltraGrid1.DisplayLayout.GroupByBox.Appearance = Appearance76
		Appearance77.ForeColor = System.Drawing.SystemColors.GrayText
		Me.UltraGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance77
		Me.UltraGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
		Appearance78.BackColor = System.Drawing.SystemColors.ControlLightLight
		Appearance78.BackColor2 = System.Drawing.SystemColors.Control
		Appearance78.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
		Appearance78.ForeColor = System.Drawing.SystemColors.GrayText
		Me.UltraGrid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance78
		Me.UltraGrid1.DisplayLayout.MaxColScrollRegions = 1
		Me.UltraGrid1.DisplayLayout.MaxRowScrollRegions = 1
		Appearance79.BackColor = System.Drawing.SystemColors.Window
		Appearance79.ForeColor = System.Drawing.SystemColors.ControlText
		Me.UltraGrid1.DisplayLayout.Override.ActiveCellAppearance = Appearance79
		Appearance80.BackColor = System.Drawing.SystemColors.Highlight
		Appearance80.ForeColor = System.Drawing.SystemColors.HighlightText
		Me.UltraGrid1.DisplayLayout.Override.ActiveRowAppearance = Appearance80
		Me.UltraGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
		Me.UltraGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
		Appearance81.BackColor = System.Drawing.SystemColors.Window
		Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance81
		Appearance82.BorderColor = System.Drawing.Color.Silver
		Appearance82.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
		Me.UltraGrid1.DisplayLayout.Override.CellAppearance = Appearance82
		Me.UltraGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
		Me.UltraGrid1.DisplayLayout.Override.CellPadding = 0
		Appearance83.BackColor = System.Drawing.SystemColors.Control
		Appearance83.BackColor2 = System.Drawing.SystemColors.ControlDark
		Appearance83.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
		Appearance83.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
		Appearance83.BorderColor = System.Drawing.SystemColors.Window
		Me.UltraGrid1.DisplayLayout.Override.GroupByRowAppearance = Appearance83
		Appearance84.TextHAlignAsString = "Left"
		Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = Appearance84
		Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
		Me.UltraGrid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
		Appearance85.BackColor = System.Drawing.SystemColors.Window
		Appearance85.BorderColor = System.Drawing.Color.Silver
		Me.UltraGrid1.DisplayLayout.Override.RowAppearance = Appearance85
		Me.UltraGrid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
		Appearance86.BackColor = System.Drawing.SystemColors.ControlLight
		Me.UltraGrid1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance86
		Me.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
		Me.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
		Me.UltraGrid1.Location = New System.Drawing.Point(114, 20)
		Me.UltraGrid1.Name = "UltraGrid1"
		Me.UltraGrid1.Size = New System.Drawing.Size(243, 93)
		Me.UltraGrid1.TabIndex = 41
		Me.UltraGrid1.Text = "UltraGrid1"
		Me.cmdNormalize.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNormalize.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNormalize.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNormalize.Location = New System.Drawing.Point(379, 98)
		Me.cmdNormalize.Name = "cmdNormalize"
		Me.cmdNormalize.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNormalize.Size = New System.Drawing.Size(69, 23)
		Me.cmdNormalize.TabIndex = 40
		Me.cmdNormalize.Text = "Normalize"
		Me.cmdNormalize.UseVisualStyleBackColor = False
		Me._cboinitbasis_2.BackColor = System.Drawing.SystemColors.Window
		Me._cboinitbasis_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboinitbasis_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cboinitbasis_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cboinitbasis_2.Location = New System.Drawing.Point(8, 20)
		Me._cboinitbasis_2.Name = "_cboinitbasis_2"
		Me._cboinitbasis_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboinitbasis_2.Size = New System.Drawing.Size(85, 21)
		Me._cboinitbasis_2.TabIndex = 39
		Me._cboinitbasis_0.BackColor = System.Drawing.SystemColors.Window
		Me._cboinitbasis_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboinitbasis_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cboinitbasis_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cboinitbasis_0.Location = New System.Drawing.Point(8, 44)
		Me._cboinitbasis_0.Name = "_cboinitbasis_0"
		Me._cboinitbasis_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboinitbasis_0.Size = New System.Drawing.Size(85, 21)
		Me._cboinitbasis_0.TabIndex = 38
		Me.cbocompuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbocompuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbocompuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbocompuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbocompuom.Location = New System.Drawing.Point(8, 92)
		Me.cbocompuom.Name = "cbocompuom"
		Me.cbocompuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbocompuom.Size = New System.Drawing.Size(85, 21)
		Me.cbocompuom.TabIndex = 37
		Me._cboinitbasis_1.BackColor = System.Drawing.SystemColors.Window
		Me._cboinitbasis_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboinitbasis_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cboinitbasis_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cboinitbasis_1.Location = New System.Drawing.Point(8, 68)
		Me._cboinitbasis_1.Name = "_cboinitbasis_1"
		Me._cboinitbasis_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboinitbasis_1.Size = New System.Drawing.Size(85, 21)
		Me._cboinitbasis_1.TabIndex = 36
		Me.lblpress.BackColor = System.Drawing.SystemColors.Control
		Me.lblpress.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblpress.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblpress.Location = New System.Drawing.Point(237, 16)
		Me.lblpress.Name = "lblpress"
		Me.lblpress.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblpress.Size = New System.Drawing.Size(40, 17)
		Me.lblpress.TabIndex = 63
		Me.lblpress.Text = "Value:"
		Me.lbltemp.BackColor = System.Drawing.SystemColors.Control
		Me.lbltemp.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbltemp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbltemp.Location = New System.Drawing.Point(237, 40)
		Me.lbltemp.Name = "lbltemp"
		Me.lbltemp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbltemp.Size = New System.Drawing.Size(40, 17)
		Me.lbltemp.TabIndex = 62
		Me.lbltemp.Text = "Value:"
		Me.lbltmass.BackColor = System.Drawing.SystemColors.Control
		Me.lbltmass.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbltmass.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbltmass.Location = New System.Drawing.Point(237, 64)
		Me.lbltmass.Name = "lbltmass"
		Me.lbltmass.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbltmass.Size = New System.Drawing.Size(40, 17)
		Me.lbltmass.TabIndex = 61
		Me.lbltmass.Text = "Value:"
		Me.lblvoll.BackColor = System.Drawing.SystemColors.Control
		Me.lblvoll.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblvoll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblvoll.Location = New System.Drawing.Point(237, 112)
		Me.lblvoll.Name = "lblvoll"
		Me.lblvoll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblvoll.Size = New System.Drawing.Size(40, 17)
		Me.lblvoll.TabIndex = 60
		Me.lblvoll.Text = "Value:"
		Me.lblad.BackColor = System.Drawing.SystemColors.Control
		Me.lblad.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblad.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblad.Location = New System.Drawing.Point(237, 137)
		Me.lblad.Name = "lblad"
		Me.lblad.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblad.Size = New System.Drawing.Size(40, 17)
		Me.lblad.TabIndex = 59
		Me.lblad.Text = "Value:"
		Me.lbltmoles.BackColor = System.Drawing.SystemColors.Control
		Me.lbltmoles.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbltmoles.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbltmoles.Location = New System.Drawing.Point(237, 88)
		Me.lbltmoles.Name = "lbltmoles"
		Me.lbltmoles.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbltmoles.Size = New System.Drawing.Size(40, 17)
		Me.lbltmoles.TabIndex = 58
		Me.lbltmoles.Text = "Value:"
		Me.frmSpecStat.BackColor = System.Drawing.SystemColors.Control
		Me.frmSpecStat.Controls.Add(lblDOF)
		Me.frmSpecStat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmSpecStat.Location = New System.Drawing.Point(253, 3)
		Me.frmSpecStat.Name = "frmSpecStat"
		Me.frmSpecStat.Padding = New System.Windows.Forms.Padding(0)
		Me.frmSpecStat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmSpecStat.Size = New System.Drawing.Size(233, 49)
		Me.frmSpecStat.TabIndex = 65
		Me.frmSpecStat.TabStop = False
		Me.frmSpecStat.Text = "Simulation Spec. Status"
		Me.lblDOF.BackColor = System.Drawing.SystemColors.Control
		Me.lblDOF.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDOF.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDOF.Location = New System.Drawing.Point(8, 20)
		Me.lblDOF.Name = "lblDOF"
		Me.lblDOF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDOF.Size = New System.Drawing.Size(117, 21)
		Me.lblDOF.TabIndex = 5
		Me.lblDOF.Text = "OK"
		Me._SSTabrcstrconfig_TabPage5.Controls.Add(frmreacobj)
		Me._SSTabrcstrconfig_TabPage5.Controls.Add(frmAct)
		Me._SSTabrcstrconfig_TabPage5.Controls.Add(cmdEditRxn)
		Me._SSTabrcstrconfig_TabPage5.Controls.Add(NewReactionButton)
		Me._SSTabrcstrconfig_TabPage5.Controls.Add(RcStrSwitchCheck)
		Me._SSTabrcstrconfig_TabPage5.Location = New System.Drawing.Point(4, 22)
		Me._SSTabrcstrconfig_TabPage5.Name = "_SSTabrcstrconfig_TabPage5"
		Me._SSTabrcstrconfig_TabPage5.Size = New System.Drawing.Size(497, 386)
		Me._SSTabrcstrconfig_TabPage5.TabIndex = 5
		Me._SSTabrcstrconfig_TabPage5.Text = "Reactions"
		Me.frmreacobj.BackColor = System.Drawing.SystemColors.Control
		Me.frmreacobj.Controls.Add(txtusrids)
		Me.frmreacobj.Controls.Add(Frame2)
		Me.frmreacobj.Controls.Add(Frame3)
		Me.frmreacobj.Controls.Add(cmdUnsel)
		Me.frmreacobj.Controls.Add(cmdSelAll)
		Me.frmreacobj.Controls.Add(cmdUnselAll)
		Me.frmreacobj.Controls.Add(cmdSel)
		Me.frmreacobj.Controls.Add(cmdEditUReactions)
		Me.frmreacobj.Controls.Add(lblusrids)
		Me.frmreacobj.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmreacobj.Location = New System.Drawing.Point(14, 39)
		Me.frmreacobj.Name = "frmreacobj"
		Me.frmreacobj.Padding = New System.Windows.Forms.Padding(0)
		Me.frmreacobj.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmreacobj.Size = New System.Drawing.Size(472, 153)
		Me.frmreacobj.TabIndex = 128
		Me.frmreacobj.TabStop = False
		Me.frmreacobj.Text = "Reaction types"
		Me.txtusrids.AcceptsReturn = True
		Me.txtusrids.BackColor = System.Drawing.SystemColors.Window
		Me.txtusrids.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtusrids.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtusrids.Location = New System.Drawing.Point(167, 120)
		Me.txtusrids.MaxLength = 0
		Me.txtusrids.Name = "txtusrids"
		Me.txtusrids.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtusrids.Size = New System.Drawing.Size(57, 20)
		Me.txtusrids.TabIndex = 27
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(List1)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(8, 16)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(147, 94)
		Me.Frame2.TabIndex = 25
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Available reaction sets"
		Me.List1.BackColor = System.Drawing.SystemColors.Window
		Me.List1.Cursor = System.Windows.Forms.Cursors.Default
		Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.List1.Location = New System.Drawing.Point(8, 16)
		Me.List1.Name = "List1"
		Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.List1.Size = New System.Drawing.Size(130, 56)
		Me.List1.TabIndex = 26
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(List2)
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(227, 16)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(147, 94)
		Me.Frame3.TabIndex = 23
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "Selected reaction sets"
		Me.List2.BackColor = System.Drawing.SystemColors.Window
		Me.List2.Cursor = System.Windows.Forms.Cursors.Default
		Me.List2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.List2.Location = New System.Drawing.Point(8, 16)
		Me.List2.Name = "List2"
		Me.List2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.List2.Size = New System.Drawing.Size(130, 56)
		Me.List2.TabIndex = 24
		Me.cmdUnsel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUnsel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUnsel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnsel.Location = New System.Drawing.Point(174, 65)
		Me.cmdUnsel.Name = "cmdUnsel"
		Me.cmdUnsel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUnsel.Size = New System.Drawing.Size(35, 20)
		Me.cmdUnsel.TabIndex = 22
		Me.cmdUnsel.Text = "<"
		Me.cmdUnsel.UseVisualStyleBackColor = False
		Me.cmdSelAll.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSelAll.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSelAll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSelAll.Location = New System.Drawing.Point(174, 42)
		Me.cmdSelAll.Name = "cmdSelAll"
		Me.cmdSelAll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSelAll.Size = New System.Drawing.Size(35, 20)
		Me.cmdSelAll.TabIndex = 21
		Me.cmdSelAll.Text = ">>"
		Me.cmdSelAll.UseVisualStyleBackColor = False
		Me.cmdUnselAll.BackColor = System.Drawing.SystemColors.Control
		Me.cmdUnselAll.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdUnselAll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdUnselAll.Location = New System.Drawing.Point(174, 88)
		Me.cmdUnselAll.Name = "cmdUnselAll"
		Me.cmdUnselAll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdUnselAll.Size = New System.Drawing.Size(35, 20)
		Me.cmdUnselAll.TabIndex = 20
		Me.cmdUnselAll.Text = "<<"
		Me.cmdUnselAll.UseVisualStyleBackColor = False
		Me.cmdSel.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSel.Location = New System.Drawing.Point(174, 18)
		Me.cmdSel.Name = "cmdSel"
		Me.cmdSel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSel.Size = New System.Drawing.Size(35, 20)
		Me.cmdSel.TabIndex = 19
		Me.cmdSel.Text = ">"
		Me.cmdSel.UseVisualStyleBackColor = False
		Me.cmdEditUReactions.BackColor = System.Drawing.SystemColors.Control
		Me.cmdEditUReactions.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdEditUReactions.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdEditUReactions.Location = New System.Drawing.Point(240, 120)
		Me.cmdEditUReactions.Name = "cmdEditUReactions"
		Me.cmdEditUReactions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdEditUReactions.Size = New System.Drawing.Size(57, 21)
		Me.cmdEditUReactions.TabIndex = 18
		Me.cmdEditUReactions.Text = "Edit"
		Me.cmdEditUReactions.UseVisualStyleBackColor = False
		Me.lblusrids.BackColor = System.Drawing.SystemColors.Control
		Me.lblusrids.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblusrids.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblusrids.Location = New System.Drawing.Point(8, 123)
		Me.lblusrids.Name = "lblusrids"
		Me.lblusrids.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblusrids.Size = New System.Drawing.Size(153, 16)
		Me.lblusrids.TabIndex = 28
		Me.lblusrids.Text = "Number of user reactions IDs:"
		Me.frmAct.BackColor = System.Drawing.SystemColors.Control
		Me.frmAct.Controls.Add(UltraGrid_Reaction)
		Me.frmAct.Controls.Add(CboRxn)
		Me.frmAct.Controls.Add(Label1)
		Me.frmAct.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmAct.Location = New System.Drawing.Point(12, 197)
		Me.frmAct.Name = "frmAct"
		Me.frmAct.Padding = New System.Windows.Forms.Padding(0)
		Me.frmAct.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmAct.Size = New System.Drawing.Size(474, 172)
		Me.frmAct.TabIndex = 127
		Me.frmAct.TabStop = False
		Me.frmAct.Text = "Define activity"
		Appearance87.BackColor = System.Drawing.SystemColors.Window
		Appearance87.BorderColor = System.Drawing.SystemColors.InactiveCaption
		Me.UltraGrid_Reaction.DisplayLayout.Appearance = Appearance87
		Me.UltraGrid_Reaction.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
		Me.UltraGrid_Reaction.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
		Appearance88.BackColor = System.Drawing.SystemColors.ActiveBorder
		Appearance88.BackColor2 = System.Drawing.SystemColors.ControlDark
		Appearance88.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Appearance88.BorderColor = System.Drawing.SystemColors.Window
		Me.UltraGrid_Reaction.DisplayLayout.GroupByBox.Appearance = Appearance88
		Appearance89.ForeColor = System.Drawing.SystemColors.GrayText
		Me.UltraGrid_Reaction.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance89
	End Sub
#End Region
End Class
