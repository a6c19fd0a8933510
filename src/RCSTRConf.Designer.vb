Partial Class RCSTRConf
	Inherits DynamicsShared.UserControlBase
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		components = New System.ComponentModel.Container
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Me.cboqcal = New System.Windows.Forms.ComboBox
		Me.lblqcal = New System.Windows.Forms.Label
		Me.LblEqpOpt = New System.Windows.Forms.Label
		Me._tabHeating_TabPage3 = New System.Windows.Forms.TabPage
		Me.Frmqset = New System.Windows.Forms.GroupBox
		Me.cbouintuom = New System.Windows.Forms.ComboBox
		Me.txtuint = New System.Windows.Forms.TextBox
		Me.cbocpintuom = New System.Windows.Forms.ComboBox
		Me.txtcpint = New System.Windows.Forms.TextBox
		Me.cbomintuom = New System.Windows.Forms.ComboBox
		Me.txtmint = New System.Windows.Forms.TextBox
		Me.cboaintuom = New System.Windows.Forms.ComboBox
		Me.txtaint = New System.Windows.Forms.TextBox
		Me.cboulwalluom = New System.Windows.Forms.ComboBox
		Me.txtulwall = New System.Windows.Forms.TextBox
		Me.cbouvwalluom = New System.Windows.Forms.ComboBox
		Me.txtuvwall = New System.Windows.Forms.TextBox
		Me.cbouwalluom = New System.Windows.Forms.ComboBox
		Me.txtuwall = New System.Windows.Forms.TextBox
		Me.lbluint = New System.Windows.Forms.Label
		Me.lblcpint = New System.Windows.Forms.Label
		Me.lblmint = New System.Windows.Forms.Label
		Me.lblaint = New System.Windows.Forms.Label
		Me.lblulwall = New System.Windows.Forms.Label
		Me.lbluvwall = New System.Windows.Forms.Label
		Me.lbluwall = New System.Windows.Forms.Label
		Me.txtawall = New System.Windows.Forms.TextBox
		Me.cboawalluom = New System.Windows.Forms.ComboBox
		Me.txtmwall = New System.Windows.Forms.TextBox
		Me.cbomwalluom = New System.Windows.Forms.ComboBox
		Me.txtcpwall = New System.Windows.Forms.TextBox
		Me.cbocpwalluom = New System.Windows.Forms.ComboBox
		Me.txtuamb = New System.Windows.Forms.TextBox
		Me.cbouambuom = New System.Windows.Forms.ComboBox
		Me.lblawall = New System.Windows.Forms.Label
		Me.lblmwall = New System.Windows.Forms.Label
		Me.chkwetp = New System.Windows.Forms.CheckBox
		Me.cboTventuom = New System.Windows.Forms.ComboBox
		Me.lblcpwall = New System.Windows.Forms.Label
		Me.Frmtvent = New System.Windows.Forms.GroupBox
		Me.txtTvent = New System.Windows.Forms.TextBox
		Me.lbltvent = New System.Windows.Forms.Label
		Me.cboEqpOpt = New System.Windows.Forms.ComboBox
		Me.txttcool_in = New System.Windows.Forms.TextBox
		Me.txtcpcool = New System.Windows.Forms.TextBox
		Me.txtfmcool = New System.Windows.Forms.TextBox
		Me.frmEqhtset = New System.Windows.Forms.GroupBox
		Me.lbluamb = New System.Windows.Forms.Label
		Me.frmEqHtr = New System.Windows.Forms.GroupBox
		Me.chkenvht = New System.Windows.Forms.CheckBox
		Me.txtQcoolr = New System.Windows.Forms.TextBox
		Me.cbotcool_inuom = New System.Windows.Forms.ComboBox
		Me.cbocpcooluom = New System.Windows.Forms.ComboBox
		Me.cbofmcooluom = New System.Windows.Forms.ComboBox
		Me.cboQcoolruom = New System.Windows.Forms.ComboBox
		Me.txtTcool = New System.Windows.Forms.TextBox
		Me.cbotcooluom = New System.Windows.Forms.ComboBox
		Me.txtuacool = New System.Windows.Forms.TextBox
		Me._tabHeating_TabPage2 = New System.Windows.Forms.TabPage
		Me.txtusrids = New System.Windows.Forms.TextBox
		Me._cmdEditReactions_2 = New System.Windows.Forms.Button
		Me._cmdEditReactions_0 = New System.Windows.Forms.Button
		Me.Chkpspec = New System.Windows.Forms.CheckBox
		Me.cbopressuom = New System.Windows.Forms.ComboBox
		Me.txtpress = New System.Windows.Forms.TextBox
		Me.Chktspec = New System.Windows.Forms.CheckBox
		Me.txtlhhwids = New System.Windows.Forms.TextBox
		Me.chkRcstrswt = New System.Windows.Forms.CheckBox
		Me.frmreacobj = New System.Windows.Forms.GroupBox
		Me.txtpowids = New System.Windows.Forms.TextBox
		Me._cmdEditReactions_1 = New System.Windows.Forms.Button
		Me.lblpowids = New System.Windows.Forms.Label
		Me.lbllhhwid = New System.Windows.Forms.Label
		Me.lblusrids = New System.Windows.Forms.Label
		Me.txttemp = New System.Windows.Forms.TextBox
		Me.cbotempuom = New System.Windows.Forms.ComboBox
		Me.Chktmass = New System.Windows.Forms.CheckBox
		Me.txttmass = New System.Windows.Forms.TextBox
		Me.cbotmassuom = New System.Windows.Forms.ComboBox
		Me.cbovolluom = New System.Windows.Forms.ComboBox
		Me.txtvoll = New System.Windows.Forms.TextBox
		Me._SSTabrcstrconfig_TabPage5 = New System.Windows.Forms.TabPage
		Me.cboInert = New System.Windows.Forms.ComboBox
		Me.Chkvlspec = New System.Windows.Forms.CheckBox
		Me.chkadspec = New System.Windows.Forms.CheckBox
		Me.txtad = New System.Windows.Forms.TextBox
		Me._cboinitbasis_2 = New System.Windows.Forms.ComboBox
		Me.ChkCompSpec = New System.Windows.Forms.CheckBox
		Me.cbocompuom = New System.Windows.Forms.ComboBox
		Me.cbotmolesuom = New System.Windows.Forms.ComboBox
		Me.txttmoles = New System.Windows.Forms.TextBox
		Me.inertslab = New System.Windows.Forms.Label
		Me.lblrunstat = New System.Windows.Forms.Label
		Me._cboinitbasis_0 = New System.Windows.Forms.ComboBox
		Me.chktmoles = New System.Windows.Forms.CheckBox
		Me._cboinitbasis_1 = New System.Windows.Forms.ComboBox
		Me.lblpress = New System.Windows.Forms.Label
		Me.lbltemp = New System.Windows.Forms.Label
		Me.lbltmass = New System.Windows.Forms.Label
		Me.lblvoll = New System.Windows.Forms.Label
		Me.lblad = New System.Windows.Forms.Label
		Me.lbltmoles = New System.Windows.Forms.Label
		Me.Frmpsoec = New System.Windows.Forms.GroupBox
		Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
		Me._SSTabrcstrconfig_TabPage4 = New System.Windows.Forms.TabPage
		Me.FrmInert = New System.Windows.Forms.GroupBox
		Me.cbouacooluom = New System.Windows.Forms.ComboBox
		Me.Frmcatalyst = New System.Windows.Forms.GroupBox
		Me.cboCatalyst = New System.Windows.Forms.ComboBox
		Me.lblcatalyst = New System.Windows.Forms.Label
		Me.cboValidPhase = New System.Windows.Forms.ComboBox
		Me.Frmcatdim = New System.Windows.Forms.GroupBox
		Me.txtdeaconst = New System.Windows.Forms.TextBox
		Me.txtconstk1 = New System.Windows.Forms.TextBox
		Me.txtconstk2 = New System.Windows.Forms.TextBox
		Me.txtconstk3 = New System.Windows.Forms.TextBox
		Me.txtconstk4 = New System.Windows.Forms.TextBox
		Me.txtconstn = New System.Windows.Forms.TextBox
		Me.lbldeaconst = New System.Windows.Forms.Label
		Me.lblconstk1 = New System.Windows.Forms.Label
		Me.lblconstk2 = New System.Windows.Forms.Label
		Me.lblconstk3 = New System.Windows.Forms.Label
		Me.lblconstk4 = New System.Windows.Forms.Label
		Me.lblconstn = New System.Windows.Forms.Label
		Me._SSTabrcstrconfig_TabPage2 = New System.Windows.Forms.TabPage
		Me.Frmdiseng = New System.Windows.Forms.GroupBox
		Me.cbodiseng = New System.Windows.Forms.ComboBox
		Me.cbocoup = New System.Windows.Forms.ComboBox
		Me.txtC0 = New System.Windows.Forms.TextBox
		Me.Lbldiseng = New System.Windows.Forms.Label
		Me.lblcoup = New System.Windows.Forms.Label
		Me.lblC0 = New System.Windows.Forms.Label
		Me.Frmswell = New System.Windows.Forms.GroupBox
		Me.cboswell = New System.Windows.Forms.ComboBox
		Me.lblswell = New System.Windows.Forms.Label
		Me.FrmPortFlow = New System.Windows.Forms.GroupBox
		Me.cboStream = New System.Windows.Forms.ComboBox
		Me.cboFlowType = New System.Windows.Forms.ComboBox
		Me.txtFlowLoc = New System.Windows.Forms.TextBox
		Me.txtFTvf = New System.Windows.Forms.TextBox
		Me.txtFTbeta = New System.Windows.Forms.TextBox
		Me.lblStream = New System.Windows.Forms.Label
		Me.lblPrtFlowType = New System.Windows.Forms.Label
		Me.lblFTvf = New System.Windows.Forms.Label
		Me.lblFTbeta = New System.Windows.Forms.Label
		Me.lblFlowLoc = New System.Windows.Forms.Label
		Me.cboComponent = New System.Windows.Forms.ComboBox
		Me.lblComponent = New System.Windows.Forms.Label
		Me.lbltcool = New System.Windows.Forms.Label
		Me.lblValidPhase = New System.Windows.Forms.Label
		Me.FrmMain = New System.Windows.Forms.Panel
		Me.cmdRun = New System.Windows.Forms.Button
		Me.cmdHelp = New System.Windows.Forms.Button
		Me.SSTabrcstrconfig = New System.Windows.Forms.TabControl
		Me._SSTabrcstrconfig_TabPage0 = New System.Windows.Forms.TabPage
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.chkcat = New System.Windows.Forms.CheckBox
		Me.ChkDisengSwt = New System.Windows.Forms.CheckBox
		Me.frmVesDim = New System.Windows.Forms.GroupBox
		Me.txtlength = New System.Windows.Forms.TextBox
		Me.cbolenguom = New System.Windows.Forms.ComboBox
		Me.txtdiam = New System.Windows.Forms.TextBox
		Me.cbodiamuom = New System.Windows.Forms.ComboBox
		Me.cboHeadTyp = New System.Windows.Forms.ComboBox
		Me.cboVesTyp = New System.Windows.Forms.ComboBox
		Me.chkLiqHead = New System.Windows.Forms.CheckBox
		Me.lbllength = New System.Windows.Forms.Label
		Me.lblHeadTyp = New System.Windows.Forms.Label
		Me.lblVesTyp = New System.Windows.Forms.Label
		Me.lblDiam = New System.Windows.Forms.Label
		Me.Frmvescon = New System.Windows.Forms.GroupBox
		Me._SSTabrcstrconfig_TabPage1 = New System.Windows.Forms.TabPage
		Me._SSTabrcstrconfig_TabPage3 = New System.Windows.Forms.TabPage
		Me.tabHeating = New System.Windows.Forms.TabControl
		Me._tabHeating_TabPage0 = New System.Windows.Forms.TabPage
		Me.Frmhtset = New System.Windows.Forms.GroupBox
		Me.cbolamdauom = New System.Windows.Forms.ComboBox
		Me.txtlamda = New System.Windows.Forms.TextBox
		Me.txtTmed = New System.Windows.Forms.TextBox
		Me.cboTmeduom = New System.Windows.Forms.ComboBox
		Me.txtUA = New System.Windows.Forms.TextBox
		Me.cboUAuom = New System.Windows.Forms.ComboBox
		Me.txtflm = New System.Windows.Forms.TextBox
		Me.cboflmuom = New System.Windows.Forms.ComboBox
		Me.txtheatcp = New System.Windows.Forms.TextBox
		Me.cboheatcpuom = New System.Windows.Forms.ComboBox
		Me.txtTmedin = New System.Windows.Forms.TextBox
		Me.cboTmedinuom = New System.Windows.Forms.ComboBox
		Me.txtQr = New System.Windows.Forms.TextBox
		Me.cboQruom = New System.Windows.Forms.ComboBox
		Me.cbohtopt = New System.Windows.Forms.ComboBox
		Me.lbllamda = New System.Windows.Forms.Label
		Me.lblTmed = New System.Windows.Forms.Label
		Me.lblflm = New System.Windows.Forms.Label
		Me.lblheatcp = New System.Windows.Forms.Label
		Me.lblTmedin = New System.Windows.Forms.Label
		Me.lblQr = New System.Windows.Forms.Label
		Me.lblhtopt = New System.Windows.Forms.Label
		Me.lblUA = New System.Windows.Forms.Label
		Me._tabHeating_TabPage1 = New System.Windows.Forms.TabPage
		Me.Frmhtspec = New System.Windows.Forms.GroupBox
		Me.cbocoolopt = New System.Windows.Forms.ComboBox
		Me.lbluacool = New System.Windows.Forms.Label
		Me.lblfmcool = New System.Windows.Forms.Label
		Me.lblcpcool = New System.Windows.Forms.Label
		Me.lbltcool_in = New System.Windows.Forms.Label
		Me.lblQcoolr = New System.Windows.Forms.Label
		Me.lblcoolopt = New System.Windows.Forms.Label
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me._tabHeating_TabPage3.SuspendLayout()
		Me.Frmqset.SuspendLayout()
		Me.Frmtvent.SuspendLayout()
		Me.frmEqhtset.SuspendLayout()
		Me.frmEqHtr.SuspendLayout()
		Me._tabHeating_TabPage2.SuspendLayout()
		Me.frmreacobj.SuspendLayout()
		Me._SSTabrcstrconfig_TabPage5.SuspendLayout()
		Me.Frmpsoec.SuspendLayout()
		CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me._SSTabrcstrconfig_TabPage4.SuspendLayout()
		Me.FrmInert.SuspendLayout()
		Me.Frmcatalyst.SuspendLayout()
		Me.Frmcatdim.SuspendLayout()
		Me._SSTabrcstrconfig_TabPage2.SuspendLayout()
		Me.Frmdiseng.SuspendLayout()
		Me.Frmswell.SuspendLayout()
		Me.FrmPortFlow.SuspendLayout()
		Me.FrmMain.SuspendLayout()
		Me.SSTabrcstrconfig.SuspendLayout()
		Me._SSTabrcstrconfig_TabPage0.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.frmVesDim.SuspendLayout()
		Me.Frmvescon.SuspendLayout()
		Me._SSTabrcstrconfig_TabPage1.SuspendLayout()
		Me._SSTabrcstrconfig_TabPage3.SuspendLayout()
		Me.tabHeating.SuspendLayout()
		Me._tabHeating_TabPage0.SuspendLayout()
		Me.Frmhtset.SuspendLayout()
		Me._tabHeating_TabPage1.SuspendLayout()
		Me.Frmhtspec.SuspendLayout()
		Me.SuspendLayout()
		'
		'cboqcal
		'
		Me.cboqcal.BackColor = System.Drawing.SystemColors.Window
		Me.cboqcal.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboqcal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboqcal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboqcal.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboqcal.Location = New System.Drawing.Point(248, 44)
		Me.cboqcal.Name = "cboqcal"
		Me.cboqcal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboqcal.Size = New System.Drawing.Size(153, 21)
		Me.cboqcal.TabIndex = 174
		'
		'lblqcal
		'
		Me.lblqcal.BackColor = System.Drawing.SystemColors.Control
		Me.lblqcal.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblqcal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblqcal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblqcal.Location = New System.Drawing.Point(12, 47)
		Me.lblqcal.Name = "lblqcal"
		Me.lblqcal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblqcal.Size = New System.Drawing.Size(230, 17)
		Me.lblqcal.TabIndex = 178
		Me.lblqcal.Text = "Internal  heat transfer option:"
		'
		'LblEqpOpt
		'
		Me.LblEqpOpt.BackColor = System.Drawing.SystemColors.Control
		Me.LblEqpOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.LblEqpOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LblEqpOpt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LblEqpOpt.Location = New System.Drawing.Point(12, 22)
		Me.LblEqpOpt.Name = "LblEqpOpt"
		Me.LblEqpOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LblEqpOpt.Size = New System.Drawing.Size(201, 21)
		Me.LblEqpOpt.TabIndex = 177
		Me.LblEqpOpt.Text = "Equipment heat transfer option:"
		'
		'_tabHeating_TabPage3
		'
		Me._tabHeating_TabPage3.Controls.Add(Me.Frmqset)
		Me._tabHeating_TabPage3.Location = New System.Drawing.Point(4, 22)
		Me._tabHeating_TabPage3.Name = "_tabHeating_TabPage3"
		Me._tabHeating_TabPage3.Size = New System.Drawing.Size(463, 303)
		Me._tabHeating_TabPage3.TabIndex = 3
		Me._tabHeating_TabPage3.Text = "Internals"
		'
		'Frmqset
		'
		Me.Frmqset.BackColor = System.Drawing.SystemColors.Control
		Me.Frmqset.Controls.Add(Me.cbouintuom)
		Me.Frmqset.Controls.Add(Me.txtuint)
		Me.Frmqset.Controls.Add(Me.cbocpintuom)
		Me.Frmqset.Controls.Add(Me.txtcpint)
		Me.Frmqset.Controls.Add(Me.cbomintuom)
		Me.Frmqset.Controls.Add(Me.txtmint)
		Me.Frmqset.Controls.Add(Me.cboaintuom)
		Me.Frmqset.Controls.Add(Me.txtaint)
		Me.Frmqset.Controls.Add(Me.cboulwalluom)
		Me.Frmqset.Controls.Add(Me.txtulwall)
		Me.Frmqset.Controls.Add(Me.cbouvwalluom)
		Me.Frmqset.Controls.Add(Me.txtuvwall)
		Me.Frmqset.Controls.Add(Me.cbouwalluom)
		Me.Frmqset.Controls.Add(Me.txtuwall)
		Me.Frmqset.Controls.Add(Me.lbluint)
		Me.Frmqset.Controls.Add(Me.lblcpint)
		Me.Frmqset.Controls.Add(Me.lblmint)
		Me.Frmqset.Controls.Add(Me.lblaint)
		Me.Frmqset.Controls.Add(Me.lblulwall)
		Me.Frmqset.Controls.Add(Me.lbluvwall)
		Me.Frmqset.Controls.Add(Me.lbluwall)
		Me.Frmqset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frmqset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmqset.Location = New System.Drawing.Point(8, 12)
		Me.Frmqset.Name = "Frmqset"
		Me.Frmqset.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmqset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmqset.Size = New System.Drawing.Size(439, 199)
		Me.Frmqset.TabIndex = 105
		Me.Frmqset.TabStop = False
		Me.Frmqset.Text = "Internal Settings"
		'
		'cbouintuom
		'
		Me.cbouintuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbouintuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbouintuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbouintuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbouintuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbouintuom.Location = New System.Drawing.Point(331, 90)
		Me.cbouintuom.Name = "cbouintuom"
		Me.cbouintuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbouintuom.Size = New System.Drawing.Size(96, 21)
		Me.cbouintuom.TabIndex = 119
		'
		'txtuint
		'
		Me.txtuint.AcceptsReturn = True
		Me.txtuint.BackColor = System.Drawing.SystemColors.Window
		Me.txtuint.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtuint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtuint.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtuint.Location = New System.Drawing.Point(227, 92)
		Me.txtuint.MaxLength = 0
		Me.txtuint.Name = "txtuint"
		Me.txtuint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtuint.Size = New System.Drawing.Size(101, 20)
		Me.txtuint.TabIndex = 118
		'
		'cbocpintuom
		'
		Me.cbocpintuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbocpintuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbocpintuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbocpintuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbocpintuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbocpintuom.Location = New System.Drawing.Point(331, 66)
		Me.cbocpintuom.Name = "cbocpintuom"
		Me.cbocpintuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbocpintuom.Size = New System.Drawing.Size(96, 21)
		Me.cbocpintuom.TabIndex = 117
		'
		'txtcpint
		'
		Me.txtcpint.AcceptsReturn = True
		Me.txtcpint.BackColor = System.Drawing.SystemColors.Window
		Me.txtcpint.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtcpint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtcpint.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtcpint.Location = New System.Drawing.Point(227, 68)
		Me.txtcpint.MaxLength = 0
		Me.txtcpint.Name = "txtcpint"
		Me.txtcpint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtcpint.Size = New System.Drawing.Size(101, 20)
		Me.txtcpint.TabIndex = 116
		'
		'cbomintuom
		'
		Me.cbomintuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbomintuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbomintuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbomintuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbomintuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbomintuom.Location = New System.Drawing.Point(331, 42)
		Me.cbomintuom.Name = "cbomintuom"
		Me.cbomintuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbomintuom.Size = New System.Drawing.Size(96, 21)
		Me.cbomintuom.TabIndex = 115
		'
		'txtmint
		'
		Me.txtmint.AcceptsReturn = True
		Me.txtmint.BackColor = System.Drawing.SystemColors.Window
		Me.txtmint.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtmint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtmint.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtmint.Location = New System.Drawing.Point(227, 44)
		Me.txtmint.MaxLength = 0
		Me.txtmint.Name = "txtmint"
		Me.txtmint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtmint.Size = New System.Drawing.Size(101, 20)
		Me.txtmint.TabIndex = 114
		'
		'cboaintuom
		'
		Me.cboaintuom.BackColor = System.Drawing.SystemColors.Window
		Me.cboaintuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboaintuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboaintuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboaintuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboaintuom.Location = New System.Drawing.Point(331, 18)
		Me.cboaintuom.Name = "cboaintuom"
		Me.cboaintuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboaintuom.Size = New System.Drawing.Size(96, 21)
		Me.cboaintuom.TabIndex = 113
		'
		'txtaint
		'
		Me.txtaint.AcceptsReturn = True
		Me.txtaint.BackColor = System.Drawing.SystemColors.Window
		Me.txtaint.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtaint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtaint.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtaint.Location = New System.Drawing.Point(227, 20)
		Me.txtaint.MaxLength = 0
		Me.txtaint.Name = "txtaint"
		Me.txtaint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtaint.Size = New System.Drawing.Size(101, 20)
		Me.txtaint.TabIndex = 112
		'
		'cboulwalluom
		'
		Me.cboulwalluom.BackColor = System.Drawing.SystemColors.Window
		Me.cboulwalluom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboulwalluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboulwalluom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboulwalluom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboulwalluom.Location = New System.Drawing.Point(331, 162)
		Me.cboulwalluom.Name = "cboulwalluom"
		Me.cboulwalluom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboulwalluom.Size = New System.Drawing.Size(96, 21)
		Me.cboulwalluom.TabIndex = 111
		'
		'txtulwall
		'
		Me.txtulwall.AcceptsReturn = True
		Me.txtulwall.BackColor = System.Drawing.SystemColors.Window
		Me.txtulwall.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtulwall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtulwall.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtulwall.Location = New System.Drawing.Point(227, 164)
		Me.txtulwall.MaxLength = 0
		Me.txtulwall.Name = "txtulwall"
		Me.txtulwall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtulwall.Size = New System.Drawing.Size(101, 20)
		Me.txtulwall.TabIndex = 110
		'
		'cbouvwalluom
		'
		Me.cbouvwalluom.BackColor = System.Drawing.SystemColors.Window
		Me.cbouvwalluom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbouvwalluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbouvwalluom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbouvwalluom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbouvwalluom.Location = New System.Drawing.Point(331, 138)
		Me.cbouvwalluom.Name = "cbouvwalluom"
		Me.cbouvwalluom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbouvwalluom.Size = New System.Drawing.Size(96, 21)
		Me.cbouvwalluom.TabIndex = 109
		'
		'txtuvwall
		'
		Me.txtuvwall.AcceptsReturn = True
		Me.txtuvwall.BackColor = System.Drawing.SystemColors.Window
		Me.txtuvwall.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtuvwall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtuvwall.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtuvwall.Location = New System.Drawing.Point(227, 140)
		Me.txtuvwall.MaxLength = 0
		Me.txtuvwall.Name = "txtuvwall"
		Me.txtuvwall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtuvwall.Size = New System.Drawing.Size(101, 20)
		Me.txtuvwall.TabIndex = 108
		'
		'cbouwalluom
		'
		Me.cbouwalluom.BackColor = System.Drawing.SystemColors.Window
		Me.cbouwalluom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbouwalluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbouwalluom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbouwalluom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbouwalluom.Location = New System.Drawing.Point(331, 114)
		Me.cbouwalluom.Name = "cbouwalluom"
		Me.cbouwalluom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbouwalluom.Size = New System.Drawing.Size(96, 21)
		Me.cbouwalluom.TabIndex = 107
		'
		'txtuwall
		'
		Me.txtuwall.AcceptsReturn = True
		Me.txtuwall.BackColor = System.Drawing.SystemColors.Window
		Me.txtuwall.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtuwall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtuwall.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtuwall.Location = New System.Drawing.Point(227, 116)
		Me.txtuwall.MaxLength = 0
		Me.txtuwall.Name = "txtuwall"
		Me.txtuwall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtuwall.Size = New System.Drawing.Size(101, 20)
		Me.txtuwall.TabIndex = 106
		'
		'lbluint
		'
		Me.lbluint.BackColor = System.Drawing.SystemColors.Control
		Me.lbluint.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbluint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbluint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbluint.Location = New System.Drawing.Point(12, 96)
		Me.lbluint.Name = "lbluint"
		Me.lbluint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbluint.Size = New System.Drawing.Size(219, 17)
		Me.lbluint.TabIndex = 126
		Me.lbluint.Text = "Heat transfer coefficient of internals:"
		'
		'lblcpint
		'
		Me.lblcpint.BackColor = System.Drawing.SystemColors.Control
		Me.lblcpint.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcpint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcpint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcpint.Location = New System.Drawing.Point(12, 72)
		Me.lblcpint.Name = "lblcpint"
		Me.lblcpint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcpint.Size = New System.Drawing.Size(209, 17)
		Me.lblcpint.TabIndex = 125
		Me.lblcpint.Text = "Heat capacity of internals:"
		'
		'lblmint
		'
		Me.lblmint.BackColor = System.Drawing.SystemColors.Control
		Me.lblmint.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblmint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblmint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblmint.Location = New System.Drawing.Point(12, 48)
		Me.lblmint.Name = "lblmint"
		Me.lblmint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblmint.Size = New System.Drawing.Size(153, 17)
		Me.lblmint.TabIndex = 124
		Me.lblmint.Text = "Mass of internals:"
		'
		'lblaint
		'
		Me.lblaint.BackColor = System.Drawing.SystemColors.Control
		Me.lblaint.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblaint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblaint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblaint.Location = New System.Drawing.Point(12, 24)
		Me.lblaint.Name = "lblaint"
		Me.lblaint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblaint.Size = New System.Drawing.Size(194, 17)
		Me.lblaint.TabIndex = 123
		Me.lblaint.Text = "Heat transfer area of internals:"
		'
		'lblulwall
		'
		Me.lblulwall.BackColor = System.Drawing.SystemColors.Control
		Me.lblulwall.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblulwall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblulwall.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblulwall.Location = New System.Drawing.Point(12, 168)
		Me.lblulwall.Name = "lblulwall"
		Me.lblulwall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblulwall.Size = New System.Drawing.Size(230, 17)
		Me.lblulwall.TabIndex = 122
		Me.lblulwall.Text = "Liquid heat transfer coefficient:"
		'
		'lbluvwall
		'
		Me.lbluvwall.BackColor = System.Drawing.SystemColors.Control
		Me.lbluvwall.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbluvwall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbluvwall.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbluvwall.Location = New System.Drawing.Point(12, 144)
		Me.lbluvwall.Name = "lbluvwall"
		Me.lbluvwall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbluvwall.Size = New System.Drawing.Size(209, 17)
		Me.lbluvwall.TabIndex = 121
		Me.lbluvwall.Text = "Vapor heat transfer coefficient: "
		'
		'lbluwall
		'
		Me.lbluwall.BackColor = System.Drawing.SystemColors.Control
		Me.lbluwall.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbluwall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbluwall.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbluwall.Location = New System.Drawing.Point(12, 120)
		Me.lbluwall.Name = "lbluwall"
		Me.lbluwall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbluwall.Size = New System.Drawing.Size(219, 17)
		Me.lbluwall.TabIndex = 120
		Me.lbluwall.Text = "Heat transfer coefficient of vessel:"
		'
		'txtawall
		'
		Me.txtawall.AcceptsReturn = True
		Me.txtawall.BackColor = System.Drawing.SystemColors.Window
		Me.txtawall.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtawall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtawall.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtawall.Location = New System.Drawing.Point(248, 96)
		Me.txtawall.MaxLength = 0
		Me.txtawall.Name = "txtawall"
		Me.txtawall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtawall.Size = New System.Drawing.Size(92, 20)
		Me.txtawall.TabIndex = 187
		'
		'cboawalluom
		'
		Me.cboawalluom.BackColor = System.Drawing.SystemColors.Window
		Me.cboawalluom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboawalluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboawalluom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboawalluom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboawalluom.Location = New System.Drawing.Point(344, 96)
		Me.cboawalluom.Name = "cboawalluom"
		Me.cboawalluom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboawalluom.Size = New System.Drawing.Size(57, 21)
		Me.cboawalluom.TabIndex = 186
		'
		'txtmwall
		'
		Me.txtmwall.AcceptsReturn = True
		Me.txtmwall.BackColor = System.Drawing.SystemColors.Window
		Me.txtmwall.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtmwall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtmwall.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtmwall.Location = New System.Drawing.Point(248, 24)
		Me.txtmwall.MaxLength = 0
		Me.txtmwall.Name = "txtmwall"
		Me.txtmwall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtmwall.Size = New System.Drawing.Size(92, 20)
		Me.txtmwall.TabIndex = 185
		'
		'cbomwalluom
		'
		Me.cbomwalluom.BackColor = System.Drawing.SystemColors.Window
		Me.cbomwalluom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbomwalluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbomwalluom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbomwalluom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbomwalluom.Location = New System.Drawing.Point(345, 22)
		Me.cbomwalluom.Name = "cbomwalluom"
		Me.cbomwalluom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbomwalluom.Size = New System.Drawing.Size(57, 21)
		Me.cbomwalluom.TabIndex = 184
		'
		'txtcpwall
		'
		Me.txtcpwall.AcceptsReturn = True
		Me.txtcpwall.BackColor = System.Drawing.SystemColors.Window
		Me.txtcpwall.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtcpwall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtcpwall.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtcpwall.Location = New System.Drawing.Point(248, 48)
		Me.txtcpwall.MaxLength = 0
		Me.txtcpwall.Name = "txtcpwall"
		Me.txtcpwall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtcpwall.Size = New System.Drawing.Size(92, 20)
		Me.txtcpwall.TabIndex = 183
		'
		'cbocpwalluom
		'
		Me.cbocpwalluom.BackColor = System.Drawing.SystemColors.Window
		Me.cbocpwalluom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbocpwalluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbocpwalluom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbocpwalluom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbocpwalluom.Location = New System.Drawing.Point(344, 47)
		Me.cbocpwalluom.Name = "cbocpwalluom"
		Me.cbocpwalluom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbocpwalluom.Size = New System.Drawing.Size(57, 21)
		Me.cbocpwalluom.TabIndex = 182
		'
		'txtuamb
		'
		Me.txtuamb.AcceptsReturn = True
		Me.txtuamb.BackColor = System.Drawing.SystemColors.Window
		Me.txtuamb.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtuamb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtuamb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtuamb.Location = New System.Drawing.Point(248, 72)
		Me.txtuamb.MaxLength = 0
		Me.txtuamb.Name = "txtuamb"
		Me.txtuamb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtuamb.Size = New System.Drawing.Size(92, 20)
		Me.txtuamb.TabIndex = 181
		'
		'cbouambuom
		'
		Me.cbouambuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbouambuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbouambuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbouambuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbouambuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbouambuom.Location = New System.Drawing.Point(344, 72)
		Me.cbouambuom.Name = "cbouambuom"
		Me.cbouambuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbouambuom.Size = New System.Drawing.Size(57, 21)
		Me.cbouambuom.TabIndex = 180
		'
		'lblawall
		'
		Me.lblawall.BackColor = System.Drawing.SystemColors.Control
		Me.lblawall.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblawall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblawall.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblawall.Location = New System.Drawing.Point(12, 100)
		Me.lblawall.Name = "lblawall"
		Me.lblawall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblawall.Size = New System.Drawing.Size(230, 17)
		Me.lblawall.TabIndex = 191
		Me.lblawall.Text = "Heat transfer area of vessel:"
		'
		'lblmwall
		'
		Me.lblmwall.BackColor = System.Drawing.SystemColors.Control
		Me.lblmwall.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblmwall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblmwall.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblmwall.Location = New System.Drawing.Point(12, 28)
		Me.lblmwall.Name = "lblmwall"
		Me.lblmwall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblmwall.Size = New System.Drawing.Size(164, 17)
		Me.lblmwall.TabIndex = 190
		Me.lblmwall.Text = "Mass of vessel:"
		'
		'chkwetp
		'
		Me.chkwetp.BackColor = System.Drawing.SystemColors.Control
		Me.chkwetp.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkwetp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkwetp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkwetp.Location = New System.Drawing.Point(12, 98)
		Me.chkwetp.Name = "chkwetp"
		Me.chkwetp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkwetp.Size = New System.Drawing.Size(230, 17)
		Me.chkwetp.TabIndex = 173
		Me.chkwetp.Text = "Consider wetted wall for heat transfer"
		Me.chkwetp.UseVisualStyleBackColor = False
		'
		'cboTventuom
		'
		Me.cboTventuom.BackColor = System.Drawing.SystemColors.Window
		Me.cboTventuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboTventuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboTventuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboTventuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboTventuom.Location = New System.Drawing.Point(315, 22)
		Me.cboTventuom.Name = "cboTventuom"
		Me.cboTventuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboTventuom.Size = New System.Drawing.Size(84, 21)
		Me.cboTventuom.TabIndex = 194
		'
		'lblcpwall
		'
		Me.lblcpwall.BackColor = System.Drawing.SystemColors.Control
		Me.lblcpwall.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcpwall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcpwall.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcpwall.Location = New System.Drawing.Point(12, 52)
		Me.lblcpwall.Name = "lblcpwall"
		Me.lblcpwall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcpwall.Size = New System.Drawing.Size(185, 17)
		Me.lblcpwall.TabIndex = 189
		Me.lblcpwall.Text = "Vessel heat capacity:"
		'
		'Frmtvent
		'
		Me.Frmtvent.BackColor = System.Drawing.SystemColors.Control
		Me.Frmtvent.Controls.Add(Me.cboTventuom)
		Me.Frmtvent.Controls.Add(Me.txtTvent)
		Me.Frmtvent.Controls.Add(Me.lbltvent)
		Me.Frmtvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frmtvent.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmtvent.Location = New System.Drawing.Point(8, 166)
		Me.Frmtvent.Name = "Frmtvent"
		Me.Frmtvent.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmtvent.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmtvent.Size = New System.Drawing.Size(439, 57)
		Me.Frmtvent.TabIndex = 192
		Me.Frmtvent.TabStop = False
		Me.Frmtvent.Text = "Emission Calculations:"
		'
		'txtTvent
		'
		Me.txtTvent.AcceptsReturn = True
		Me.txtTvent.BackColor = System.Drawing.SystemColors.Window
		Me.txtTvent.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTvent.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTvent.Location = New System.Drawing.Point(215, 23)
		Me.txtTvent.MaxLength = 0
		Me.txtTvent.Name = "txtTvent"
		Me.txtTvent.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTvent.Size = New System.Drawing.Size(97, 20)
		Me.txtTvent.TabIndex = 193
		'
		'lbltvent
		'
		Me.lbltvent.BackColor = System.Drawing.SystemColors.Control
		Me.lbltvent.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbltvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbltvent.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbltvent.Location = New System.Drawing.Point(8, 26)
		Me.lbltvent.Name = "lbltvent"
		Me.lbltvent.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbltvent.Size = New System.Drawing.Size(201, 19)
		Me.lbltvent.TabIndex = 195
		Me.lbltvent.Text = "Vent condenser temperature:"
		'
		'cboEqpOpt
		'
		Me.cboEqpOpt.BackColor = System.Drawing.SystemColors.Window
		Me.cboEqpOpt.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboEqpOpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboEqpOpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboEqpOpt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboEqpOpt.Location = New System.Drawing.Point(248, 17)
		Me.cboEqpOpt.Name = "cboEqpOpt"
		Me.cboEqpOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboEqpOpt.Size = New System.Drawing.Size(153, 21)
		Me.cboEqpOpt.TabIndex = 175
		'
		'txttcool_in
		'
		Me.txttcool_in.AcceptsReturn = True
		Me.txttcool_in.BackColor = System.Drawing.SystemColors.Window
		Me.txttcool_in.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txttcool_in.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txttcool_in.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txttcool_in.Location = New System.Drawing.Point(215, 116)
		Me.txttcool_in.MaxLength = 0
		Me.txttcool_in.Name = "txttcool_in"
		Me.txttcool_in.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txttcool_in.Size = New System.Drawing.Size(97, 20)
		Me.txttcool_in.TabIndex = 164
		'
		'txtcpcool
		'
		Me.txtcpcool.AcceptsReturn = True
		Me.txtcpcool.BackColor = System.Drawing.SystemColors.Window
		Me.txtcpcool.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtcpcool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtcpcool.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtcpcool.Location = New System.Drawing.Point(215, 92)
		Me.txtcpcool.MaxLength = 0
		Me.txtcpcool.Name = "txtcpcool"
		Me.txtcpcool.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtcpcool.Size = New System.Drawing.Size(97, 20)
		Me.txtcpcool.TabIndex = 163
		'
		'txtfmcool
		'
		Me.txtfmcool.AcceptsReturn = True
		Me.txtfmcool.BackColor = System.Drawing.SystemColors.Window
		Me.txtfmcool.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtfmcool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtfmcool.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtfmcool.Location = New System.Drawing.Point(215, 68)
		Me.txtfmcool.MaxLength = 0
		Me.txtfmcool.Name = "txtfmcool"
		Me.txtfmcool.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtfmcool.Size = New System.Drawing.Size(97, 20)
		Me.txtfmcool.TabIndex = 162
		'
		'frmEqhtset
		'
		Me.frmEqhtset.BackColor = System.Drawing.SystemColors.Control
		Me.frmEqhtset.Controls.Add(Me.txtmwall)
		Me.frmEqhtset.Controls.Add(Me.cbomwalluom)
		Me.frmEqhtset.Controls.Add(Me.txtcpwall)
		Me.frmEqhtset.Controls.Add(Me.cbocpwalluom)
		Me.frmEqhtset.Controls.Add(Me.txtuamb)
		Me.frmEqhtset.Controls.Add(Me.cbouambuom)
		Me.frmEqhtset.Controls.Add(Me.lblmwall)
		Me.frmEqhtset.Controls.Add(Me.lblcpwall)
		Me.frmEqhtset.Controls.Add(Me.lbluamb)
		Me.frmEqhtset.Controls.Add(Me.txtawall)
		Me.frmEqhtset.Controls.Add(Me.cboawalluom)
		Me.frmEqhtset.Controls.Add(Me.lblawall)
		Me.frmEqhtset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmEqhtset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmEqhtset.Location = New System.Drawing.Point(8, 143)
		Me.frmEqhtset.Name = "frmEqhtset"
		Me.frmEqhtset.Padding = New System.Windows.Forms.Padding(0)
		Me.frmEqhtset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmEqhtset.Size = New System.Drawing.Size(439, 121)
		Me.frmEqhtset.TabIndex = 179
		Me.frmEqhtset.TabStop = False
		Me.frmEqhtset.Text = "Equipment Settings"
		'
		'lbluamb
		'
		Me.lbluamb.BackColor = System.Drawing.SystemColors.Control
		Me.lbluamb.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbluamb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbluamb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbluamb.Location = New System.Drawing.Point(12, 76)
		Me.lbluamb.Name = "lbluamb"
		Me.lbluamb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbluamb.Size = New System.Drawing.Size(246, 17)
		Me.lbluamb.TabIndex = 188
		Me.lbluamb.Text = "Heat transfer coefficient to environment:"
		'
		'frmEqHtr
		'
		Me.frmEqHtr.BackColor = System.Drawing.SystemColors.Control
		Me.frmEqHtr.Controls.Add(Me.chkenvht)
		Me.frmEqHtr.Controls.Add(Me.cboEqpOpt)
		Me.frmEqHtr.Controls.Add(Me.cboqcal)
		Me.frmEqHtr.Controls.Add(Me.chkwetp)
		Me.frmEqHtr.Controls.Add(Me.lblqcal)
		Me.frmEqHtr.Controls.Add(Me.LblEqpOpt)
		Me.frmEqHtr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmEqHtr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmEqHtr.Location = New System.Drawing.Point(8, 12)
		Me.frmEqHtr.Name = "frmEqHtr"
		Me.frmEqHtr.Padding = New System.Windows.Forms.Padding(0)
		Me.frmEqHtr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmEqHtr.Size = New System.Drawing.Size(439, 124)
		Me.frmEqHtr.TabIndex = 172
		Me.frmEqHtr.TabStop = False
		Me.frmEqHtr.Text = "Parameter Settings"
		'
		'chkenvht
		'
		Me.chkenvht.BackColor = System.Drawing.SystemColors.Control
		Me.chkenvht.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkenvht.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkenvht.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkenvht.Location = New System.Drawing.Point(12, 71)
		Me.chkenvht.Name = "chkenvht"
		Me.chkenvht.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkenvht.Size = New System.Drawing.Size(216, 21)
		Me.chkenvht.TabIndex = 176
		Me.chkenvht.Text = "Model environmental heat transfer?"
		Me.chkenvht.UseVisualStyleBackColor = False
		'
		'txtQcoolr
		'
		Me.txtQcoolr.AcceptsReturn = True
		Me.txtQcoolr.BackColor = System.Drawing.SystemColors.Window
		Me.txtQcoolr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtQcoolr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtQcoolr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtQcoolr.Location = New System.Drawing.Point(215, 44)
		Me.txtQcoolr.MaxLength = 0
		Me.txtQcoolr.Name = "txtQcoolr"
		Me.txtQcoolr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtQcoolr.Size = New System.Drawing.Size(97, 20)
		Me.txtQcoolr.TabIndex = 161
		'
		'cbotcool_inuom
		'
		Me.cbotcool_inuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbotcool_inuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbotcool_inuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbotcool_inuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbotcool_inuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbotcool_inuom.Location = New System.Drawing.Point(315, 115)
		Me.cbotcool_inuom.Name = "cbotcool_inuom"
		Me.cbotcool_inuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbotcool_inuom.Size = New System.Drawing.Size(84, 21)
		Me.cbotcool_inuom.TabIndex = 160
		'
		'cbocpcooluom
		'
		Me.cbocpcooluom.BackColor = System.Drawing.SystemColors.Window
		Me.cbocpcooluom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbocpcooluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbocpcooluom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbocpcooluom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbocpcooluom.Location = New System.Drawing.Point(315, 91)
		Me.cbocpcooluom.Name = "cbocpcooluom"
		Me.cbocpcooluom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbocpcooluom.Size = New System.Drawing.Size(84, 21)
		Me.cbocpcooluom.TabIndex = 159
		'
		'cbofmcooluom
		'
		Me.cbofmcooluom.BackColor = System.Drawing.SystemColors.Window
		Me.cbofmcooluom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbofmcooluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbofmcooluom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbofmcooluom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbofmcooluom.Location = New System.Drawing.Point(314, 68)
		Me.cbofmcooluom.Name = "cbofmcooluom"
		Me.cbofmcooluom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbofmcooluom.Size = New System.Drawing.Size(84, 21)
		Me.cbofmcooluom.TabIndex = 158
		'
		'cboQcoolruom
		'
		Me.cboQcoolruom.BackColor = System.Drawing.SystemColors.Window
		Me.cboQcoolruom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboQcoolruom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboQcoolruom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboQcoolruom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboQcoolruom.Location = New System.Drawing.Point(315, 44)
		Me.cboQcoolruom.Name = "cboQcoolruom"
		Me.cboQcoolruom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboQcoolruom.Size = New System.Drawing.Size(84, 21)
		Me.cboQcoolruom.TabIndex = 157
		'
		'txtTcool
		'
		Me.txtTcool.AcceptsReturn = True
		Me.txtTcool.BackColor = System.Drawing.SystemColors.Window
		Me.txtTcool.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTcool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTcool.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTcool.Location = New System.Drawing.Point(215, 68)
		Me.txtTcool.MaxLength = 0
		Me.txtTcool.Name = "txtTcool"
		Me.txtTcool.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTcool.Size = New System.Drawing.Size(97, 20)
		Me.txtTcool.TabIndex = 156
		'
		'cbotcooluom
		'
		Me.cbotcooluom.BackColor = System.Drawing.SystemColors.Window
		Me.cbotcooluom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbotcooluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbotcooluom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbotcooluom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbotcooluom.Location = New System.Drawing.Point(315, 68)
		Me.cbotcooluom.Name = "cbotcooluom"
		Me.cbotcooluom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbotcooluom.Size = New System.Drawing.Size(83, 21)
		Me.cbotcooluom.TabIndex = 155
		'
		'txtuacool
		'
		Me.txtuacool.AcceptsReturn = True
		Me.txtuacool.BackColor = System.Drawing.SystemColors.Window
		Me.txtuacool.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtuacool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtuacool.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtuacool.Location = New System.Drawing.Point(215, 44)
		Me.txtuacool.MaxLength = 0
		Me.txtuacool.Name = "txtuacool"
		Me.txtuacool.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtuacool.Size = New System.Drawing.Size(97, 20)
		Me.txtuacool.TabIndex = 154
		'
		'_tabHeating_TabPage2
		'
		Me._tabHeating_TabPage2.Controls.Add(Me.frmEqhtset)
		Me._tabHeating_TabPage2.Controls.Add(Me.frmEqHtr)
		Me._tabHeating_TabPage2.Location = New System.Drawing.Point(4, 22)
		Me._tabHeating_TabPage2.Name = "_tabHeating_TabPage2"
		Me._tabHeating_TabPage2.Size = New System.Drawing.Size(463, 303)
		Me._tabHeating_TabPage2.TabIndex = 2
		Me._tabHeating_TabPage2.Text = "Equipment"
		'
		'txtusrids
		'
		Me.txtusrids.AcceptsReturn = True
		Me.txtusrids.BackColor = System.Drawing.SystemColors.Window
		Me.txtusrids.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtusrids.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtusrids.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtusrids.Location = New System.Drawing.Point(253, 88)
		Me.txtusrids.MaxLength = 0
		Me.txtusrids.Name = "txtusrids"
		Me.txtusrids.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtusrids.Size = New System.Drawing.Size(57, 20)
		Me.txtusrids.TabIndex = 7
		'
		'_cmdEditReactions_2
		'
		Me._cmdEditReactions_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdEditReactions_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdEditReactions_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdEditReactions_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdEditReactions_2.Location = New System.Drawing.Point(337, 88)
		Me._cmdEditReactions_2.Name = "_cmdEditReactions_2"
		Me._cmdEditReactions_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdEditReactions_2.Size = New System.Drawing.Size(53, 21)
		Me._cmdEditReactions_2.TabIndex = 6
		Me._cmdEditReactions_2.Text = "Edit"
		Me._cmdEditReactions_2.UseVisualStyleBackColor = False
		'
		'_cmdEditReactions_0
		'
		Me._cmdEditReactions_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdEditReactions_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdEditReactions_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdEditReactions_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdEditReactions_0.Location = New System.Drawing.Point(337, 24)
		Me._cmdEditReactions_0.Name = "_cmdEditReactions_0"
		Me._cmdEditReactions_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdEditReactions_0.Size = New System.Drawing.Size(53, 21)
		Me._cmdEditReactions_0.TabIndex = 5
		Me._cmdEditReactions_0.Text = "Edit"
		Me._cmdEditReactions_0.UseVisualStyleBackColor = False
		'
		'Chkpspec
		'
		Me.Chkpspec.BackColor = System.Drawing.SystemColors.Control
		Me.Chkpspec.Cursor = System.Windows.Forms.Cursors.Default
		Me.Chkpspec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Chkpspec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Chkpspec.Location = New System.Drawing.Point(12, 24)
		Me.Chkpspec.Name = "Chkpspec"
		Me.Chkpspec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Chkpspec.Size = New System.Drawing.Size(162, 17)
		Me.Chkpspec.TabIndex = 40
		Me.Chkpspec.Text = "Specify pressure"
		Me.Chkpspec.UseVisualStyleBackColor = False
		'
		'cbopressuom
		'
		Me.cbopressuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbopressuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbopressuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbopressuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbopressuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbopressuom.Location = New System.Drawing.Point(365, 20)
		Me.cbopressuom.Name = "cbopressuom"
		Me.cbopressuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbopressuom.Size = New System.Drawing.Size(78, 21)
		Me.cbopressuom.TabIndex = 39
		'
		'txtpress
		'
		Me.txtpress.AcceptsReturn = True
		Me.txtpress.BackColor = System.Drawing.SystemColors.Window
		Me.txtpress.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtpress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtpress.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtpress.Location = New System.Drawing.Point(275, 20)
		Me.txtpress.MaxLength = 0
		Me.txtpress.Name = "txtpress"
		Me.txtpress.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtpress.Size = New System.Drawing.Size(86, 20)
		Me.txtpress.TabIndex = 38
		'
		'Chktspec
		'
		Me.Chktspec.BackColor = System.Drawing.SystemColors.Control
		Me.Chktspec.Cursor = System.Windows.Forms.Cursors.Default
		Me.Chktspec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Chktspec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Chktspec.Location = New System.Drawing.Point(12, 48)
		Me.Chktspec.Name = "Chktspec"
		Me.Chktspec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Chktspec.Size = New System.Drawing.Size(141, 17)
		Me.Chktspec.TabIndex = 37
		Me.Chktspec.Text = "Specify temperature"
		Me.Chktspec.UseVisualStyleBackColor = False
		'
		'txtlhhwids
		'
		Me.txtlhhwids.AcceptsReturn = True
		Me.txtlhhwids.BackColor = System.Drawing.SystemColors.Window
		Me.txtlhhwids.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtlhhwids.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtlhhwids.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtlhhwids.Location = New System.Drawing.Point(253, 56)
		Me.txtlhhwids.MaxLength = 0
		Me.txtlhhwids.Name = "txtlhhwids"
		Me.txtlhhwids.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtlhhwids.Size = New System.Drawing.Size(57, 20)
		Me.txtlhhwids.TabIndex = 9
		'
		'chkRcstrswt
		'
		Me.chkRcstrswt.BackColor = System.Drawing.SystemColors.Control
		Me.chkRcstrswt.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkRcstrswt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkRcstrswt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkRcstrswt.Location = New System.Drawing.Point(12, 12)
		Me.chkRcstrswt.Name = "chkRcstrswt"
		Me.chkRcstrswt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkRcstrswt.Size = New System.Drawing.Size(153, 16)
		Me.chkRcstrswt.TabIndex = 2
		Me.chkRcstrswt.Text = "Disable reactions ?"
		Me.chkRcstrswt.UseVisualStyleBackColor = False
		'
		'frmreacobj
		'
		Me.frmreacobj.BackColor = System.Drawing.SystemColors.Control
		Me.frmreacobj.Controls.Add(Me.txtlhhwids)
		Me.frmreacobj.Controls.Add(Me.txtpowids)
		Me.frmreacobj.Controls.Add(Me.txtusrids)
		Me.frmreacobj.Controls.Add(Me._cmdEditReactions_2)
		Me.frmreacobj.Controls.Add(Me._cmdEditReactions_0)
		Me.frmreacobj.Controls.Add(Me._cmdEditReactions_1)
		Me.frmreacobj.Controls.Add(Me.lblpowids)
		Me.frmreacobj.Controls.Add(Me.lbllhhwid)
		Me.frmreacobj.Controls.Add(Me.lblusrids)
		Me.frmreacobj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmreacobj.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmreacobj.Location = New System.Drawing.Point(10, 35)
		Me.frmreacobj.Name = "frmreacobj"
		Me.frmreacobj.Padding = New System.Windows.Forms.Padding(0)
		Me.frmreacobj.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmreacobj.Size = New System.Drawing.Size(472, 121)
		Me.frmreacobj.TabIndex = 3
		Me.frmreacobj.TabStop = False
		Me.frmreacobj.Text = "Reaction types"
		'
		'txtpowids
		'
		Me.txtpowids.AcceptsReturn = True
		Me.txtpowids.BackColor = System.Drawing.SystemColors.Window
		Me.txtpowids.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtpowids.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtpowids.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtpowids.Location = New System.Drawing.Point(253, 24)
		Me.txtpowids.MaxLength = 0
		Me.txtpowids.Name = "txtpowids"
		Me.txtpowids.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtpowids.Size = New System.Drawing.Size(57, 20)
		Me.txtpowids.TabIndex = 8
		'
		'_cmdEditReactions_1
		'
		Me._cmdEditReactions_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdEditReactions_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdEditReactions_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cmdEditReactions_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._cmdEditReactions_1.Location = New System.Drawing.Point(337, 56)
		Me._cmdEditReactions_1.Name = "_cmdEditReactions_1"
		Me._cmdEditReactions_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdEditReactions_1.Size = New System.Drawing.Size(53, 21)
		Me._cmdEditReactions_1.TabIndex = 4
		Me._cmdEditReactions_1.Text = "Edit"
		Me._cmdEditReactions_1.UseVisualStyleBackColor = False
		'
		'lblpowids
		'
		Me.lblpowids.BackColor = System.Drawing.SystemColors.Control
		Me.lblpowids.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblpowids.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblpowids.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblpowids.Location = New System.Drawing.Point(15, 28)
		Me.lblpowids.Name = "lblpowids"
		Me.lblpowids.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblpowids.Size = New System.Drawing.Size(243, 17)
		Me.lblpowids.TabIndex = 12
		Me.lblpowids.Text = "Number of Power Law reaction IDs:"
		'
		'lbllhhwid
		'
		Me.lbllhhwid.BackColor = System.Drawing.SystemColors.Control
		Me.lbllhhwid.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbllhhwid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbllhhwid.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbllhhwid.Location = New System.Drawing.Point(15, 60)
		Me.lbllhhwid.Name = "lbllhhwid"
		Me.lbllhhwid.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbllhhwid.Size = New System.Drawing.Size(213, 16)
		Me.lbllhhwid.TabIndex = 11
		Me.lbllhhwid.Text = "Number of LHHW reactions IDs:"
		'
		'lblusrids
		'
		Me.lblusrids.BackColor = System.Drawing.SystemColors.Control
		Me.lblusrids.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblusrids.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblusrids.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblusrids.Location = New System.Drawing.Point(15, 92)
		Me.lblusrids.Name = "lblusrids"
		Me.lblusrids.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblusrids.Size = New System.Drawing.Size(230, 16)
		Me.lblusrids.TabIndex = 10
		Me.lblusrids.Text = "Number of user reactions IDs:"
		'
		'txttemp
		'
		Me.txttemp.AcceptsReturn = True
		Me.txttemp.BackColor = System.Drawing.SystemColors.Window
		Me.txttemp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txttemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txttemp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txttemp.Location = New System.Drawing.Point(275, 45)
		Me.txttemp.MaxLength = 0
		Me.txttemp.Name = "txttemp"
		Me.txttemp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txttemp.Size = New System.Drawing.Size(86, 20)
		Me.txttemp.TabIndex = 36
		'
		'cbotempuom
		'
		Me.cbotempuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbotempuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbotempuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbotempuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbotempuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbotempuom.Location = New System.Drawing.Point(365, 44)
		Me.cbotempuom.Name = "cbotempuom"
		Me.cbotempuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbotempuom.Size = New System.Drawing.Size(78, 21)
		Me.cbotempuom.TabIndex = 35
		'
		'Chktmass
		'
		Me.Chktmass.BackColor = System.Drawing.SystemColors.Control
		Me.Chktmass.Cursor = System.Windows.Forms.Cursors.Default
		Me.Chktmass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Chktmass.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Chktmass.Location = New System.Drawing.Point(12, 72)
		Me.Chktmass.Name = "Chktmass"
		Me.Chktmass.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Chktmass.Size = New System.Drawing.Size(162, 17)
		Me.Chktmass.TabIndex = 34
		Me.Chktmass.Text = "Specify total mass"
		Me.Chktmass.UseVisualStyleBackColor = False
		'
		'txttmass
		'
		Me.txttmass.AcceptsReturn = True
		Me.txttmass.BackColor = System.Drawing.SystemColors.Window
		Me.txttmass.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txttmass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txttmass.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txttmass.Location = New System.Drawing.Point(275, 69)
		Me.txttmass.MaxLength = 0
		Me.txttmass.Name = "txttmass"
		Me.txttmass.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txttmass.Size = New System.Drawing.Size(86, 20)
		Me.txttmass.TabIndex = 33
		'
		'cbotmassuom
		'
		Me.cbotmassuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbotmassuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbotmassuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbotmassuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbotmassuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbotmassuom.Location = New System.Drawing.Point(365, 68)
		Me.cbotmassuom.Name = "cbotmassuom"
		Me.cbotmassuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbotmassuom.Size = New System.Drawing.Size(78, 21)
		Me.cbotmassuom.TabIndex = 32
		'
		'cbovolluom
		'
		Me.cbovolluom.BackColor = System.Drawing.SystemColors.Window
		Me.cbovolluom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbovolluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbovolluom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbovolluom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbovolluom.Location = New System.Drawing.Point(365, 116)
		Me.cbovolluom.Name = "cbovolluom"
		Me.cbovolluom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbovolluom.Size = New System.Drawing.Size(78, 21)
		Me.cbovolluom.TabIndex = 31
		'
		'txtvoll
		'
		Me.txtvoll.AcceptsReturn = True
		Me.txtvoll.BackColor = System.Drawing.SystemColors.Window
		Me.txtvoll.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtvoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtvoll.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtvoll.Location = New System.Drawing.Point(275, 117)
		Me.txtvoll.MaxLength = 0
		Me.txtvoll.Name = "txtvoll"
		Me.txtvoll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtvoll.Size = New System.Drawing.Size(86, 20)
		Me.txtvoll.TabIndex = 30
		'
		'_SSTabrcstrconfig_TabPage5
		'
		Me._SSTabrcstrconfig_TabPage5.Controls.Add(Me.chkRcstrswt)
		Me._SSTabrcstrconfig_TabPage5.Controls.Add(Me.frmreacobj)
		Me._SSTabrcstrconfig_TabPage5.Location = New System.Drawing.Point(4, 22)
		Me._SSTabrcstrconfig_TabPage5.Name = "_SSTabrcstrconfig_TabPage5"
		Me._SSTabrcstrconfig_TabPage5.Size = New System.Drawing.Size(497, 386)
		Me._SSTabrcstrconfig_TabPage5.TabIndex = 5
		Me._SSTabrcstrconfig_TabPage5.Text = "Reactions"
		'
		'cboInert
		'
		Me.cboInert.BackColor = System.Drawing.SystemColors.Window
		Me.cboInert.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboInert.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboInert.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboInert.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboInert.Location = New System.Drawing.Point(106, 19)
		Me.cboInert.Name = "cboInert"
		Me.cboInert.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboInert.Size = New System.Drawing.Size(125, 21)
		Me.cboInert.TabIndex = 48
		'
		'Chkvlspec
		'
		Me.Chkvlspec.BackColor = System.Drawing.SystemColors.Control
		Me.Chkvlspec.Cursor = System.Windows.Forms.Cursors.Default
		Me.Chkvlspec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Chkvlspec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Chkvlspec.Location = New System.Drawing.Point(12, 120)
		Me.Chkvlspec.Name = "Chkvlspec"
		Me.Chkvlspec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Chkvlspec.Size = New System.Drawing.Size(181, 17)
		Me.Chkvlspec.TabIndex = 29
		Me.Chkvlspec.Text = "Specify liquid volume"
		Me.Chkvlspec.UseVisualStyleBackColor = False
		'
		'chkadspec
		'
		Me.chkadspec.BackColor = System.Drawing.SystemColors.Control
		Me.chkadspec.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkadspec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkadspec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkadspec.Location = New System.Drawing.Point(12, 144)
		Me.chkadspec.Name = "chkadspec"
		Me.chkadspec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkadspec.Size = New System.Drawing.Size(204, 17)
		Me.chkadspec.TabIndex = 28
		Me.chkadspec.Text = "Specify vapor volume fraction"
		Me.chkadspec.UseVisualStyleBackColor = False
		'
		'txtad
		'
		Me.txtad.AcceptsReturn = True
		Me.txtad.BackColor = System.Drawing.SystemColors.Window
		Me.txtad.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtad.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtad.Location = New System.Drawing.Point(275, 140)
		Me.txtad.MaxLength = 0
		Me.txtad.Name = "txtad"
		Me.txtad.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtad.Size = New System.Drawing.Size(86, 20)
		Me.txtad.TabIndex = 27
		'
		'_cboinitbasis_2
		'
		Me._cboinitbasis_2.BackColor = System.Drawing.SystemColors.Window
		Me._cboinitbasis_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboinitbasis_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cboinitbasis_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboinitbasis_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cboinitbasis_2.Location = New System.Drawing.Point(144, 170)
		Me._cboinitbasis_2.Name = "_cboinitbasis_2"
		Me._cboinitbasis_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboinitbasis_2.Size = New System.Drawing.Size(85, 21)
		Me._cboinitbasis_2.TabIndex = 25
		'
		'ChkCompSpec
		'
		Me.ChkCompSpec.BackColor = System.Drawing.SystemColors.Control
		Me.ChkCompSpec.Cursor = System.Windows.Forms.Cursors.Default
		Me.ChkCompSpec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ChkCompSpec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ChkCompSpec.Location = New System.Drawing.Point(12, 168)
		Me.ChkCompSpec.Name = "ChkCompSpec"
		Me.ChkCompSpec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ChkCompSpec.Size = New System.Drawing.Size(162, 17)
		Me.ChkCompSpec.TabIndex = 24
		Me.ChkCompSpec.Text = "Specify components"
		Me.ChkCompSpec.UseVisualStyleBackColor = False
		'
		'cbocompuom
		'
		Me.cbocompuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbocompuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbocompuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbocompuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbocompuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbocompuom.Location = New System.Drawing.Point(144, 242)
		Me.cbocompuom.Name = "cbocompuom"
		Me.cbocompuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbocompuom.Size = New System.Drawing.Size(85, 21)
		Me.cbocompuom.TabIndex = 23
		'
		'cbotmolesuom
		'
		Me.cbotmolesuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbotmolesuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbotmolesuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbotmolesuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbotmolesuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbotmolesuom.Location = New System.Drawing.Point(365, 92)
		Me.cbotmolesuom.Name = "cbotmolesuom"
		Me.cbotmolesuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbotmolesuom.Size = New System.Drawing.Size(78, 21)
		Me.cbotmolesuom.TabIndex = 22
		'
		'txttmoles
		'
		Me.txttmoles.AcceptsReturn = True
		Me.txttmoles.BackColor = System.Drawing.SystemColors.Window
		Me.txttmoles.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txttmoles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txttmoles.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txttmoles.Location = New System.Drawing.Point(275, 93)
		Me.txttmoles.MaxLength = 0
		Me.txttmoles.Name = "txttmoles"
		Me.txttmoles.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txttmoles.Size = New System.Drawing.Size(86, 20)
		Me.txttmoles.TabIndex = 21
		'
		'inertslab
		'
		Me.inertslab.BackColor = System.Drawing.SystemColors.Control
		Me.inertslab.Cursor = System.Windows.Forms.Cursors.Default
		Me.inertslab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.inertslab.ForeColor = System.Drawing.SystemColors.ControlText
		Me.inertslab.Location = New System.Drawing.Point(9, 20)
		Me.inertslab.Name = "inertslab"
		Me.inertslab.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.inertslab.Size = New System.Drawing.Size(91, 17)
		Me.inertslab.TabIndex = 49
		Me.inertslab.Text = "Inert component:"
		Me.inertslab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblrunstat
		'
		Me.lblrunstat.BackColor = System.Drawing.SystemColors.Control
		Me.lblrunstat.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblrunstat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblrunstat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblrunstat.Location = New System.Drawing.Point(8, 422)
		Me.lblrunstat.Name = "lblrunstat"
		Me.lblrunstat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblrunstat.Size = New System.Drawing.Size(265, 17)
		Me.lblrunstat.TabIndex = 198
		'
		'_cboinitbasis_0
		'
		Me._cboinitbasis_0.BackColor = System.Drawing.SystemColors.Window
		Me._cboinitbasis_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboinitbasis_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cboinitbasis_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboinitbasis_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cboinitbasis_0.Location = New System.Drawing.Point(144, 194)
		Me._cboinitbasis_0.Name = "_cboinitbasis_0"
		Me._cboinitbasis_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboinitbasis_0.Size = New System.Drawing.Size(85, 21)
		Me._cboinitbasis_0.TabIndex = 26
		'
		'chktmoles
		'
		Me.chktmoles.BackColor = System.Drawing.SystemColors.Control
		Me.chktmoles.Cursor = System.Windows.Forms.Cursors.Default
		Me.chktmoles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chktmoles.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chktmoles.Location = New System.Drawing.Point(12, 96)
		Me.chktmoles.Name = "chktmoles"
		Me.chktmoles.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chktmoles.Size = New System.Drawing.Size(162, 17)
		Me.chktmoles.TabIndex = 20
		Me.chktmoles.Text = "Specify total moles"
		Me.chktmoles.UseVisualStyleBackColor = False
		'
		'_cboinitbasis_1
		'
		Me._cboinitbasis_1.BackColor = System.Drawing.SystemColors.Window
		Me._cboinitbasis_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cboinitbasis_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._cboinitbasis_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cboinitbasis_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._cboinitbasis_1.Location = New System.Drawing.Point(144, 218)
		Me._cboinitbasis_1.Name = "_cboinitbasis_1"
		Me._cboinitbasis_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cboinitbasis_1.Size = New System.Drawing.Size(85, 21)
		Me._cboinitbasis_1.TabIndex = 19
		'
		'lblpress
		'
		Me.lblpress.BackColor = System.Drawing.SystemColors.Control
		Me.lblpress.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblpress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblpress.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblpress.Location = New System.Drawing.Point(199, 24)
		Me.lblpress.Name = "lblpress"
		Me.lblpress.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblpress.Size = New System.Drawing.Size(89, 17)
		Me.lblpress.TabIndex = 46
		Me.lblpress.Text = "Initial value:"
		'
		'lbltemp
		'
		Me.lbltemp.BackColor = System.Drawing.SystemColors.Control
		Me.lbltemp.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbltemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbltemp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbltemp.Location = New System.Drawing.Point(199, 48)
		Me.lbltemp.Name = "lbltemp"
		Me.lbltemp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbltemp.Size = New System.Drawing.Size(89, 17)
		Me.lbltemp.TabIndex = 45
		Me.lbltemp.Text = "Initial value:"
		'
		'lbltmass
		'
		Me.lbltmass.BackColor = System.Drawing.SystemColors.Control
		Me.lbltmass.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbltmass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbltmass.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbltmass.Location = New System.Drawing.Point(199, 72)
		Me.lbltmass.Name = "lbltmass"
		Me.lbltmass.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbltmass.Size = New System.Drawing.Size(89, 17)
		Me.lbltmass.TabIndex = 44
		Me.lbltmass.Text = "Initial value:"
		'
		'lblvoll
		'
		Me.lblvoll.BackColor = System.Drawing.SystemColors.Control
		Me.lblvoll.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblvoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblvoll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblvoll.Location = New System.Drawing.Point(199, 120)
		Me.lblvoll.Name = "lblvoll"
		Me.lblvoll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblvoll.Size = New System.Drawing.Size(89, 17)
		Me.lblvoll.TabIndex = 43
		Me.lblvoll.Text = "Initial value:"
		'
		'lblad
		'
		Me.lblad.BackColor = System.Drawing.SystemColors.Control
		Me.lblad.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblad.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblad.Location = New System.Drawing.Point(199, 144)
		Me.lblad.Name = "lblad"
		Me.lblad.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblad.Size = New System.Drawing.Size(89, 17)
		Me.lblad.TabIndex = 42
		Me.lblad.Text = "Initial value:"
		'
		'lbltmoles
		'
		Me.lbltmoles.BackColor = System.Drawing.SystemColors.Control
		Me.lbltmoles.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbltmoles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbltmoles.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbltmoles.Location = New System.Drawing.Point(199, 96)
		Me.lbltmoles.Name = "lbltmoles"
		Me.lbltmoles.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbltmoles.Size = New System.Drawing.Size(89, 17)
		Me.lbltmoles.TabIndex = 41
		Me.lbltmoles.Text = "Initial value:"
		'
		'Frmpsoec
		'
		Me.Frmpsoec.BackColor = System.Drawing.SystemColors.Control
		Me.Frmpsoec.Controls.Add(Me.UltraGrid1)
		Me.Frmpsoec.Controls.Add(Me.Chkpspec)
		Me.Frmpsoec.Controls.Add(Me.cbopressuom)
		Me.Frmpsoec.Controls.Add(Me.txtpress)
		Me.Frmpsoec.Controls.Add(Me.Chktspec)
		Me.Frmpsoec.Controls.Add(Me.txttemp)
		Me.Frmpsoec.Controls.Add(Me.cbotempuom)
		Me.Frmpsoec.Controls.Add(Me.Chktmass)
		Me.Frmpsoec.Controls.Add(Me.txttmass)
		Me.Frmpsoec.Controls.Add(Me.cbotmassuom)
		Me.Frmpsoec.Controls.Add(Me.cbovolluom)
		Me.Frmpsoec.Controls.Add(Me.txtvoll)
		Me.Frmpsoec.Controls.Add(Me.Chkvlspec)
		Me.Frmpsoec.Controls.Add(Me.txtad)
		Me.Frmpsoec.Controls.Add(Me._cboinitbasis_0)
		Me.Frmpsoec.Controls.Add(Me._cboinitbasis_2)
		Me.Frmpsoec.Controls.Add(Me.ChkCompSpec)
		Me.Frmpsoec.Controls.Add(Me.cbocompuom)
		Me.Frmpsoec.Controls.Add(Me.cbotmolesuom)
		Me.Frmpsoec.Controls.Add(Me.txttmoles)
		Me.Frmpsoec.Controls.Add(Me.chktmoles)
		Me.Frmpsoec.Controls.Add(Me._cboinitbasis_1)
		Me.Frmpsoec.Controls.Add(Me.lblpress)
		Me.Frmpsoec.Controls.Add(Me.lbltemp)
		Me.Frmpsoec.Controls.Add(Me.lbltmass)
		Me.Frmpsoec.Controls.Add(Me.lblvoll)
		Me.Frmpsoec.Controls.Add(Me.lblad)
		Me.Frmpsoec.Controls.Add(Me.lbltmoles)
		Me.Frmpsoec.Controls.Add(Me.chkadspec)
		Me.Frmpsoec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frmpsoec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmpsoec.Location = New System.Drawing.Point(8, 67)
		Me.Frmpsoec.Name = "Frmpsoec"
		Me.Frmpsoec.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmpsoec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmpsoec.Size = New System.Drawing.Size(473, 281)
		Me.Frmpsoec.TabIndex = 16
		Me.Frmpsoec.TabStop = False
		Me.Frmpsoec.Text = "Initial Conditions"
		'
		'UltraGrid1
		'
		Appearance7.BackColor = System.Drawing.SystemColors.Window
		Appearance7.BorderColor = System.Drawing.SystemColors.InactiveCaption
		Me.UltraGrid1.DisplayLayout.Appearance = Appearance7
		Me.UltraGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
		Me.UltraGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
		Appearance8.BackColor = System.Drawing.SystemColors.ActiveBorder
		Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
		Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
		Appearance8.BorderColor = System.Drawing.SystemColors.Window
		Me.UltraGrid1.DisplayLayout.GroupByBox.Appearance = Appearance8
		Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
		Me.UltraGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance9
		Me.UltraGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
		Appearance1.BackColor = System.Drawing.SystemColors.ControlLightLight
		Appearance1.BackColor2 = System.Drawing.SystemColors.Control
		Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
		Appearance1.ForeColor = System.Drawing.SystemColors.GrayText
		Me.UltraGrid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance1
		Me.UltraGrid1.DisplayLayout.MaxColScrollRegions = 1
		Me.UltraGrid1.DisplayLayout.MaxRowScrollRegions = 1
		Appearance2.BackColor = System.Drawing.SystemColors.Window
		Appearance2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.UltraGrid1.DisplayLayout.Override.ActiveCellAppearance = Appearance2
		Appearance3.BackColor = System.Drawing.SystemColors.Highlight
		Appearance3.ForeColor = System.Drawing.SystemColors.HighlightText
		Me.UltraGrid1.DisplayLayout.Override.ActiveRowAppearance = Appearance3
		Me.UltraGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
		Me.UltraGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
		Appearance4.BackColor = System.Drawing.SystemColors.Window
		Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance4
		Appearance5.BorderColor = System.Drawing.Color.Silver
		Appearance5.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
		Me.UltraGrid1.DisplayLayout.Override.CellAppearance = Appearance5
		Me.UltraGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
		Me.UltraGrid1.DisplayLayout.Override.CellPadding = 0
		Appearance14.BackColor = System.Drawing.SystemColors.Control
		Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
		Appearance14.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
		Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
		Appearance14.BorderColor = System.Drawing.SystemColors.Window
		Me.UltraGrid1.DisplayLayout.Override.GroupByRowAppearance = Appearance14
		Appearance10.TextHAlignAsString = "Left"
		Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = Appearance10
		Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
		Me.UltraGrid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
		Appearance11.BackColor = System.Drawing.SystemColors.Window
		Appearance11.BorderColor = System.Drawing.Color.Silver
		Me.UltraGrid1.DisplayLayout.Override.RowAppearance = Appearance11
		Me.UltraGrid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
		Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
		Me.UltraGrid1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
		Me.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
		Me.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
		Me.UltraGrid1.Location = New System.Drawing.Point(246, 170)
		Me.UltraGrid1.Name = "UltraGrid1"
		Me.UltraGrid1.Size = New System.Drawing.Size(220, 105)
		Me.UltraGrid1.TabIndex = 47
		Me.UltraGrid1.Text = "UltraGrid1"
		'
		'_SSTabrcstrconfig_TabPage4
		'
		Me._SSTabrcstrconfig_TabPage4.Controls.Add(Me.Frmpsoec)
		Me._SSTabrcstrconfig_TabPage4.Controls.Add(Me.FrmInert)
		Me._SSTabrcstrconfig_TabPage4.Location = New System.Drawing.Point(4, 22)
		Me._SSTabrcstrconfig_TabPage4.Name = "_SSTabrcstrconfig_TabPage4"
		Me._SSTabrcstrconfig_TabPage4.Size = New System.Drawing.Size(497, 386)
		Me._SSTabrcstrconfig_TabPage4.TabIndex = 4
		Me._SSTabrcstrconfig_TabPage4.Text = "Holdups"
		'
		'FrmInert
		'
		Me.FrmInert.BackColor = System.Drawing.SystemColors.Control
		Me.FrmInert.Controls.Add(Me.cboInert)
		Me.FrmInert.Controls.Add(Me.inertslab)
		Me.FrmInert.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FrmInert.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FrmInert.Location = New System.Drawing.Point(8, 12)
		Me.FrmInert.Name = "FrmInert"
		Me.FrmInert.Padding = New System.Windows.Forms.Padding(0)
		Me.FrmInert.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FrmInert.Size = New System.Drawing.Size(473, 49)
		Me.FrmInert.TabIndex = 47
		Me.FrmInert.TabStop = False
		Me.FrmInert.Text = "Inerts"
		'
		'cbouacooluom
		'
		Me.cbouacooluom.BackColor = System.Drawing.SystemColors.Window
		Me.cbouacooluom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbouacooluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbouacooluom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbouacooluom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbouacooluom.Location = New System.Drawing.Point(315, 44)
		Me.cbouacooluom.Name = "cbouacooluom"
		Me.cbouacooluom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbouacooluom.Size = New System.Drawing.Size(84, 21)
		Me.cbouacooluom.TabIndex = 153
		'
		'Frmcatalyst
		'
		Me.Frmcatalyst.BackColor = System.Drawing.SystemColors.Control
		Me.Frmcatalyst.Controls.Add(Me.cboCatalyst)
		Me.Frmcatalyst.Controls.Add(Me.lblcatalyst)
		Me.Frmcatalyst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frmcatalyst.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmcatalyst.Location = New System.Drawing.Point(10, 12)
		Me.Frmcatalyst.Name = "Frmcatalyst"
		Me.Frmcatalyst.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmcatalyst.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmcatalyst.Size = New System.Drawing.Size(472, 59)
		Me.Frmcatalyst.TabIndex = 84
		Me.Frmcatalyst.TabStop = False
		Me.Frmcatalyst.Text = "Catalyst Specification"
		'
		'cboCatalyst
		'
		Me.cboCatalyst.BackColor = System.Drawing.SystemColors.Window
		Me.cboCatalyst.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboCatalyst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboCatalyst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboCatalyst.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboCatalyst.Location = New System.Drawing.Point(290, 24)
		Me.cboCatalyst.Name = "cboCatalyst"
		Me.cboCatalyst.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboCatalyst.Size = New System.Drawing.Size(130, 21)
		Me.cboCatalyst.TabIndex = 85
		'
		'lblcatalyst
		'
		Me.lblcatalyst.BackColor = System.Drawing.SystemColors.Control
		Me.lblcatalyst.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcatalyst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcatalyst.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcatalyst.Location = New System.Drawing.Point(12, 28)
		Me.lblcatalyst.Name = "lblcatalyst"
		Me.lblcatalyst.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcatalyst.Size = New System.Drawing.Size(281, 25)
		Me.lblcatalyst.TabIndex = 86
		Me.lblcatalyst.Text = "Method of calculating catalyst deactivation:"
		'
		'cboValidPhase
		'
		Me.cboValidPhase.BackColor = System.Drawing.SystemColors.Window
		Me.cboValidPhase.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboValidPhase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboValidPhase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboValidPhase.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboValidPhase.Location = New System.Drawing.Point(179, 48)
		Me.cboValidPhase.Name = "cboValidPhase"
		Me.cboValidPhase.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboValidPhase.Size = New System.Drawing.Size(186, 21)
		Me.cboValidPhase.TabIndex = 100
		'
		'Frmcatdim
		'
		Me.Frmcatdim.BackColor = System.Drawing.SystemColors.Control
		Me.Frmcatdim.Controls.Add(Me.txtdeaconst)
		Me.Frmcatdim.Controls.Add(Me.txtconstk1)
		Me.Frmcatdim.Controls.Add(Me.txtconstk2)
		Me.Frmcatdim.Controls.Add(Me.txtconstk3)
		Me.Frmcatdim.Controls.Add(Me.txtconstk4)
		Me.Frmcatdim.Controls.Add(Me.txtconstn)
		Me.Frmcatdim.Controls.Add(Me.lbldeaconst)
		Me.Frmcatdim.Controls.Add(Me.lblconstk1)
		Me.Frmcatdim.Controls.Add(Me.lblconstk2)
		Me.Frmcatdim.Controls.Add(Me.lblconstk3)
		Me.Frmcatdim.Controls.Add(Me.lblconstk4)
		Me.Frmcatdim.Controls.Add(Me.lblconstn)
		Me.Frmcatdim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frmcatdim.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmcatdim.Location = New System.Drawing.Point(10, 77)
		Me.Frmcatdim.Name = "Frmcatdim"
		Me.Frmcatdim.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmcatdim.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmcatdim.Size = New System.Drawing.Size(472, 189)
		Me.Frmcatdim.TabIndex = 71
		Me.Frmcatdim.TabStop = False
		Me.Frmcatdim.Text = "Catalyst Settings"
		'
		'txtdeaconst
		'
		Me.txtdeaconst.AcceptsReturn = True
		Me.txtdeaconst.BackColor = System.Drawing.SystemColors.Window
		Me.txtdeaconst.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtdeaconst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtdeaconst.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtdeaconst.Location = New System.Drawing.Point(290, 20)
		Me.txtdeaconst.MaxLength = 0
		Me.txtdeaconst.Name = "txtdeaconst"
		Me.txtdeaconst.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtdeaconst.Size = New System.Drawing.Size(130, 20)
		Me.txtdeaconst.TabIndex = 77
		'
		'txtconstk1
		'
		Me.txtconstk1.AcceptsReturn = True
		Me.txtconstk1.BackColor = System.Drawing.SystemColors.Window
		Me.txtconstk1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtconstk1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtconstk1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtconstk1.Location = New System.Drawing.Point(290, 45)
		Me.txtconstk1.MaxLength = 0
		Me.txtconstk1.Name = "txtconstk1"
		Me.txtconstk1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtconstk1.Size = New System.Drawing.Size(130, 20)
		Me.txtconstk1.TabIndex = 76
		'
		'txtconstk2
		'
		Me.txtconstk2.AcceptsReturn = True
		Me.txtconstk2.BackColor = System.Drawing.SystemColors.Window
		Me.txtconstk2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtconstk2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtconstk2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtconstk2.Location = New System.Drawing.Point(290, 70)
		Me.txtconstk2.MaxLength = 0
		Me.txtconstk2.Name = "txtconstk2"
		Me.txtconstk2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtconstk2.Size = New System.Drawing.Size(130, 20)
		Me.txtconstk2.TabIndex = 75
		'
		'txtconstk3
		'
		Me.txtconstk3.AcceptsReturn = True
		Me.txtconstk3.BackColor = System.Drawing.SystemColors.Window
		Me.txtconstk3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtconstk3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtconstk3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtconstk3.Location = New System.Drawing.Point(290, 95)
		Me.txtconstk3.MaxLength = 0
		Me.txtconstk3.Name = "txtconstk3"
		Me.txtconstk3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtconstk3.Size = New System.Drawing.Size(130, 20)
		Me.txtconstk3.TabIndex = 74
		'
		'txtconstk4
		'
		Me.txtconstk4.AcceptsReturn = True
		Me.txtconstk4.BackColor = System.Drawing.SystemColors.Window
		Me.txtconstk4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtconstk4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtconstk4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtconstk4.Location = New System.Drawing.Point(290, 120)
		Me.txtconstk4.MaxLength = 0
		Me.txtconstk4.Name = "txtconstk4"
		Me.txtconstk4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtconstk4.Size = New System.Drawing.Size(130, 20)
		Me.txtconstk4.TabIndex = 73
		'
		'txtconstn
		'
		Me.txtconstn.AcceptsReturn = True
		Me.txtconstn.BackColor = System.Drawing.SystemColors.Window
		Me.txtconstn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtconstn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtconstn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtconstn.Location = New System.Drawing.Point(290, 145)
		Me.txtconstn.MaxLength = 0
		Me.txtconstn.Name = "txtconstn"
		Me.txtconstn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtconstn.Size = New System.Drawing.Size(130, 20)
		Me.txtconstn.TabIndex = 72
		'
		'lbldeaconst
		'
		Me.lbldeaconst.BackColor = System.Drawing.SystemColors.Control
		Me.lbldeaconst.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbldeaconst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbldeaconst.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbldeaconst.Location = New System.Drawing.Point(12, 23)
		Me.lbldeaconst.Name = "lbldeaconst"
		Me.lbldeaconst.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbldeaconst.Size = New System.Drawing.Size(249, 17)
		Me.lbldeaconst.TabIndex = 83
		Me.lbldeaconst.Text = "Catalyst deactivation constant:"
		'
		'lblconstk1
		'
		Me.lblconstk1.BackColor = System.Drawing.SystemColors.Control
		Me.lblconstk1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblconstk1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblconstk1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblconstk1.Location = New System.Drawing.Point(12, 48)
		Me.lblconstk1.Name = "lblconstk1"
		Me.lblconstk1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblconstk1.Size = New System.Drawing.Size(272, 17)
		Me.lblconstk1.TabIndex = 82
		Me.lblconstk1.Text = "Catalyst first deactivation parameter, K1:"
		'
		'lblconstk2
		'
		Me.lblconstk2.BackColor = System.Drawing.SystemColors.Control
		Me.lblconstk2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblconstk2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblconstk2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblconstk2.Location = New System.Drawing.Point(12, 73)
		Me.lblconstk2.Name = "lblconstk2"
		Me.lblconstk2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblconstk2.Size = New System.Drawing.Size(272, 17)
		Me.lblconstk2.TabIndex = 81
		Me.lblconstk2.Text = "Catalyst second deactivation parameter, K2:"
		'
		'lblconstk3
		'
		Me.lblconstk3.BackColor = System.Drawing.SystemColors.Control
		Me.lblconstk3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblconstk3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblconstk3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblconstk3.Location = New System.Drawing.Point(12, 98)
		Me.lblconstk3.Name = "lblconstk3"
		Me.lblconstk3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblconstk3.Size = New System.Drawing.Size(262, 17)
		Me.lblconstk3.TabIndex = 80
		Me.lblconstk3.Text = "Catalyst third deactivation parameter, K3:"
		'
		'lblconstk4
		'
		Me.lblconstk4.BackColor = System.Drawing.SystemColors.Control
		Me.lblconstk4.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblconstk4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblconstk4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblconstk4.Location = New System.Drawing.Point(12, 123)
		Me.lblconstk4.Name = "lblconstk4"
		Me.lblconstk4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblconstk4.Size = New System.Drawing.Size(249, 17)
		Me.lblconstk4.TabIndex = 79
		Me.lblconstk4.Text = "Catalyst fourth deactivation parameter, K4:"
		'
		'lblconstn
		'
		Me.lblconstn.BackColor = System.Drawing.SystemColors.Control
		Me.lblconstn.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblconstn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblconstn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblconstn.Location = New System.Drawing.Point(12, 148)
		Me.lblconstn.Name = "lblconstn"
		Me.lblconstn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblconstn.Size = New System.Drawing.Size(249, 17)
		Me.lblconstn.TabIndex = 78
		Me.lblconstn.Text = "Catalyst deactivation exponent, n:"
		'
		'_SSTabrcstrconfig_TabPage2
		'
		Me._SSTabrcstrconfig_TabPage2.Controls.Add(Me.Frmdiseng)
		Me._SSTabrcstrconfig_TabPage2.Controls.Add(Me.Frmswell)
		Me._SSTabrcstrconfig_TabPage2.Controls.Add(Me.FrmPortFlow)
		Me._SSTabrcstrconfig_TabPage2.Location = New System.Drawing.Point(4, 22)
		Me._SSTabrcstrconfig_TabPage2.Name = "_SSTabrcstrconfig_TabPage2"
		Me._SSTabrcstrconfig_TabPage2.Size = New System.Drawing.Size(497, 386)
		Me._SSTabrcstrconfig_TabPage2.TabIndex = 2
		Me._SSTabrcstrconfig_TabPage2.Text = "Disengagement"
		'
		'Frmdiseng
		'
		Me.Frmdiseng.BackColor = System.Drawing.SystemColors.Control
		Me.Frmdiseng.Controls.Add(Me.cbodiseng)
		Me.Frmdiseng.Controls.Add(Me.cbocoup)
		Me.Frmdiseng.Controls.Add(Me.txtC0)
		Me.Frmdiseng.Controls.Add(Me.Lbldiseng)
		Me.Frmdiseng.Controls.Add(Me.lblcoup)
		Me.Frmdiseng.Controls.Add(Me.lblC0)
		Me.Frmdiseng.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frmdiseng.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmdiseng.Location = New System.Drawing.Point(10, 164)
		Me.Frmdiseng.Name = "Frmdiseng"
		Me.Frmdiseng.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmdiseng.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmdiseng.Size = New System.Drawing.Size(472, 101)
		Me.Frmdiseng.TabIndex = 64
		Me.Frmdiseng.TabStop = False
		Me.Frmdiseng.Text = "Disengagement Settings"
		'
		'cbodiseng
		'
		Me.cbodiseng.BackColor = System.Drawing.SystemColors.Window
		Me.cbodiseng.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbodiseng.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbodiseng.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbodiseng.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbodiseng.Location = New System.Drawing.Point(240, 24)
		Me.cbodiseng.Name = "cbodiseng"
		Me.cbodiseng.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbodiseng.Size = New System.Drawing.Size(161, 21)
		Me.cbodiseng.TabIndex = 67
		'
		'cbocoup
		'
		Me.cbocoup.BackColor = System.Drawing.SystemColors.Window
		Me.cbocoup.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbocoup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbocoup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbocoup.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbocoup.Location = New System.Drawing.Point(240, 48)
		Me.cbocoup.Name = "cbocoup"
		Me.cbocoup.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbocoup.Size = New System.Drawing.Size(161, 21)
		Me.cbocoup.TabIndex = 66
		'
		'txtC0
		'
		Me.txtC0.AcceptsReturn = True
		Me.txtC0.BackColor = System.Drawing.SystemColors.Window
		Me.txtC0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtC0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtC0.Location = New System.Drawing.Point(240, 72)
		Me.txtC0.MaxLength = 0
		Me.txtC0.Name = "txtC0"
		Me.txtC0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtC0.Size = New System.Drawing.Size(93, 20)
		Me.txtC0.TabIndex = 65
		'
		'Lbldiseng
		'
		Me.Lbldiseng.BackColor = System.Drawing.SystemColors.Control
		Me.Lbldiseng.Cursor = System.Windows.Forms.Cursors.Default
		Me.Lbldiseng.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Lbldiseng.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Lbldiseng.Location = New System.Drawing.Point(12, 24)
		Me.Lbldiseng.Name = "Lbldiseng"
		Me.Lbldiseng.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Lbldiseng.Size = New System.Drawing.Size(193, 17)
		Me.Lbldiseng.TabIndex = 70
		Me.Lbldiseng.Text = "Method for disengagement:"
		'
		'lblcoup
		'
		Me.lblcoup.BackColor = System.Drawing.SystemColors.Control
		Me.lblcoup.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcoup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcoup.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcoup.Location = New System.Drawing.Point(12, 50)
		Me.lblcoup.Name = "lblcoup"
		Me.lblcoup.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcoup.Size = New System.Drawing.Size(217, 17)
		Me.lblcoup.TabIndex = 69
		Me.lblcoup.Text = "Method for coupling equation:"
		'
		'lblC0
		'
		Me.lblC0.BackColor = System.Drawing.SystemColors.Control
		Me.lblC0.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblC0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblC0.Location = New System.Drawing.Point(12, 74)
		Me.lblC0.Name = "lblC0"
		Me.lblC0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblC0.Size = New System.Drawing.Size(225, 17)
		Me.lblC0.TabIndex = 68
		Me.lblC0.Text = "DIERS data-correlating parameter C0:"
		'
		'Frmswell
		'
		Me.Frmswell.BackColor = System.Drawing.SystemColors.Control
		Me.Frmswell.Controls.Add(Me.cboswell)
		Me.Frmswell.Controls.Add(Me.lblswell)
		Me.Frmswell.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frmswell.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmswell.Location = New System.Drawing.Point(10, 272)
		Me.Frmswell.Name = "Frmswell"
		Me.Frmswell.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmswell.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmswell.Size = New System.Drawing.Size(472, 53)
		Me.Frmswell.TabIndex = 61
		Me.Frmswell.TabStop = False
		Me.Frmswell.Text = "Swelling Settings"
		'
		'cboswell
		'
		Me.cboswell.BackColor = System.Drawing.SystemColors.Window
		Me.cboswell.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboswell.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboswell.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboswell.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboswell.Location = New System.Drawing.Point(240, 22)
		Me.cboswell.Name = "cboswell"
		Me.cboswell.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboswell.Size = New System.Drawing.Size(161, 21)
		Me.cboswell.TabIndex = 62
		'
		'lblswell
		'
		Me.lblswell.BackColor = System.Drawing.SystemColors.Control
		Me.lblswell.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblswell.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblswell.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblswell.Location = New System.Drawing.Point(12, 24)
		Me.lblswell.Name = "lblswell"
		Me.lblswell.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblswell.Size = New System.Drawing.Size(225, 17)
		Me.lblswell.TabIndex = 63
		Me.lblswell.Text = "Method for calculating void fraction:"
		'
		'FrmPortFlow
		'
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
		Me.FrmPortFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FrmPortFlow.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FrmPortFlow.Location = New System.Drawing.Point(10, 12)
		Me.FrmPortFlow.Name = "FrmPortFlow"
		Me.FrmPortFlow.Padding = New System.Windows.Forms.Padding(0)
		Me.FrmPortFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FrmPortFlow.Size = New System.Drawing.Size(472, 145)
		Me.FrmPortFlow.TabIndex = 51
		Me.FrmPortFlow.TabStop = False
		Me.FrmPortFlow.Text = "Flow Type Settings"
		'
		'cboStream
		'
		Me.cboStream.BackColor = System.Drawing.SystemColors.Window
		Me.cboStream.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboStream.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboStream.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboStream.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboStream.Location = New System.Drawing.Point(206, 20)
		Me.cboStream.Name = "cboStream"
		Me.cboStream.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboStream.Size = New System.Drawing.Size(165, 21)
		Me.cboStream.Sorted = True
		Me.cboStream.TabIndex = 55
		'
		'cboFlowType
		'
		Me.cboFlowType.BackColor = System.Drawing.SystemColors.Window
		Me.cboFlowType.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboFlowType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboFlowType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboFlowType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboFlowType.Location = New System.Drawing.Point(206, 44)
		Me.cboFlowType.Name = "cboFlowType"
		Me.cboFlowType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboFlowType.Size = New System.Drawing.Size(165, 21)
		Me.cboFlowType.TabIndex = 54
		'
		'txtFlowLoc
		'
		Me.txtFlowLoc.AcceptsReturn = True
		Me.txtFlowLoc.BackColor = System.Drawing.SystemColors.Window
		Me.txtFlowLoc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFlowLoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFlowLoc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFlowLoc.Location = New System.Drawing.Point(206, 69)
		Me.txtFlowLoc.MaxLength = 0
		Me.txtFlowLoc.Name = "txtFlowLoc"
		Me.txtFlowLoc.ReadOnly = True
		Me.txtFlowLoc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFlowLoc.Size = New System.Drawing.Size(165, 20)
		Me.txtFlowLoc.TabIndex = 50
		Me.txtFlowLoc.Text = "Top"
		'
		'txtFTvf
		'
		Me.txtFTvf.AcceptsReturn = True
		Me.txtFTvf.BackColor = System.Drawing.SystemColors.Window
		Me.txtFTvf.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFTvf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFTvf.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFTvf.Location = New System.Drawing.Point(206, 92)
		Me.txtFTvf.MaxLength = 0
		Me.txtFTvf.Name = "txtFTvf"
		Me.txtFTvf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFTvf.Size = New System.Drawing.Size(165, 20)
		Me.txtFTvf.TabIndex = 53
		'
		'txtFTbeta
		'
		Me.txtFTbeta.AcceptsReturn = True
		Me.txtFTbeta.BackColor = System.Drawing.SystemColors.Window
		Me.txtFTbeta.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFTbeta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFTbeta.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFTbeta.Location = New System.Drawing.Point(206, 116)
		Me.txtFTbeta.MaxLength = 0
		Me.txtFTbeta.Name = "txtFTbeta"
		Me.txtFTbeta.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFTbeta.Size = New System.Drawing.Size(165, 20)
		Me.txtFTbeta.TabIndex = 52
		'
		'lblStream
		'
		Me.lblStream.BackColor = System.Drawing.SystemColors.Control
		Me.lblStream.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblStream.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblStream.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblStream.Location = New System.Drawing.Point(12, 24)
		Me.lblStream.Name = "lblStream"
		Me.lblStream.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblStream.Size = New System.Drawing.Size(133, 17)
		Me.lblStream.TabIndex = 60
		Me.lblStream.Text = "Stream:"
		'
		'lblPrtFlowType
		'
		Me.lblPrtFlowType.BackColor = System.Drawing.SystemColors.Control
		Me.lblPrtFlowType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblPrtFlowType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPrtFlowType.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPrtFlowType.Location = New System.Drawing.Point(12, 48)
		Me.lblPrtFlowType.Name = "lblPrtFlowType"
		Me.lblPrtFlowType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblPrtFlowType.Size = New System.Drawing.Size(141, 17)
		Me.lblPrtFlowType.TabIndex = 59
		Me.lblPrtFlowType.Text = "Flow type:"
		'
		'lblFTvf
		'
		Me.lblFTvf.BackColor = System.Drawing.SystemColors.Control
		Me.lblFTvf.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFTvf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFTvf.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFTvf.Location = New System.Drawing.Point(12, 96)
		Me.lblFTvf.Name = "lblFTvf"
		Me.lblFTvf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFTvf.Size = New System.Drawing.Size(177, 17)
		Me.lblFTvf.TabIndex = 58
		Me.lblFTvf.Text = "Outlet molar vapor fraction:"
		'
		'lblFTbeta
		'
		Me.lblFTbeta.BackColor = System.Drawing.SystemColors.Control
		Me.lblFTbeta.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFTbeta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFTbeta.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFTbeta.Location = New System.Drawing.Point(12, 120)
		Me.lblFTbeta.Name = "lblFTbeta"
		Me.lblFTbeta.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFTbeta.Size = New System.Drawing.Size(185, 17)
		Me.lblFTbeta.TabIndex = 57
		Me.lblFTbeta.Text = "Outlet molar beta fraction:"
		'
		'lblFlowLoc
		'
		Me.lblFlowLoc.BackColor = System.Drawing.SystemColors.Control
		Me.lblFlowLoc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFlowLoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFlowLoc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblFlowLoc.Location = New System.Drawing.Point(12, 72)
		Me.lblFlowLoc.Name = "lblFlowLoc"
		Me.lblFlowLoc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFlowLoc.Size = New System.Drawing.Size(177, 17)
		Me.lblFlowLoc.TabIndex = 56
		Me.lblFlowLoc.Text = "Stream location:"
		'
		'cboComponent
		'
		Me.cboComponent.BackColor = System.Drawing.SystemColors.Window
		Me.cboComponent.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboComponent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboComponent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboComponent.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboComponent.Location = New System.Drawing.Point(179, 24)
		Me.cboComponent.Name = "cboComponent"
		Me.cboComponent.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboComponent.Size = New System.Drawing.Size(186, 21)
		Me.cboComponent.TabIndex = 101
		Me.ToolTip1.SetToolTip(Me.cboComponent, "Componentlist to use in this model")
		'
		'lblComponent
		'
		Me.lblComponent.BackColor = System.Drawing.SystemColors.Control
		Me.lblComponent.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblComponent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblComponent.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblComponent.Location = New System.Drawing.Point(12, 24)
		Me.lblComponent.Name = "lblComponent"
		Me.lblComponent.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblComponent.Size = New System.Drawing.Size(161, 17)
		Me.lblComponent.TabIndex = 103
		Me.lblComponent.Text = "Properties Componentlist:"
		'
		'lbltcool
		'
		Me.lbltcool.BackColor = System.Drawing.SystemColors.Control
		Me.lbltcool.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbltcool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbltcool.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbltcool.Location = New System.Drawing.Point(8, 72)
		Me.lbltcool.Name = "lbltcool"
		Me.lbltcool.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbltcool.Size = New System.Drawing.Size(165, 17)
		Me.lbltcool.TabIndex = 171
		Me.lbltcool.Text = "Medium temperature:"
		'
		'lblValidPhase
		'
		Me.lblValidPhase.BackColor = System.Drawing.SystemColors.Control
		Me.lblValidPhase.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblValidPhase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblValidPhase.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblValidPhase.Location = New System.Drawing.Point(12, 48)
		Me.lblValidPhase.Name = "lblValidPhase"
		Me.lblValidPhase.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblValidPhase.Size = New System.Drawing.Size(145, 17)
		Me.lblValidPhase.TabIndex = 102
		Me.lblValidPhase.Text = "Valid phases:"
		'
		'FrmMain
		'
		Me.FrmMain.BackColor = System.Drawing.SystemColors.Control
		Me.FrmMain.Controls.Add(Me.cmdRun)
		Me.FrmMain.Controls.Add(Me.cmdHelp)
		Me.FrmMain.Controls.Add(Me.SSTabrcstrconfig)
		Me.FrmMain.Controls.Add(Me.lblrunstat)
		Me.FrmMain.Cursor = System.Windows.Forms.Cursors.Default
		Me.FrmMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FrmMain.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FrmMain.Location = New System.Drawing.Point(8, 8)
		Me.FrmMain.Name = "FrmMain"
		Me.FrmMain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FrmMain.Size = New System.Drawing.Size(516, 459)
		Me.FrmMain.TabIndex = 1
		Me.FrmMain.Text = "RCSTR Configuration"
		'
		'cmdRun
		'
		Me.cmdRun.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRun.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRun.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRun.Location = New System.Drawing.Point(323, 422)
		Me.cmdRun.Name = "cmdRun"
		Me.cmdRun.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRun.Size = New System.Drawing.Size(85, 23)
		Me.cmdRun.TabIndex = 197
		Me.cmdRun.Text = "Set-up"
		Me.cmdRun.UseVisualStyleBackColor = False
		'
		'cmdHelp
		'
		Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
		Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdHelp.Location = New System.Drawing.Point(423, 422)
		Me.cmdHelp.Name = "cmdHelp"
		Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHelp.Size = New System.Drawing.Size(85, 23)
		Me.cmdHelp.TabIndex = 196
		Me.cmdHelp.Text = "Help"
		Me.cmdHelp.UseVisualStyleBackColor = False
		'
		'SSTabrcstrconfig
		'
		Me.SSTabrcstrconfig.Controls.Add(Me._SSTabrcstrconfig_TabPage0)
		Me.SSTabrcstrconfig.Controls.Add(Me._SSTabrcstrconfig_TabPage1)
		Me.SSTabrcstrconfig.Controls.Add(Me._SSTabrcstrconfig_TabPage2)
		Me.SSTabrcstrconfig.Controls.Add(Me._SSTabrcstrconfig_TabPage3)
		Me.SSTabrcstrconfig.Controls.Add(Me._SSTabrcstrconfig_TabPage4)
		Me.SSTabrcstrconfig.Controls.Add(Me._SSTabrcstrconfig_TabPage5)
		Me.SSTabrcstrconfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SSTabrcstrconfig.ItemSize = New System.Drawing.Size(42, 18)
		Me.SSTabrcstrconfig.Location = New System.Drawing.Point(7, 4)
		Me.SSTabrcstrconfig.Name = "SSTabrcstrconfig"
		Me.SSTabrcstrconfig.SelectedIndex = 5
		Me.SSTabrcstrconfig.Size = New System.Drawing.Size(505, 412)
		Me.SSTabrcstrconfig.TabIndex = 1
		'
		'_SSTabrcstrconfig_TabPage0
		'
		Me._SSTabrcstrconfig_TabPage0.Controls.Add(Me.Frame1)
		Me._SSTabrcstrconfig_TabPage0.Controls.Add(Me.frmVesDim)
		Me._SSTabrcstrconfig_TabPage0.Controls.Add(Me.Frmvescon)
		Me._SSTabrcstrconfig_TabPage0.Location = New System.Drawing.Point(4, 22)
		Me._SSTabrcstrconfig_TabPage0.Name = "_SSTabrcstrconfig_TabPage0"
		Me._SSTabrcstrconfig_TabPage0.Size = New System.Drawing.Size(497, 386)
		Me._SSTabrcstrconfig_TabPage0.TabIndex = 0
		Me._SSTabrcstrconfig_TabPage0.Text = "Vessel "
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.chkcat)
		Me.Frame1.Controls.Add(Me.ChkDisengSwt)
		Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(10, 256)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(472, 81)
		Me.Frame1.TabIndex = 13
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Advanced Options"
		'
		'chkcat
		'
		Me.chkcat.BackColor = System.Drawing.SystemColors.Control
		Me.chkcat.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkcat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkcat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkcat.Location = New System.Drawing.Point(12, 25)
		Me.chkcat.Name = "chkcat"
		Me.chkcat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkcat.Size = New System.Drawing.Size(305, 21)
		Me.chkcat.TabIndex = 15
		Me.chkcat.Text = "Model catalyst deactivation"
		Me.chkcat.UseVisualStyleBackColor = False
		'
		'ChkDisengSwt
		'
		Me.ChkDisengSwt.BackColor = System.Drawing.SystemColors.Control
		Me.ChkDisengSwt.Cursor = System.Windows.Forms.Cursors.Default
		Me.ChkDisengSwt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ChkDisengSwt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ChkDisengSwt.Location = New System.Drawing.Point(12, 52)
		Me.ChkDisengSwt.Name = "ChkDisengSwt"
		Me.ChkDisengSwt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ChkDisengSwt.Size = New System.Drawing.Size(402, 17)
		Me.ChkDisengSwt.TabIndex = 14
		Me.ChkDisengSwt.Text = "Perform pressure relief vapor/liquid disengagement calculations"
		Me.ChkDisengSwt.UseVisualStyleBackColor = False
		'
		'frmVesDim
		'
		Me.frmVesDim.BackColor = System.Drawing.SystemColors.Control
		Me.frmVesDim.Controls.Add(Me.txtlength)
		Me.frmVesDim.Controls.Add(Me.cbolenguom)
		Me.frmVesDim.Controls.Add(Me.txtdiam)
		Me.frmVesDim.Controls.Add(Me.cbodiamuom)
		Me.frmVesDim.Controls.Add(Me.cboHeadTyp)
		Me.frmVesDim.Controls.Add(Me.cboVesTyp)
		Me.frmVesDim.Controls.Add(Me.chkLiqHead)
		Me.frmVesDim.Controls.Add(Me.lbllength)
		Me.frmVesDim.Controls.Add(Me.lblHeadTyp)
		Me.frmVesDim.Controls.Add(Me.lblVesTyp)
		Me.frmVesDim.Controls.Add(Me.lblDiam)
		Me.frmVesDim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmVesDim.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmVesDim.Location = New System.Drawing.Point(10, 96)
		Me.frmVesDim.Name = "frmVesDim"
		Me.frmVesDim.Padding = New System.Windows.Forms.Padding(0)
		Me.frmVesDim.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmVesDim.Size = New System.Drawing.Size(472, 151)
		Me.frmVesDim.TabIndex = 87
		Me.frmVesDim.TabStop = False
		Me.frmVesDim.Text = "Vessel Geometry"
		'
		'txtlength
		'
		Me.txtlength.AcceptsReturn = True
		Me.txtlength.BackColor = System.Drawing.SystemColors.Window
		Me.txtlength.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtlength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtlength.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtlength.Location = New System.Drawing.Point(155, 68)
		Me.txtlength.MaxLength = 0
		Me.txtlength.Name = "txtlength"
		Me.txtlength.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtlength.Size = New System.Drawing.Size(102, 20)
		Me.txtlength.TabIndex = 94
		'
		'cbolenguom
		'
		Me.cbolenguom.BackColor = System.Drawing.SystemColors.Window
		Me.cbolenguom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbolenguom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbolenguom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbolenguom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbolenguom.Location = New System.Drawing.Point(261, 68)
		Me.cbolenguom.Name = "cbolenguom"
		Me.cbolenguom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbolenguom.Size = New System.Drawing.Size(104, 21)
		Me.cbolenguom.TabIndex = 93
		'
		'txtdiam
		'
		Me.txtdiam.AcceptsReturn = True
		Me.txtdiam.BackColor = System.Drawing.SystemColors.Window
		Me.txtdiam.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtdiam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtdiam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtdiam.Location = New System.Drawing.Point(155, 92)
		Me.txtdiam.MaxLength = 0
		Me.txtdiam.Name = "txtdiam"
		Me.txtdiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtdiam.Size = New System.Drawing.Size(102, 20)
		Me.txtdiam.TabIndex = 92
		'
		'cbodiamuom
		'
		Me.cbodiamuom.BackColor = System.Drawing.SystemColors.Window
		Me.cbodiamuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbodiamuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbodiamuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbodiamuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbodiamuom.Location = New System.Drawing.Point(261, 92)
		Me.cbodiamuom.Name = "cbodiamuom"
		Me.cbodiamuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbodiamuom.Size = New System.Drawing.Size(104, 21)
		Me.cbodiamuom.TabIndex = 91
		'
		'cboHeadTyp
		'
		Me.cboHeadTyp.BackColor = System.Drawing.SystemColors.Window
		Me.cboHeadTyp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboHeadTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboHeadTyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboHeadTyp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboHeadTyp.Location = New System.Drawing.Point(155, 44)
		Me.cboHeadTyp.Name = "cboHeadTyp"
		Me.cboHeadTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboHeadTyp.Size = New System.Drawing.Size(210, 21)
		Me.cboHeadTyp.TabIndex = 90
		'
		'cboVesTyp
		'
		Me.cboVesTyp.BackColor = System.Drawing.SystemColors.Window
		Me.cboVesTyp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboVesTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboVesTyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboVesTyp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboVesTyp.Location = New System.Drawing.Point(155, 20)
		Me.cboVesTyp.Name = "cboVesTyp"
		Me.cboVesTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboVesTyp.Size = New System.Drawing.Size(210, 21)
		Me.cboVesTyp.TabIndex = 89
		'
		'chkLiqHead
		'
		Me.chkLiqHead.BackColor = System.Drawing.SystemColors.Control
		Me.chkLiqHead.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkLiqHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkLiqHead.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkLiqHead.Location = New System.Drawing.Point(12, 124)
		Me.chkLiqHead.Name = "chkLiqHead"
		Me.chkLiqHead.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkLiqHead.Size = New System.Drawing.Size(369, 17)
		Me.chkLiqHead.TabIndex = 88
		Me.chkLiqHead.Text = "Liquid outlet pressure includes hydrostatic head"
		Me.chkLiqHead.UseVisualStyleBackColor = False
		'
		'lbllength
		'
		Me.lbllength.BackColor = System.Drawing.SystemColors.Control
		Me.lbllength.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbllength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbllength.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbllength.Location = New System.Drawing.Point(12, 72)
		Me.lbllength.Name = "lbllength"
		Me.lbllength.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbllength.Size = New System.Drawing.Size(108, 17)
		Me.lbllength.TabIndex = 98
		Me.lbllength.Text = "Length:"
		'
		'lblHeadTyp
		'
		Me.lblHeadTyp.BackColor = System.Drawing.SystemColors.Control
		Me.lblHeadTyp.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeadTyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeadTyp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHeadTyp.Location = New System.Drawing.Point(12, 48)
		Me.lblHeadTyp.Name = "lblHeadTyp"
		Me.lblHeadTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeadTyp.Size = New System.Drawing.Size(137, 17)
		Me.lblHeadTyp.TabIndex = 97
		Me.lblHeadTyp.Text = "Vessel head type:"
		'
		'lblVesTyp
		'
		Me.lblVesTyp.BackColor = System.Drawing.SystemColors.Control
		Me.lblVesTyp.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblVesTyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVesTyp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblVesTyp.Location = New System.Drawing.Point(12, 24)
		Me.lblVesTyp.Name = "lblVesTyp"
		Me.lblVesTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblVesTyp.Size = New System.Drawing.Size(137, 17)
		Me.lblVesTyp.TabIndex = 96
		Me.lblVesTyp.Text = "Vessel orientation:"
		'
		'lblDiam
		'
		Me.lblDiam.BackColor = System.Drawing.SystemColors.Control
		Me.lblDiam.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDiam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDiam.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDiam.Location = New System.Drawing.Point(12, 96)
		Me.lblDiam.Name = "lblDiam"
		Me.lblDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDiam.Size = New System.Drawing.Size(117, 17)
		Me.lblDiam.TabIndex = 95
		Me.lblDiam.Text = "Diameter:"
		'
		'Frmvescon
		'
		Me.Frmvescon.BackColor = System.Drawing.SystemColors.Control
		Me.Frmvescon.Controls.Add(Me.cboComponent)
		Me.Frmvescon.Controls.Add(Me.cboValidPhase)
		Me.Frmvescon.Controls.Add(Me.lblComponent)
		Me.Frmvescon.Controls.Add(Me.lblValidPhase)
		Me.Frmvescon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frmvescon.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmvescon.Location = New System.Drawing.Point(10, 12)
		Me.Frmvescon.Name = "Frmvescon"
		Me.Frmvescon.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmvescon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmvescon.Size = New System.Drawing.Size(472, 75)
		Me.Frmvescon.TabIndex = 99
		Me.Frmvescon.TabStop = False
		Me.Frmvescon.Text = "Vessel Settings"
		'
		'_SSTabrcstrconfig_TabPage1
		'
		Me._SSTabrcstrconfig_TabPage1.Controls.Add(Me.Frmcatalyst)
		Me._SSTabrcstrconfig_TabPage1.Controls.Add(Me.Frmcatdim)
		Me._SSTabrcstrconfig_TabPage1.Location = New System.Drawing.Point(4, 22)
		Me._SSTabrcstrconfig_TabPage1.Name = "_SSTabrcstrconfig_TabPage1"
		Me._SSTabrcstrconfig_TabPage1.Size = New System.Drawing.Size(497, 386)
		Me._SSTabrcstrconfig_TabPage1.TabIndex = 1
		Me._SSTabrcstrconfig_TabPage1.Text = "Catalyst"
		'
		'_SSTabrcstrconfig_TabPage3
		'
		Me._SSTabrcstrconfig_TabPage3.Controls.Add(Me.tabHeating)
		Me._SSTabrcstrconfig_TabPage3.Location = New System.Drawing.Point(4, 22)
		Me._SSTabrcstrconfig_TabPage3.Name = "_SSTabrcstrconfig_TabPage3"
		Me._SSTabrcstrconfig_TabPage3.Size = New System.Drawing.Size(497, 386)
		Me._SSTabrcstrconfig_TabPage3.TabIndex = 3
		Me._SSTabrcstrconfig_TabPage3.Text = "Heat Transfer"
		'
		'tabHeating
		'
		Me.tabHeating.Controls.Add(Me._tabHeating_TabPage0)
		Me.tabHeating.Controls.Add(Me._tabHeating_TabPage1)
		Me.tabHeating.Controls.Add(Me._tabHeating_TabPage2)
		Me.tabHeating.Controls.Add(Me._tabHeating_TabPage3)
		Me.tabHeating.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tabHeating.ItemSize = New System.Drawing.Size(42, 18)
		Me.tabHeating.Location = New System.Drawing.Point(8, 12)
		Me.tabHeating.Name = "tabHeating"
		Me.tabHeating.SelectedIndex = 1
		Me.tabHeating.Size = New System.Drawing.Size(471, 329)
		Me.tabHeating.TabIndex = 104
		'
		'_tabHeating_TabPage0
		'
		Me._tabHeating_TabPage0.Controls.Add(Me.Frmhtset)
		Me._tabHeating_TabPage0.Location = New System.Drawing.Point(4, 22)
		Me._tabHeating_TabPage0.Name = "_tabHeating_TabPage0"
		Me._tabHeating_TabPage0.Size = New System.Drawing.Size(463, 303)
		Me._tabHeating_TabPage0.TabIndex = 0
		Me._tabHeating_TabPage0.Text = "Heating"
		'
		'Frmhtset
		'
		Me.Frmhtset.BackColor = System.Drawing.SystemColors.Control
		Me.Frmhtset.Controls.Add(Me.cbolamdauom)
		Me.Frmhtset.Controls.Add(Me.txtlamda)
		Me.Frmhtset.Controls.Add(Me.txtTmed)
		Me.Frmhtset.Controls.Add(Me.cboTmeduom)
		Me.Frmhtset.Controls.Add(Me.txtUA)
		Me.Frmhtset.Controls.Add(Me.cboUAuom)
		Me.Frmhtset.Controls.Add(Me.txtflm)
		Me.Frmhtset.Controls.Add(Me.cboflmuom)
		Me.Frmhtset.Controls.Add(Me.txtheatcp)
		Me.Frmhtset.Controls.Add(Me.cboheatcpuom)
		Me.Frmhtset.Controls.Add(Me.txtTmedin)
		Me.Frmhtset.Controls.Add(Me.cboTmedinuom)
		Me.Frmhtset.Controls.Add(Me.txtQr)
		Me.Frmhtset.Controls.Add(Me.cboQruom)
		Me.Frmhtset.Controls.Add(Me.cbohtopt)
		Me.Frmhtset.Controls.Add(Me.lbllamda)
		Me.Frmhtset.Controls.Add(Me.lblTmed)
		Me.Frmhtset.Controls.Add(Me.lblflm)
		Me.Frmhtset.Controls.Add(Me.lblheatcp)
		Me.Frmhtset.Controls.Add(Me.lblTmedin)
		Me.Frmhtset.Controls.Add(Me.lblQr)
		Me.Frmhtset.Controls.Add(Me.lblhtopt)
		Me.Frmhtset.Controls.Add(Me.lblUA)
		Me.Frmhtset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frmhtset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmhtset.Location = New System.Drawing.Point(9, 12)
		Me.Frmhtset.Name = "Frmhtset"
		Me.Frmhtset.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmhtset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmhtset.Size = New System.Drawing.Size(439, 270)
		Me.Frmhtset.TabIndex = 127
		Me.Frmhtset.TabStop = False
		Me.Frmhtset.Text = "Heat Transfer Settings : Heating"
		'
		'cbolamdauom
		'
		Me.cbolamdauom.BackColor = System.Drawing.SystemColors.Window
		Me.cbolamdauom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbolamdauom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbolamdauom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbolamdauom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbolamdauom.Location = New System.Drawing.Point(308, 124)
		Me.cbolamdauom.Name = "cbolamdauom"
		Me.cbolamdauom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbolamdauom.Size = New System.Drawing.Size(88, 21)
		Me.cbolamdauom.TabIndex = 142
		'
		'txtlamda
		'
		Me.txtlamda.AcceptsReturn = True
		Me.txtlamda.BackColor = System.Drawing.SystemColors.Window
		Me.txtlamda.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtlamda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtlamda.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtlamda.Location = New System.Drawing.Point(215, 124)
		Me.txtlamda.MaxLength = 0
		Me.txtlamda.Name = "txtlamda"
		Me.txtlamda.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtlamda.Size = New System.Drawing.Size(89, 20)
		Me.txtlamda.TabIndex = 141
		'
		'txtTmed
		'
		Me.txtTmed.AcceptsReturn = True
		Me.txtTmed.BackColor = System.Drawing.SystemColors.Window
		Me.txtTmed.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTmed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTmed.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTmed.Location = New System.Drawing.Point(215, 100)
		Me.txtTmed.MaxLength = 0
		Me.txtTmed.Name = "txtTmed"
		Me.txtTmed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTmed.Size = New System.Drawing.Size(89, 20)
		Me.txtTmed.TabIndex = 140
		'
		'cboTmeduom
		'
		Me.cboTmeduom.BackColor = System.Drawing.SystemColors.Window
		Me.cboTmeduom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboTmeduom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboTmeduom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboTmeduom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboTmeduom.Location = New System.Drawing.Point(308, 100)
		Me.cboTmeduom.Name = "cboTmeduom"
		Me.cboTmeduom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboTmeduom.Size = New System.Drawing.Size(88, 21)
		Me.cboTmeduom.TabIndex = 139
		'
		'txtUA
		'
		Me.txtUA.AcceptsReturn = True
		Me.txtUA.BackColor = System.Drawing.SystemColors.Window
		Me.txtUA.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtUA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUA.Location = New System.Drawing.Point(215, 52)
		Me.txtUA.MaxLength = 0
		Me.txtUA.Name = "txtUA"
		Me.txtUA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUA.Size = New System.Drawing.Size(89, 20)
		Me.txtUA.TabIndex = 138
		'
		'cboUAuom
		'
		Me.cboUAuom.BackColor = System.Drawing.SystemColors.Window
		Me.cboUAuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboUAuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboUAuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboUAuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboUAuom.Location = New System.Drawing.Point(308, 53)
		Me.cboUAuom.Name = "cboUAuom"
		Me.cboUAuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboUAuom.Size = New System.Drawing.Size(87, 21)
		Me.cboUAuom.TabIndex = 137
		'
		'txtflm
		'
		Me.txtflm.AcceptsReturn = True
		Me.txtflm.BackColor = System.Drawing.SystemColors.Window
		Me.txtflm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtflm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtflm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtflm.Location = New System.Drawing.Point(215, 76)
		Me.txtflm.MaxLength = 0
		Me.txtflm.Name = "txtflm"
		Me.txtflm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtflm.Size = New System.Drawing.Size(89, 20)
		Me.txtflm.TabIndex = 136
		'
		'cboflmuom
		'
		Me.cboflmuom.BackColor = System.Drawing.SystemColors.Window
		Me.cboflmuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboflmuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboflmuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboflmuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboflmuom.Location = New System.Drawing.Point(308, 76)
		Me.cboflmuom.Name = "cboflmuom"
		Me.cboflmuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboflmuom.Size = New System.Drawing.Size(87, 21)
		Me.cboflmuom.TabIndex = 135
		'
		'txtheatcp
		'
		Me.txtheatcp.AcceptsReturn = True
		Me.txtheatcp.BackColor = System.Drawing.SystemColors.Window
		Me.txtheatcp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtheatcp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtheatcp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtheatcp.Location = New System.Drawing.Point(215, 124)
		Me.txtheatcp.MaxLength = 0
		Me.txtheatcp.Name = "txtheatcp"
		Me.txtheatcp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtheatcp.Size = New System.Drawing.Size(89, 20)
		Me.txtheatcp.TabIndex = 134
		'
		'cboheatcpuom
		'
		Me.cboheatcpuom.BackColor = System.Drawing.SystemColors.Window
		Me.cboheatcpuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboheatcpuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboheatcpuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboheatcpuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboheatcpuom.Location = New System.Drawing.Point(308, 124)
		Me.cboheatcpuom.Name = "cboheatcpuom"
		Me.cboheatcpuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboheatcpuom.Size = New System.Drawing.Size(87, 21)
		Me.cboheatcpuom.TabIndex = 133
		'
		'txtTmedin
		'
		Me.txtTmedin.AcceptsReturn = True
		Me.txtTmedin.BackColor = System.Drawing.SystemColors.Window
		Me.txtTmedin.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTmedin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTmedin.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTmedin.Location = New System.Drawing.Point(215, 148)
		Me.txtTmedin.MaxLength = 0
		Me.txtTmedin.Name = "txtTmedin"
		Me.txtTmedin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTmedin.Size = New System.Drawing.Size(89, 20)
		Me.txtTmedin.TabIndex = 132
		'
		'cboTmedinuom
		'
		Me.cboTmedinuom.BackColor = System.Drawing.SystemColors.Window
		Me.cboTmedinuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboTmedinuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboTmedinuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboTmedinuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboTmedinuom.Location = New System.Drawing.Point(308, 148)
		Me.cboTmedinuom.Name = "cboTmedinuom"
		Me.cboTmedinuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboTmedinuom.Size = New System.Drawing.Size(88, 21)
		Me.cboTmedinuom.TabIndex = 131
		'
		'txtQr
		'
		Me.txtQr.AcceptsReturn = True
		Me.txtQr.BackColor = System.Drawing.SystemColors.Window
		Me.txtQr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtQr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtQr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtQr.Location = New System.Drawing.Point(215, 52)
		Me.txtQr.MaxLength = 0
		Me.txtQr.Name = "txtQr"
		Me.txtQr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtQr.Size = New System.Drawing.Size(89, 20)
		Me.txtQr.TabIndex = 130
		'
		'cboQruom
		'
		Me.cboQruom.BackColor = System.Drawing.SystemColors.Window
		Me.cboQruom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboQruom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboQruom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboQruom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboQruom.Location = New System.Drawing.Point(308, 52)
		Me.cboQruom.Name = "cboQruom"
		Me.cboQruom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboQruom.Size = New System.Drawing.Size(87, 21)
		Me.cboQruom.TabIndex = 129
		'
		'cbohtopt
		'
		Me.cbohtopt.BackColor = System.Drawing.SystemColors.Window
		Me.cbohtopt.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbohtopt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbohtopt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbohtopt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbohtopt.Location = New System.Drawing.Point(215, 26)
		Me.cbohtopt.Name = "cbohtopt"
		Me.cbohtopt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbohtopt.Size = New System.Drawing.Size(180, 21)
		Me.cbohtopt.TabIndex = 128
		'
		'lbllamda
		'
		Me.lbllamda.BackColor = System.Drawing.SystemColors.Control
		Me.lbllamda.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbllamda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbllamda.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbllamda.Location = New System.Drawing.Point(8, 128)
		Me.lbllamda.Name = "lbllamda"
		Me.lbllamda.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbllamda.Size = New System.Drawing.Size(209, 21)
		Me.lbllamda.TabIndex = 150
		Me.lbllamda.Text = "Heat medium specific latent heat:"
		'
		'lblTmed
		'
		Me.lblTmed.BackColor = System.Drawing.SystemColors.Control
		Me.lblTmed.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTmed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTmed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTmed.Location = New System.Drawing.Point(8, 101)
		Me.lblTmed.Name = "lblTmed"
		Me.lblTmed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTmed.Size = New System.Drawing.Size(165, 17)
		Me.lblTmed.TabIndex = 149
		Me.lblTmed.Text = "Medium temperature:"
		'
		'lblflm
		'
		Me.lblflm.BackColor = System.Drawing.SystemColors.Control
		Me.lblflm.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblflm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblflm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblflm.Location = New System.Drawing.Point(8, 76)
		Me.lblflm.Name = "lblflm"
		Me.lblflm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblflm.Size = New System.Drawing.Size(193, 17)
		Me.lblflm.TabIndex = 148
		Me.lblflm.Text = "Medium flow rate:"
		'
		'lblheatcp
		'
		Me.lblheatcp.BackColor = System.Drawing.SystemColors.Control
		Me.lblheatcp.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblheatcp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblheatcp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblheatcp.Location = New System.Drawing.Point(8, 126)
		Me.lblheatcp.Name = "lblheatcp"
		Me.lblheatcp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblheatcp.Size = New System.Drawing.Size(177, 17)
		Me.lblheatcp.TabIndex = 147
		Me.lblheatcp.Text = "Medium heat capacity:"
		'
		'lblTmedin
		'
		Me.lblTmedin.BackColor = System.Drawing.SystemColors.Control
		Me.lblTmedin.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTmedin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTmedin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTmedin.Location = New System.Drawing.Point(8, 151)
		Me.lblTmedin.Name = "lblTmedin"
		Me.lblTmedin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTmedin.Size = New System.Drawing.Size(185, 17)
		Me.lblTmedin.TabIndex = 146
		Me.lblTmedin.Text = "Medium inlet temperature:"
		'
		'lblQr
		'
		Me.lblQr.BackColor = System.Drawing.SystemColors.Control
		Me.lblQr.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblQr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblQr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblQr.Location = New System.Drawing.Point(8, 52)
		Me.lblQr.Name = "lblQr"
		Me.lblQr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblQr.Size = New System.Drawing.Size(131, 17)
		Me.lblQr.TabIndex = 145
		Me.lblQr.Text = "Specified duty:"
		'
		'lblhtopt
		'
		Me.lblhtopt.BackColor = System.Drawing.SystemColors.Control
		Me.lblhtopt.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblhtopt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblhtopt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblhtopt.Location = New System.Drawing.Point(8, 28)
		Me.lblhtopt.Name = "lblhtopt"
		Me.lblhtopt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblhtopt.Size = New System.Drawing.Size(177, 17)
		Me.lblhtopt.TabIndex = 144
		Me.lblhtopt.Text = "Heating option:"
		'
		'lblUA
		'
		Me.lblUA.BackColor = System.Drawing.SystemColors.Control
		Me.lblUA.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblUA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblUA.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblUA.Location = New System.Drawing.Point(8, 53)
		Me.lblUA.Name = "lblUA"
		Me.lblUA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblUA.Size = New System.Drawing.Size(201, 17)
		Me.lblUA.TabIndex = 143
		Me.lblUA.Text = "Overall heat tranfer coefficient * area: "
		'
		'_tabHeating_TabPage1
		'
		Me._tabHeating_TabPage1.Controls.Add(Me.Frmhtspec)
		Me._tabHeating_TabPage1.Controls.Add(Me.Frmtvent)
		Me._tabHeating_TabPage1.Location = New System.Drawing.Point(4, 22)
		Me._tabHeating_TabPage1.Name = "_tabHeating_TabPage1"
		Me._tabHeating_TabPage1.Size = New System.Drawing.Size(463, 303)
		Me._tabHeating_TabPage1.TabIndex = 1
		Me._tabHeating_TabPage1.Text = "Cooling"
		'
		'Frmhtspec
		'
		Me.Frmhtspec.BackColor = System.Drawing.SystemColors.Control
		Me.Frmhtspec.Controls.Add(Me.txttcool_in)
		Me.Frmhtspec.Controls.Add(Me.txtcpcool)
		Me.Frmhtspec.Controls.Add(Me.txtfmcool)
		Me.Frmhtspec.Controls.Add(Me.txtQcoolr)
		Me.Frmhtspec.Controls.Add(Me.cbotcool_inuom)
		Me.Frmhtspec.Controls.Add(Me.cbocpcooluom)
		Me.Frmhtspec.Controls.Add(Me.txtTcool)
		Me.Frmhtspec.Controls.Add(Me.txtuacool)
		Me.Frmhtspec.Controls.Add(Me.cbocoolopt)
		Me.Frmhtspec.Controls.Add(Me.lbltcool)
		Me.Frmhtspec.Controls.Add(Me.lbluacool)
		Me.Frmhtspec.Controls.Add(Me.lblfmcool)
		Me.Frmhtspec.Controls.Add(Me.lblcpcool)
		Me.Frmhtspec.Controls.Add(Me.lbltcool_in)
		Me.Frmhtspec.Controls.Add(Me.lblQcoolr)
		Me.Frmhtspec.Controls.Add(Me.lblcoolopt)
		Me.Frmhtspec.Controls.Add(Me.cboQcoolruom)
		Me.Frmhtspec.Controls.Add(Me.cbouacooluom)
		Me.Frmhtspec.Controls.Add(Me.cbofmcooluom)
		Me.Frmhtspec.Controls.Add(Me.cbotcooluom)
		Me.Frmhtspec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frmhtspec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frmhtspec.Location = New System.Drawing.Point(8, 12)
		Me.Frmhtspec.Name = "Frmhtspec"
		Me.Frmhtspec.Padding = New System.Windows.Forms.Padding(0)
		Me.Frmhtspec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frmhtspec.Size = New System.Drawing.Size(439, 149)
		Me.Frmhtspec.TabIndex = 151
		Me.Frmhtspec.TabStop = False
		Me.Frmhtspec.Text = "Heat Transfer Settings : Cooling"
		'
		'cbocoolopt
		'
		Me.cbocoolopt.BackColor = System.Drawing.SystemColors.Window
		Me.cbocoolopt.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbocoolopt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbocoolopt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cbocoolopt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbocoolopt.Location = New System.Drawing.Point(215, 20)
		Me.cbocoolopt.Name = "cbocoolopt"
		Me.cbocoolopt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbocoolopt.Size = New System.Drawing.Size(184, 21)
		Me.cbocoolopt.TabIndex = 152
		'
		'lbluacool
		'
		Me.lbluacool.BackColor = System.Drawing.SystemColors.Control
		Me.lbluacool.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbluacool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbluacool.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbluacool.Location = New System.Drawing.Point(8, 48)
		Me.lbluacool.Name = "lbluacool"
		Me.lbluacool.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbluacool.Size = New System.Drawing.Size(201, 17)
		Me.lbluacool.TabIndex = 170
		Me.lbluacool.Text = "Overall heat tranfer coefficient * area: "
		'
		'lblfmcool
		'
		Me.lblfmcool.BackColor = System.Drawing.SystemColors.Control
		Me.lblfmcool.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblfmcool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblfmcool.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblfmcool.Location = New System.Drawing.Point(8, 72)
		Me.lblfmcool.Name = "lblfmcool"
		Me.lblfmcool.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblfmcool.Size = New System.Drawing.Size(141, 17)
		Me.lblfmcool.TabIndex = 169
		Me.lblfmcool.Text = "Medium flow rate:"
		'
		'lblcpcool
		'
		Me.lblcpcool.BackColor = System.Drawing.SystemColors.Control
		Me.lblcpcool.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcpcool.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcpcool.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcpcool.Location = New System.Drawing.Point(8, 96)
		Me.lblcpcool.Name = "lblcpcool"
		Me.lblcpcool.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcpcool.Size = New System.Drawing.Size(201, 17)
		Me.lblcpcool.TabIndex = 168
		Me.lblcpcool.Text = "Medium heat capacity:"
		'
		'lbltcool_in
		'
		Me.lbltcool_in.BackColor = System.Drawing.SystemColors.Control
		Me.lbltcool_in.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbltcool_in.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbltcool_in.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbltcool_in.Location = New System.Drawing.Point(8, 118)
		Me.lbltcool_in.Name = "lbltcool_in"
		Me.lbltcool_in.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbltcool_in.Size = New System.Drawing.Size(201, 17)
		Me.lbltcool_in.TabIndex = 167
		Me.lbltcool_in.Text = "Medium inlet temperature:"
		'
		'lblQcoolr
		'
		Me.lblQcoolr.BackColor = System.Drawing.SystemColors.Control
		Me.lblQcoolr.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblQcoolr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblQcoolr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblQcoolr.Location = New System.Drawing.Point(8, 48)
		Me.lblQcoolr.Name = "lblQcoolr"
		Me.lblQcoolr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblQcoolr.Size = New System.Drawing.Size(145, 17)
		Me.lblQcoolr.TabIndex = 166
		Me.lblQcoolr.Text = "Specified duty:"
		'
		'lblcoolopt
		'
		Me.lblcoolopt.BackColor = System.Drawing.SystemColors.Control
		Me.lblcoolopt.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblcoolopt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblcoolopt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblcoolopt.Location = New System.Drawing.Point(8, 24)
		Me.lblcoolopt.Name = "lblcoolopt"
		Me.lblcoolopt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblcoolopt.Size = New System.Drawing.Size(181, 17)
		Me.lblcoolopt.TabIndex = 165
		Me.lblcoolopt.Text = "Cooling option:"
		'
		'RCSTRConf
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.FrmMain)
		Me.Name = "RCSTRConf"
		Me.Size = New System.Drawing.Size(524, 467)
		Me._tabHeating_TabPage3.ResumeLayout(False)
		Me.Frmqset.ResumeLayout(False)
		Me.Frmqset.PerformLayout
		Me.Frmtvent.ResumeLayout(False)
		Me.Frmtvent.PerformLayout
		Me.frmEqhtset.ResumeLayout(False)
		Me.frmEqhtset.PerformLayout
		Me.frmEqHtr.ResumeLayout(False)
		Me._tabHeating_TabPage2.ResumeLayout(False)
		Me.frmreacobj.ResumeLayout(False)
		Me.frmreacobj.PerformLayout
		Me._SSTabrcstrconfig_TabPage5.ResumeLayout(False)
		Me.Frmpsoec.ResumeLayout(False)
		Me.Frmpsoec.PerformLayout
		CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit
		Me._SSTabrcstrconfig_TabPage4.ResumeLayout(False)
		Me.FrmInert.ResumeLayout(False)
		Me.Frmcatalyst.ResumeLayout(False)
		Me.Frmcatdim.ResumeLayout(False)
		Me.Frmcatdim.PerformLayout
		Me._SSTabrcstrconfig_TabPage2.ResumeLayout(False)
		Me.Frmdiseng.ResumeLayout(False)
		Me.Frmdiseng.PerformLayout
		Me.Frmswell.ResumeLayout(False)
		Me.FrmPortFlow.ResumeLayout(False)
		Me.FrmPortFlow.PerformLayout
		Me.FrmMain.ResumeLayout(False)
		Me.SSTabrcstrconfig.ResumeLayout(False)
		Me._SSTabrcstrconfig_TabPage0.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.frmVesDim.ResumeLayout(False)
		Me.frmVesDim.PerformLayout
		Me.Frmvescon.ResumeLayout(False)
		Me._SSTabrcstrconfig_TabPage1.ResumeLayout(False)
		Me._SSTabrcstrconfig_TabPage3.ResumeLayout(False)
		Me.tabHeating.ResumeLayout(False)
		Me._tabHeating_TabPage0.ResumeLayout(False)
		Me.Frmhtset.ResumeLayout(False)
		Me.Frmhtset.PerformLayout
		Me._tabHeating_TabPage1.ResumeLayout(False)
		Me.Frmhtspec.ResumeLayout(False)
		Me.Frmhtspec.PerformLayout
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
