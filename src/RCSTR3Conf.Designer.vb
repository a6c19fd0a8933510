Partial Class RCSTR3Conf
    Inherits DynamicsShared.UserControlBase

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.FrmMain = New System.Windows.Forms.Panel()
        Me.lblrunstat = New System.Windows.Forms.Label()
        Me.cmdRun = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.SSTabrcstrconfig = New System.Windows.Forms.TabControl()
        Me._SSTabrcstrconfig_TabPage0 = New System.Windows.Forms.TabPage()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.ChkDisengSwt = New System.Windows.Forms.CheckBox()
        Me.ChkFireCalcs = New System.Windows.Forms.CheckBox()
        Me.frmVesDim = New System.Windows.Forms.GroupBox()
        Me.txtlength = New System.Windows.Forms.TextBox()
        Me.cbolenguom = New System.Windows.Forms.ComboBox()
        Me.txtdiam = New System.Windows.Forms.TextBox()
        Me.cbodiamuom = New System.Windows.Forms.ComboBox()
        Me.cboHeadTyp = New System.Windows.Forms.ComboBox()
        Me.cboVesTyp = New System.Windows.Forms.ComboBox()
        Me.chkLiqHead = New System.Windows.Forms.CheckBox()
        Me.lbllength = New System.Windows.Forms.Label()
        Me.lblHeadTyp = New System.Windows.Forms.Label()
        Me.lblVesTyp = New System.Windows.Forms.Label()
        Me.lblDiam = New System.Windows.Forms.Label()
        Me.Frmvescon = New System.Windows.Forms.GroupBox()
        Me.cboComponent = New System.Windows.Forms.ComboBox()
        Me.cboValidPhase = New System.Windows.Forms.ComboBox()
        Me.lblComponent = New System.Windows.Forms.Label()
        Me.lblValidPhase = New System.Windows.Forms.Label()
        Me._SSTabrcstrconfig_TabPage1 = New System.Windows.Forms.TabPage()
        Me.frmCatOpt = New System.Windows.Forms.GroupBox()
        Me.chkcat = New System.Windows.Forms.CheckBox()
        Me.chkIgnoreCatVol = New System.Windows.Forms.CheckBox()
        Me.Frmcatdim = New System.Windows.Forms.GroupBox()
        Me.txtdeaconst = New System.Windows.Forms.TextBox()
        Me.txtconstk1 = New System.Windows.Forms.TextBox()
        Me.txtconstk2 = New System.Windows.Forms.TextBox()
        Me.txtconstk3 = New System.Windows.Forms.TextBox()
        Me.txtconstk4 = New System.Windows.Forms.TextBox()
        Me.txtconstn = New System.Windows.Forms.TextBox()
        Me.cboCatalyst = New System.Windows.Forms.ComboBox()
        Me.lbldeaconst = New System.Windows.Forms.Label()
        Me.lblconstk1 = New System.Windows.Forms.Label()
        Me.lblconstk2 = New System.Windows.Forms.Label()
        Me.lblconstk3 = New System.Windows.Forms.Label()
        Me.lblconstk4 = New System.Windows.Forms.Label()
        Me.lblconstn = New System.Windows.Forms.Label()
        Me.lblcatalyst = New System.Windows.Forms.Label()
        Me.Frmcatalyst = New System.Windows.Forms.GroupBox()
        Me.txtCatDens = New System.Windows.Forms.TextBox()
        Me.txtBedVoidage = New System.Windows.Forms.TextBox()
        Me.cboDensUOM = New System.Windows.Forms.ComboBox()
        Me.lblCatsDens = New System.Windows.Forms.Label()
        Me.lblBedVoidage = New System.Windows.Forms.Label()
        Me._SSTabrcstrconfig_TabPage2 = New System.Windows.Forms.TabPage()
        Me.Frmdiseng = New System.Windows.Forms.GroupBox()
        Me.cbodiseng = New System.Windows.Forms.ComboBox()
        Me.cbocoup = New System.Windows.Forms.ComboBox()
        Me.txtC0 = New System.Windows.Forms.TextBox()
        Me.Lbldiseng = New System.Windows.Forms.Label()
        Me.lblcoup = New System.Windows.Forms.Label()
        Me.lblC0 = New System.Windows.Forms.Label()
        Me.Frmswell = New System.Windows.Forms.GroupBox()
        Me.cboswell = New System.Windows.Forms.ComboBox()
        Me.lblswell = New System.Windows.Forms.Label()
        Me.FrmPortFlow = New System.Windows.Forms.GroupBox()
        Me.cboStream = New System.Windows.Forms.ComboBox()
        Me.cboFlowType = New System.Windows.Forms.ComboBox()
        Me.txtFlowLoc = New System.Windows.Forms.TextBox()
        Me.txtFTvf = New System.Windows.Forms.TextBox()
        Me.txtFTbeta = New System.Windows.Forms.TextBox()
        Me.lblStream = New System.Windows.Forms.Label()
        Me.lblPrtFlowType = New System.Windows.Forms.Label()
        Me.lblFTvf = New System.Windows.Forms.Label()
        Me.lblFTbeta = New System.Windows.Forms.Label()
        Me.lblFlowLoc = New System.Windows.Forms.Label()
        Me._SSTabrcstrconfig_TabPage3 = New System.Windows.Forms.TabPage()
        Me.tabHeating = New System.Windows.Forms.TabControl()
        Me._tabHeating_TabPage0 = New System.Windows.Forms.TabPage()
        Me.Frmhtset = New System.Windows.Forms.GroupBox()
        Me.cboQruom = New System.Windows.Forms.ComboBox()
        Me.cboflmuom = New System.Windows.Forms.ComboBox()
        Me.txtflm = New System.Windows.Forms.TextBox()
        Me.cboTmeduom = New System.Windows.Forms.ComboBox()
        Me.txtTmed = New System.Windows.Forms.TextBox()
        Me.cbolamdauom = New System.Windows.Forms.ComboBox()
        Me.txtUA = New System.Windows.Forms.TextBox()
        Me.cboUAuom = New System.Windows.Forms.ComboBox()
        Me.txtheatcp = New System.Windows.Forms.TextBox()
        Me.cboheatcpuom = New System.Windows.Forms.ComboBox()
        Me.cboTmedinuom = New System.Windows.Forms.ComboBox()
        Me.cbohtopt = New System.Windows.Forms.ComboBox()
        Me.txtL_UA_Top = New System.Windows.Forms.TextBox()
        Me.txtL_UA_Bot = New System.Windows.Forms.TextBox()
        Me.cboL_UA_Topuom = New System.Windows.Forms.ComboBox()
        Me.cboL_UA_Botuom = New System.Windows.Forms.ComboBox()
        Me.txtMassMed = New System.Windows.Forms.TextBox()
        Me.cboMassMedUOM = New System.Windows.Forms.ComboBox()
        Me.lblflm = New System.Windows.Forms.Label()
        Me.lblTmed = New System.Windows.Forms.Label()
        Me.lbllamda = New System.Windows.Forms.Label()
        Me.lblheatcp = New System.Windows.Forms.Label()
        Me.lblTmedin = New System.Windows.Forms.Label()
        Me.lblQr = New System.Windows.Forms.Label()
        Me.lblhtopt = New System.Windows.Forms.Label()
        Me.lblL_UA_Top = New System.Windows.Forms.Label()
        Me.UaBottomLabel = New System.Windows.Forms.Label()
        Me.UaLabel = New System.Windows.Forms.Label()
        Me.lblMassMed = New System.Windows.Forms.Label()
        Me.txtlamda = New System.Windows.Forms.TextBox()
        Me.txtQr = New System.Windows.Forms.TextBox()
        Me.txtTmedin = New System.Windows.Forms.TextBox()
        Me._tabHeating_TabPage1 = New System.Windows.Forms.TabPage()
        Me.Frmtvent = New System.Windows.Forms.GroupBox()
        Me.cboTventuom = New System.Windows.Forms.ComboBox()
        Me.txtTvent = New System.Windows.Forms.TextBox()
        Me.lbltvent = New System.Windows.Forms.Label()
        Me.Frmhtspec = New System.Windows.Forms.GroupBox()
        Me.txttcool_in = New System.Windows.Forms.TextBox()
        Me.CpCoolTextBox = New System.Windows.Forms.TextBox()
        Me.FmCoolTextBox = New System.Windows.Forms.TextBox()
        Me.QCoolrTextBox = New System.Windows.Forms.TextBox()
        Me.cbotcool_inuom = New System.Windows.Forms.ComboBox()
        Me.CpCoolUomComboBox = New System.Windows.Forms.ComboBox()
        Me.FmCoolUomComboBox = New System.Windows.Forms.ComboBox()
        Me.QCoolrUomComboBox = New System.Windows.Forms.ComboBox()
        Me.txtTcool = New System.Windows.Forms.TextBox()
        Me.cbotcooluom = New System.Windows.Forms.ComboBox()
        Me.txtuacool = New System.Windows.Forms.TextBox()
        Me.cbouacooluom = New System.Windows.Forms.ComboBox()
        Me.cbocoolopt = New System.Windows.Forms.ComboBox()
        Me.cboL_UACool_Topuom = New System.Windows.Forms.ComboBox()
        Me.txtL_UACool_Top = New System.Windows.Forms.TextBox()
        Me.cboL_UACool_Botuom = New System.Windows.Forms.ComboBox()
        Me.txtL_UACool_Bot = New System.Windows.Forms.TextBox()
        Me.lbltcool = New System.Windows.Forms.Label()
        Me.lbluacool = New System.Windows.Forms.Label()
        Me.lblfmcool = New System.Windows.Forms.Label()
        Me.CpCoolLabel = New System.Windows.Forms.Label()
        Me.lbltcool_in = New System.Windows.Forms.Label()
        Me.QCoolrLabel = New System.Windows.Forms.Label()
        Me.lblcoolopt = New System.Windows.Forms.Label()
        Me.lblL_UACool_Top = New System.Windows.Forms.Label()
        Me.lblL_UACool_Bot = New System.Windows.Forms.Label()
        Me._tabHeating_TabPage2 = New System.Windows.Forms.TabPage()
        Me.EquipHeaterGroupBox = New System.Windows.Forms.GroupBox()
        Me.chkenvht = New System.Windows.Forms.CheckBox()
        Me.cboEqpOpt = New System.Windows.Forms.ComboBox()
        Me.QCalComboBox = New System.Windows.Forms.ComboBox()
        Me.WetCheckBox = New System.Windows.Forms.CheckBox()
        Me.QCalLabel = New System.Windows.Forms.Label()
        Me.LblEqpOpt = New System.Windows.Forms.Label()
        Me.frmEqhtset = New System.Windows.Forms.GroupBox()
        Me.txtawall = New System.Windows.Forms.TextBox()
        Me.cboawalluom = New System.Windows.Forms.ComboBox()
        Me.MWallTextBox = New System.Windows.Forms.TextBox()
        Me.cbomwalluom = New System.Windows.Forms.ComboBox()
        Me.CpWallTextBox = New System.Windows.Forms.TextBox()
        Me.CpWallUomComboBox = New System.Windows.Forms.ComboBox()
        Me.txtuamb = New System.Windows.Forms.TextBox()
        Me.cbouambuom = New System.Windows.Forms.ComboBox()
        Me.lblawall = New System.Windows.Forms.Label()
        Me.lblmwall = New System.Windows.Forms.Label()
        Me.CpWallLabel = New System.Windows.Forms.Label()
        Me.lbluamb = New System.Windows.Forms.Label()
        Me._tabHeating_TabPage3 = New System.Windows.Forms.TabPage()
        Me.QsetGroup = New System.Windows.Forms.GroupBox()
        Me.cbouintuom = New System.Windows.Forms.ComboBox()
        Me.txtuint = New System.Windows.Forms.TextBox()
        Me.cbocpintuom = New System.Windows.Forms.ComboBox()
        Me.txtcpint = New System.Windows.Forms.TextBox()
        Me.cbomintuom = New System.Windows.Forms.ComboBox()
        Me.txtmint = New System.Windows.Forms.TextBox()
        Me.cboaintuom = New System.Windows.Forms.ComboBox()
        Me.txtaint = New System.Windows.Forms.TextBox()
        Me.cboulwalluom = New System.Windows.Forms.ComboBox()
        Me.txtulwall = New System.Windows.Forms.TextBox()
        Me.cbouvwalluom = New System.Windows.Forms.ComboBox()
        Me.txtuvwall = New System.Windows.Forms.TextBox()
        Me.cbouwalluom = New System.Windows.Forms.ComboBox()
        Me.txtuwall = New System.Windows.Forms.TextBox()
        Me.lbluint = New System.Windows.Forms.Label()
        Me.lblcpint = New System.Windows.Forms.Label()
        Me.lblmint = New System.Windows.Forms.Label()
        Me.lblaint = New System.Windows.Forms.Label()
        Me.lblulwall = New System.Windows.Forms.Label()
        Me.lbluvwall = New System.Windows.Forms.Label()
        Me.lbluwall = New System.Windows.Forms.Label()
        Me._SSTabrcstrconfig_TabPage4 = New System.Windows.Forms.TabPage()
        Me.FrmInert = New System.Windows.Forms.GroupBox()
        Me.cboInert = New System.Windows.Forms.ComboBox()
        Me.Frmpsoec = New System.Windows.Forms.GroupBox()
        Me.Chkpspec = New System.Windows.Forms.CheckBox()
        Me.cbopressuom = New System.Windows.Forms.ComboBox()
        Me.txtpress = New System.Windows.Forms.TextBox()
        Me.Chktspec = New System.Windows.Forms.CheckBox()
        Me.txttemp = New System.Windows.Forms.TextBox()
        Me.cbotempuom = New System.Windows.Forms.ComboBox()
        Me.Chktmass = New System.Windows.Forms.CheckBox()
        Me.txttmass = New System.Windows.Forms.TextBox()
        Me.cbotmassuom = New System.Windows.Forms.ComboBox()
        Me.cbovolluom = New System.Windows.Forms.ComboBox()
        Me.txtvoll = New System.Windows.Forms.TextBox()
        Me.VolumeSpecCheck = New System.Windows.Forms.CheckBox()
        Me.chkadspec = New System.Windows.Forms.CheckBox()
        Me.txtad = New System.Windows.Forms.TextBox()
        Me.cbotmolesuom = New System.Windows.Forms.ComboBox()
        Me.txttmoles = New System.Windows.Forms.TextBox()
        Me.chktmoles = New System.Windows.Forms.CheckBox()
        Me.frmInitialComposition = New System.Windows.Forms.GroupBox()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.cmdNormalize = New System.Windows.Forms.Button()
        Me._cboinitbasis_2 = New System.Windows.Forms.ComboBox()
        Me._cboinitbasis_0 = New System.Windows.Forms.ComboBox()
        Me.cbocompuom = New System.Windows.Forms.ComboBox()
        Me._cboinitbasis_1 = New System.Windows.Forms.ComboBox()
        Me.lblpress = New System.Windows.Forms.Label()
        Me.lbltemp = New System.Windows.Forms.Label()
        Me.lbltmass = New System.Windows.Forms.Label()
        Me.lblvoll = New System.Windows.Forms.Label()
        Me.lblad = New System.Windows.Forms.Label()
        Me.lbltmoles = New System.Windows.Forms.Label()
        Me.frmSpecStat = New System.Windows.Forms.GroupBox()
        Me.lblDOF = New System.Windows.Forms.Label()
        Me._SSTabrcstrconfig_TabPage5 = New System.Windows.Forms.TabPage()
        Me.frmreacobj = New System.Windows.Forms.GroupBox()
        Me.txtusrids = New System.Windows.Forms.TextBox()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.List1 = New System.Windows.Forms.ListBox()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.List2 = New System.Windows.Forms.ListBox()
        Me.cmdUnsel = New System.Windows.Forms.Button()
        Me.cmdSelAll = New System.Windows.Forms.Button()
        Me.cmdUnselAll = New System.Windows.Forms.Button()
        Me.cmdSel = New System.Windows.Forms.Button()
        Me.cmdEditUReactions = New System.Windows.Forms.Button()
        Me.lblusrids = New System.Windows.Forms.Label()
        Me.chkRcstrswt = New System.Windows.Forms.CheckBox()
        Me.frmAct = New System.Windows.Forms.GroupBox()
        Me.UltraGrid_Reaction = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.CboRxn = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdNewRxn = New System.Windows.Forms.Button()
        Me.cmdEditRxn = New System.Windows.Forms.Button()
        Me._SSTabrcstrconfig_TabPage6 = New System.Windows.Forms.TabPage()
        Me.FireConf1 = New LorraBex.FireConf()
        Me.FrmMain.SuspendLayout()
        Me.SSTabrcstrconfig.SuspendLayout()
        Me._SSTabrcstrconfig_TabPage0.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.frmVesDim.SuspendLayout()
        Me.Frmvescon.SuspendLayout()
        Me._SSTabrcstrconfig_TabPage1.SuspendLayout()
        Me.frmCatOpt.SuspendLayout()
        Me.Frmcatdim.SuspendLayout()
        Me.Frmcatalyst.SuspendLayout()
        Me._SSTabrcstrconfig_TabPage2.SuspendLayout()
        Me.Frmdiseng.SuspendLayout()
        Me.Frmswell.SuspendLayout()
        Me.FrmPortFlow.SuspendLayout()
        Me._SSTabrcstrconfig_TabPage3.SuspendLayout()
        Me.tabHeating.SuspendLayout()
        Me._tabHeating_TabPage0.SuspendLayout()
        Me.Frmhtset.SuspendLayout()
        Me._tabHeating_TabPage1.SuspendLayout()
        Me.Frmtvent.SuspendLayout()
        Me.Frmhtspec.SuspendLayout()
        Me._tabHeating_TabPage2.SuspendLayout()
        Me.EquipHeaterGroupBox.SuspendLayout()
        Me.frmEqhtset.SuspendLayout()
        Me._tabHeating_TabPage3.SuspendLayout()
        Me.QsetGroup.SuspendLayout()
        Me._SSTabrcstrconfig_TabPage4.SuspendLayout()
        Me.FrmInert.SuspendLayout()
        Me.Frmpsoec.SuspendLayout()
        Me.frmInitialComposition.SuspendLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmSpecStat.SuspendLayout()
        Me._SSTabrcstrconfig_TabPage5.SuspendLayout()
        Me.frmreacobj.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.frmAct.SuspendLayout()
        CType(Me.UltraGrid_Reaction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTabrcstrconfig_TabPage6.SuspendLayout()
        Me.SuspendLayout()
        '
        'FrmMain
        '
        Me.FrmMain.BackColor = System.Drawing.SystemColors.Control
        Me.FrmMain.Controls.Add(Me.lblrunstat)
        Me.FrmMain.Controls.Add(Me.cmdRun)
        Me.FrmMain.Controls.Add(Me.cmdHelp)
        Me.FrmMain.Controls.Add(Me.SSTabrcstrconfig)
        Me.FrmMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.FrmMain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrmMain.Location = New System.Drawing.Point(-1, -1)
        Me.FrmMain.Name = "FrmMain"
        Me.FrmMain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrmMain.Size = New System.Drawing.Size(526, 480)
        Me.FrmMain.TabIndex = 1
        Me.FrmMain.Text = "RCSTR Configuration"
        '
        'lblrunstat
        '
        Me.lblrunstat.BackColor = System.Drawing.SystemColors.Control
        Me.lblrunstat.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblrunstat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblrunstat.Location = New System.Drawing.Point(8, 422)
        Me.lblrunstat.Name = "lblrunstat"
        Me.lblrunstat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblrunstat.Size = New System.Drawing.Size(314, 46)
        Me.lblrunstat.TabIndex = 234
        '
        'cmdRun
        '
        Me.cmdRun.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRun.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRun.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRun.Location = New System.Drawing.Point(326, 422)
        Me.cmdRun.Name = "cmdRun"
        Me.cmdRun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRun.Size = New System.Drawing.Size(85, 23)
        Me.cmdRun.TabIndex = 233
        Me.cmdRun.Text = "Initialize"
        Me.cmdRun.UseVisualStyleBackColor = False
        '
        'cmdHelp
        '
        Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHelp.Location = New System.Drawing.Point(423, 422)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHelp.Size = New System.Drawing.Size(85, 23)
        Me.cmdHelp.TabIndex = 232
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
        Me.SSTabrcstrconfig.Controls.Add(Me._SSTabrcstrconfig_TabPage6)
        Me.SSTabrcstrconfig.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTabrcstrconfig.Location = New System.Drawing.Point(7, 4)
        Me.SSTabrcstrconfig.Name = "SSTabrcstrconfig"
        Me.SSTabrcstrconfig.SelectedIndex = 0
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
        Me.Frame1.Controls.Add(Me.ChkDisengSwt)
        Me.Frame1.Controls.Add(Me.ChkFireCalcs)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(10, 256)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(472, 70)
        Me.Frame1.TabIndex = 29
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Advanced Options"
        '
        'ChkDisengSwt
        '
        Me.ChkDisengSwt.BackColor = System.Drawing.SystemColors.Control
        Me.ChkDisengSwt.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkDisengSwt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkDisengSwt.Location = New System.Drawing.Point(12, 19)
        Me.ChkDisengSwt.Name = "ChkDisengSwt"
        Me.ChkDisengSwt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkDisengSwt.Size = New System.Drawing.Size(329, 17)
        Me.ChkDisengSwt.TabIndex = 31
        Me.ChkDisengSwt.Text = "Perform pressure relief vapor/liquid disengagement calculations"
        Me.ChkDisengSwt.UseVisualStyleBackColor = False
        '
        'ChkFireCalcs
        '
        Me.ChkFireCalcs.BackColor = System.Drawing.SystemColors.Control
        Me.ChkFireCalcs.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkFireCalcs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkFireCalcs.Location = New System.Drawing.Point(12, 42)
        Me.ChkFireCalcs.Name = "ChkFireCalcs"
        Me.ChkFireCalcs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkFireCalcs.Size = New System.Drawing.Size(321, 17)
        Me.ChkFireCalcs.TabIndex = 30
        Me.ChkFireCalcs.Text = "Perform Fire Calculations"
        Me.ChkFireCalcs.UseVisualStyleBackColor = False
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
        Me.frmVesDim.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmVesDim.Location = New System.Drawing.Point(10, 96)
        Me.frmVesDim.Name = "frmVesDim"
        Me.frmVesDim.Padding = New System.Windows.Forms.Padding(0)
        Me.frmVesDim.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmVesDim.Size = New System.Drawing.Size(472, 151)
        Me.frmVesDim.TabIndex = 108
        Me.frmVesDim.TabStop = False
        Me.frmVesDim.Text = "Vessel Geometry"
        '
        'txtlength
        '
        Me.txtlength.AcceptsReturn = True
        Me.txtlength.BackColor = System.Drawing.SystemColors.Window
        Me.txtlength.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtlength.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtlength.Location = New System.Drawing.Point(155, 68)
        Me.txtlength.MaxLength = 0
        Me.txtlength.Name = "txtlength"
        Me.txtlength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtlength.Size = New System.Drawing.Size(100, 20)
        Me.txtlength.TabIndex = 115
        '
        'cbolenguom
        '
        Me.cbolenguom.BackColor = System.Drawing.SystemColors.Window
        Me.cbolenguom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbolenguom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbolenguom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbolenguom.Location = New System.Drawing.Point(261, 68)
        Me.cbolenguom.Name = "cbolenguom"
        Me.cbolenguom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbolenguom.Size = New System.Drawing.Size(104, 21)
        Me.cbolenguom.TabIndex = 114
        '
        'txtdiam
        '
        Me.txtdiam.AcceptsReturn = True
        Me.txtdiam.BackColor = System.Drawing.SystemColors.Window
        Me.txtdiam.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtdiam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtdiam.Location = New System.Drawing.Point(155, 92)
        Me.txtdiam.MaxLength = 0
        Me.txtdiam.Name = "txtdiam"
        Me.txtdiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdiam.Size = New System.Drawing.Size(100, 20)
        Me.txtdiam.TabIndex = 113
        '
        'cbodiamuom
        '
        Me.cbodiamuom.BackColor = System.Drawing.SystemColors.Window
        Me.cbodiamuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbodiamuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbodiamuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbodiamuom.Location = New System.Drawing.Point(261, 92)
        Me.cbodiamuom.Name = "cbodiamuom"
        Me.cbodiamuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbodiamuom.Size = New System.Drawing.Size(104, 21)
        Me.cbodiamuom.TabIndex = 112
        '
        'cboHeadTyp
        '
        Me.cboHeadTyp.BackColor = System.Drawing.SystemColors.Window
        Me.cboHeadTyp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboHeadTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHeadTyp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboHeadTyp.Location = New System.Drawing.Point(155, 44)
        Me.cboHeadTyp.Name = "cboHeadTyp"
        Me.cboHeadTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboHeadTyp.Size = New System.Drawing.Size(210, 21)
        Me.cboHeadTyp.TabIndex = 111
        '
        'cboVesTyp
        '
        Me.cboVesTyp.BackColor = System.Drawing.SystemColors.Window
        Me.cboVesTyp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboVesTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVesTyp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboVesTyp.Location = New System.Drawing.Point(155, 20)
        Me.cboVesTyp.Name = "cboVesTyp"
        Me.cboVesTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboVesTyp.Size = New System.Drawing.Size(210, 21)
        Me.cboVesTyp.TabIndex = 110
        '
        'chkLiqHead
        '
        Me.chkLiqHead.BackColor = System.Drawing.SystemColors.Control
        Me.chkLiqHead.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLiqHead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLiqHead.Location = New System.Drawing.Point(12, 124)
        Me.chkLiqHead.Name = "chkLiqHead"
        Me.chkLiqHead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLiqHead.Size = New System.Drawing.Size(261, 17)
        Me.chkLiqHead.TabIndex = 109
        Me.chkLiqHead.Text = "Liquid outlet pressure includes hydrostatic head"
        Me.chkLiqHead.UseVisualStyleBackColor = False
        '
        'lbllength
        '
        Me.lbllength.BackColor = System.Drawing.SystemColors.Control
        Me.lbllength.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbllength.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbllength.Location = New System.Drawing.Point(12, 72)
        Me.lbllength.Name = "lbllength"
        Me.lbllength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbllength.Size = New System.Drawing.Size(69, 17)
        Me.lbllength.TabIndex = 119
        Me.lbllength.Text = "Length:"
        '
        'lblHeadTyp
        '
        Me.lblHeadTyp.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeadTyp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeadTyp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHeadTyp.Location = New System.Drawing.Point(12, 48)
        Me.lblHeadTyp.Name = "lblHeadTyp"
        Me.lblHeadTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeadTyp.Size = New System.Drawing.Size(109, 17)
        Me.lblHeadTyp.TabIndex = 118
        Me.lblHeadTyp.Text = "Vessel head type:"
        '
        'lblVesTyp
        '
        Me.lblVesTyp.BackColor = System.Drawing.SystemColors.Control
        Me.lblVesTyp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVesTyp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVesTyp.Location = New System.Drawing.Point(12, 24)
        Me.lblVesTyp.Name = "lblVesTyp"
        Me.lblVesTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVesTyp.Size = New System.Drawing.Size(97, 17)
        Me.lblVesTyp.TabIndex = 117
        Me.lblVesTyp.Text = "Vessel orientation:"
        '
        'lblDiam
        '
        Me.lblDiam.BackColor = System.Drawing.SystemColors.Control
        Me.lblDiam.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDiam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDiam.Location = New System.Drawing.Point(12, 96)
        Me.lblDiam.Name = "lblDiam"
        Me.lblDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDiam.Size = New System.Drawing.Size(69, 17)
        Me.lblDiam.TabIndex = 116
        Me.lblDiam.Text = "Diameter:"
        '
        'Frmvescon
        '
        Me.Frmvescon.BackColor = System.Drawing.SystemColors.Control
        Me.Frmvescon.Controls.Add(Me.cboComponent)
        Me.Frmvescon.Controls.Add(Me.cboValidPhase)
        Me.Frmvescon.Controls.Add(Me.lblComponent)
        Me.Frmvescon.Controls.Add(Me.lblValidPhase)
        Me.Frmvescon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frmvescon.Location = New System.Drawing.Point(10, 12)
        Me.Frmvescon.Name = "Frmvescon"
        Me.Frmvescon.Padding = New System.Windows.Forms.Padding(0)
        Me.Frmvescon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frmvescon.Size = New System.Drawing.Size(472, 75)
        Me.Frmvescon.TabIndex = 120
        Me.Frmvescon.TabStop = False
        Me.Frmvescon.Text = "Vessel Settings"
        '
        'cboComponent
        '
        Me.cboComponent.BackColor = System.Drawing.SystemColors.Window
        Me.cboComponent.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboComponent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboComponent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboComponent.Location = New System.Drawing.Point(179, 24)
        Me.cboComponent.Name = "cboComponent"
        Me.cboComponent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboComponent.Size = New System.Drawing.Size(186, 21)
        Me.cboComponent.TabIndex = 122
        '
        'cboValidPhase
        '
        Me.cboValidPhase.BackColor = System.Drawing.SystemColors.Window
        Me.cboValidPhase.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboValidPhase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboValidPhase.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboValidPhase.Location = New System.Drawing.Point(179, 48)
        Me.cboValidPhase.Name = "cboValidPhase"
        Me.cboValidPhase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboValidPhase.Size = New System.Drawing.Size(186, 21)
        Me.cboValidPhase.TabIndex = 121
        '
        'lblComponent
        '
        Me.lblComponent.BackColor = System.Drawing.SystemColors.Control
        Me.lblComponent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblComponent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblComponent.Location = New System.Drawing.Point(12, 24)
        Me.lblComponent.Name = "lblComponent"
        Me.lblComponent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblComponent.Size = New System.Drawing.Size(151, 17)
        Me.lblComponent.TabIndex = 124
        Me.lblComponent.Text = "Properties Componentlist:"
        '
        'lblValidPhase
        '
        Me.lblValidPhase.BackColor = System.Drawing.SystemColors.Control
        Me.lblValidPhase.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblValidPhase.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValidPhase.Location = New System.Drawing.Point(12, 48)
        Me.lblValidPhase.Name = "lblValidPhase"
        Me.lblValidPhase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblValidPhase.Size = New System.Drawing.Size(81, 17)
        Me.lblValidPhase.TabIndex = 123
        Me.lblValidPhase.Text = "Valid phases:"
        '
        '_SSTabrcstrconfig_TabPage1
        '
        Me._SSTabrcstrconfig_TabPage1.Controls.Add(Me.frmCatOpt)
        Me._SSTabrcstrconfig_TabPage1.Controls.Add(Me.Frmcatdim)
        Me._SSTabrcstrconfig_TabPage1.Controls.Add(Me.Frmcatalyst)
        Me._SSTabrcstrconfig_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTabrcstrconfig_TabPage1.Name = "_SSTabrcstrconfig_TabPage1"
        Me._SSTabrcstrconfig_TabPage1.Size = New System.Drawing.Size(497, 386)
        Me._SSTabrcstrconfig_TabPage1.TabIndex = 1
        Me._SSTabrcstrconfig_TabPage1.Text = "Catalyst"
        '
        'frmCatOpt
        '
        Me.frmCatOpt.BackColor = System.Drawing.SystemColors.Control
        Me.frmCatOpt.Controls.Add(Me.chkcat)
        Me.frmCatOpt.Controls.Add(Me.chkIgnoreCatVol)
        Me.frmCatOpt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCatOpt.Location = New System.Drawing.Point(10, 12)
        Me.frmCatOpt.Name = "frmCatOpt"
        Me.frmCatOpt.Padding = New System.Windows.Forms.Padding(0)
        Me.frmCatOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCatOpt.Size = New System.Drawing.Size(472, 67)
        Me.frmCatOpt.TabIndex = 6
        Me.frmCatOpt.TabStop = False
        Me.frmCatOpt.Text = "Catalyst options"
        '
        'chkcat
        '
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
        '
        'chkIgnoreCatVol
        '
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
        Me.Frmcatdim.Controls.Add(Me.cboCatalyst)
        Me.Frmcatdim.Controls.Add(Me.lbldeaconst)
        Me.Frmcatdim.Controls.Add(Me.lblconstk1)
        Me.Frmcatdim.Controls.Add(Me.lblconstk2)
        Me.Frmcatdim.Controls.Add(Me.lblconstk3)
        Me.Frmcatdim.Controls.Add(Me.lblconstk4)
        Me.Frmcatdim.Controls.Add(Me.lblconstn)
        Me.Frmcatdim.Controls.Add(Me.lblcatalyst)
        Me.Frmcatdim.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frmcatdim.Location = New System.Drawing.Point(10, 158)
        Me.Frmcatdim.Name = "Frmcatdim"
        Me.Frmcatdim.Padding = New System.Windows.Forms.Padding(0)
        Me.Frmcatdim.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frmcatdim.Size = New System.Drawing.Size(472, 189)
        Me.Frmcatdim.TabIndex = 87
        Me.Frmcatdim.TabStop = False
        Me.Frmcatdim.Text = "Catalyst Deactivation Settings"
        '
        'txtdeaconst
        '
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
        '
        'txtconstk1
        '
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
        '
        'txtconstk2
        '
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
        '
        'txtconstk3
        '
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
        '
        'txtconstk4
        '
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
        '
        'txtconstn
        '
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
        '
        'cboCatalyst
        '
        Me.cboCatalyst.BackColor = System.Drawing.SystemColors.Window
        Me.cboCatalyst.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCatalyst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCatalyst.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboCatalyst.Location = New System.Drawing.Point(289, 16)
        Me.cboCatalyst.Name = "cboCatalyst"
        Me.cboCatalyst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCatalyst.Size = New System.Drawing.Size(134, 21)
        Me.cboCatalyst.TabIndex = 88
        '
        'lbldeaconst
        '
        Me.lbldeaconst.BackColor = System.Drawing.SystemColors.Control
        Me.lbldeaconst.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbldeaconst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbldeaconst.Location = New System.Drawing.Point(12, 44)
        Me.lbldeaconst.Name = "lbldeaconst"
        Me.lbldeaconst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbldeaconst.Size = New System.Drawing.Size(249, 17)
        Me.lbldeaconst.TabIndex = 101
        Me.lbldeaconst.Text = "Catalyst deactivation constant:"
        '
        'lblconstk1
        '
        Me.lblconstk1.BackColor = System.Drawing.SystemColors.Control
        Me.lblconstk1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblconstk1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblconstk1.Location = New System.Drawing.Point(12, 68)
        Me.lblconstk1.Name = "lblconstk1"
        Me.lblconstk1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblconstk1.Size = New System.Drawing.Size(249, 17)
        Me.lblconstk1.TabIndex = 100
        Me.lblconstk1.Text = "Catalyst first deactivation parameter, K1:"
        '
        'lblconstk2
        '
        Me.lblconstk2.BackColor = System.Drawing.SystemColors.Control
        Me.lblconstk2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblconstk2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblconstk2.Location = New System.Drawing.Point(12, 91)
        Me.lblconstk2.Name = "lblconstk2"
        Me.lblconstk2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblconstk2.Size = New System.Drawing.Size(260, 17)
        Me.lblconstk2.TabIndex = 99
        Me.lblconstk2.Text = "Catalyst second deactivation parameter, K2:"
        '
        'lblconstk3
        '
        Me.lblconstk3.BackColor = System.Drawing.SystemColors.Control
        Me.lblconstk3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblconstk3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblconstk3.Location = New System.Drawing.Point(12, 115)
        Me.lblconstk3.Name = "lblconstk3"
        Me.lblconstk3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblconstk3.Size = New System.Drawing.Size(260, 17)
        Me.lblconstk3.TabIndex = 98
        Me.lblconstk3.Text = "Catalyst third deactivation parameter, K3:"
        '
        'lblconstk4
        '
        Me.lblconstk4.BackColor = System.Drawing.SystemColors.Control
        Me.lblconstk4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblconstk4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblconstk4.Location = New System.Drawing.Point(12, 138)
        Me.lblconstk4.Name = "lblconstk4"
        Me.lblconstk4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblconstk4.Size = New System.Drawing.Size(249, 17)
        Me.lblconstk4.TabIndex = 97
        Me.lblconstk4.Text = "Catalyst fourth deactivation parameter, K4:"
        '
        'lblconstn
        '
        Me.lblconstn.BackColor = System.Drawing.SystemColors.Control
        Me.lblconstn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblconstn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblconstn.Location = New System.Drawing.Point(12, 163)
        Me.lblconstn.Name = "lblconstn"
        Me.lblconstn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblconstn.Size = New System.Drawing.Size(249, 17)
        Me.lblconstn.TabIndex = 96
        Me.lblconstn.Text = "Catalyst deactivation exponent, n:"
        '
        'lblcatalyst
        '
        Me.lblcatalyst.BackColor = System.Drawing.SystemColors.Control
        Me.lblcatalyst.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcatalyst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblcatalyst.Location = New System.Drawing.Point(12, 22)
        Me.lblcatalyst.Name = "lblcatalyst"
        Me.lblcatalyst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcatalyst.Size = New System.Drawing.Size(249, 17)
        Me.lblcatalyst.TabIndex = 95
        Me.lblcatalyst.Text = "Method of calculating catalyst deactivation:"
        '
        'Frmcatalyst
        '
        Me.Frmcatalyst.BackColor = System.Drawing.SystemColors.Control
        Me.Frmcatalyst.Controls.Add(Me.txtCatDens)
        Me.Frmcatalyst.Controls.Add(Me.txtBedVoidage)
        Me.Frmcatalyst.Controls.Add(Me.cboDensUOM)
        Me.Frmcatalyst.Controls.Add(Me.lblCatsDens)
        Me.Frmcatalyst.Controls.Add(Me.lblBedVoidage)
        Me.Frmcatalyst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frmcatalyst.Location = New System.Drawing.Point(10, 84)
        Me.Frmcatalyst.Name = "Frmcatalyst"
        Me.Frmcatalyst.Padding = New System.Windows.Forms.Padding(0)
        Me.Frmcatalyst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frmcatalyst.Size = New System.Drawing.Size(472, 69)
        Me.Frmcatalyst.TabIndex = 102
        Me.Frmcatalyst.TabStop = False
        Me.Frmcatalyst.Text = "Catalyst Specifications"
        '
        'txtCatDens
        '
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
        '
        'txtBedVoidage
        '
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
        '
        'cboDensUOM
        '
        Me.cboDensUOM.BackColor = System.Drawing.SystemColors.Window
        Me.cboDensUOM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboDensUOM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDensUOM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboDensUOM.Location = New System.Drawing.Point(358, 39)
        Me.cboDensUOM.Name = "cboDensUOM"
        Me.cboDensUOM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboDensUOM.Size = New System.Drawing.Size(65, 21)
        Me.cboDensUOM.TabIndex = 103
        '
        'lblCatsDens
        '
        Me.lblCatsDens.BackColor = System.Drawing.SystemColors.Control
        Me.lblCatsDens.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCatsDens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCatsDens.Location = New System.Drawing.Point(12, 42)
        Me.lblCatsDens.Name = "lblCatsDens"
        Me.lblCatsDens.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCatsDens.Size = New System.Drawing.Size(197, 17)
        Me.lblCatsDens.TabIndex = 107
        Me.lblCatsDens.Text = "Particle density:"
        '
        'lblBedVoidage
        '
        Me.lblBedVoidage.BackColor = System.Drawing.SystemColors.Control
        Me.lblBedVoidage.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBedVoidage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBedVoidage.Location = New System.Drawing.Point(12, 20)
        Me.lblBedVoidage.Name = "lblBedVoidage"
        Me.lblBedVoidage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBedVoidage.Size = New System.Drawing.Size(161, 17)
        Me.lblBedVoidage.TabIndex = 106
        Me.lblBedVoidage.Text = "Bed voidage:"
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
        Me.Frmdiseng.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frmdiseng.Location = New System.Drawing.Point(10, 164)
        Me.Frmdiseng.Name = "Frmdiseng"
        Me.Frmdiseng.Padding = New System.Windows.Forms.Padding(0)
        Me.Frmdiseng.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frmdiseng.Size = New System.Drawing.Size(472, 101)
        Me.Frmdiseng.TabIndex = 80
        Me.Frmdiseng.TabStop = False
        Me.Frmdiseng.Text = "Disengagement Settings"
        '
        'cbodiseng
        '
        Me.cbodiseng.BackColor = System.Drawing.SystemColors.Window
        Me.cbodiseng.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbodiseng.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbodiseng.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbodiseng.Location = New System.Drawing.Point(240, 24)
        Me.cbodiseng.Name = "cbodiseng"
        Me.cbodiseng.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbodiseng.Size = New System.Drawing.Size(161, 21)
        Me.cbodiseng.TabIndex = 83
        '
        'cbocoup
        '
        Me.cbocoup.BackColor = System.Drawing.SystemColors.Window
        Me.cbocoup.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbocoup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbocoup.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbocoup.Location = New System.Drawing.Point(240, 48)
        Me.cbocoup.Name = "cbocoup"
        Me.cbocoup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbocoup.Size = New System.Drawing.Size(161, 21)
        Me.cbocoup.TabIndex = 82
        '
        'txtC0
        '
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
        '
        'Lbldiseng
        '
        Me.Lbldiseng.BackColor = System.Drawing.SystemColors.Control
        Me.Lbldiseng.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbldiseng.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbldiseng.Location = New System.Drawing.Point(12, 26)
        Me.Lbldiseng.Name = "Lbldiseng"
        Me.Lbldiseng.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbldiseng.Size = New System.Drawing.Size(193, 17)
        Me.Lbldiseng.TabIndex = 86
        Me.Lbldiseng.Text = "Method for disengagement:"
        '
        'lblcoup
        '
        Me.lblcoup.BackColor = System.Drawing.SystemColors.Control
        Me.lblcoup.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcoup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblcoup.Location = New System.Drawing.Point(12, 50)
        Me.lblcoup.Name = "lblcoup"
        Me.lblcoup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcoup.Size = New System.Drawing.Size(177, 17)
        Me.lblcoup.TabIndex = 85
        Me.lblcoup.Text = "Method for coupling equation:"
        '
        'lblC0
        '
        Me.lblC0.BackColor = System.Drawing.SystemColors.Control
        Me.lblC0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC0.Location = New System.Drawing.Point(12, 74)
        Me.lblC0.Name = "lblC0"
        Me.lblC0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC0.Size = New System.Drawing.Size(217, 17)
        Me.lblC0.TabIndex = 84
        Me.lblC0.Text = "DIERS data-correlating parameter C0:"
        '
        'Frmswell
        '
        Me.Frmswell.BackColor = System.Drawing.SystemColors.Control
        Me.Frmswell.Controls.Add(Me.cboswell)
        Me.Frmswell.Controls.Add(Me.lblswell)
        Me.Frmswell.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frmswell.Location = New System.Drawing.Point(10, 272)
        Me.Frmswell.Name = "Frmswell"
        Me.Frmswell.Padding = New System.Windows.Forms.Padding(0)
        Me.Frmswell.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frmswell.Size = New System.Drawing.Size(472, 53)
        Me.Frmswell.TabIndex = 77
        Me.Frmswell.TabStop = False
        Me.Frmswell.Text = "Swelling Settings"
        '
        'cboswell
        '
        Me.cboswell.BackColor = System.Drawing.SystemColors.Window
        Me.cboswell.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboswell.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboswell.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboswell.Location = New System.Drawing.Point(240, 22)
        Me.cboswell.Name = "cboswell"
        Me.cboswell.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboswell.Size = New System.Drawing.Size(161, 21)
        Me.cboswell.TabIndex = 78
        '
        'lblswell
        '
        Me.lblswell.BackColor = System.Drawing.SystemColors.Control
        Me.lblswell.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblswell.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblswell.Location = New System.Drawing.Point(12, 25)
        Me.lblswell.Name = "lblswell"
        Me.lblswell.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblswell.Size = New System.Drawing.Size(185, 17)
        Me.lblswell.TabIndex = 79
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
        Me.FrmPortFlow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrmPortFlow.Location = New System.Drawing.Point(10, 12)
        Me.FrmPortFlow.Name = "FrmPortFlow"
        Me.FrmPortFlow.Padding = New System.Windows.Forms.Padding(0)
        Me.FrmPortFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrmPortFlow.Size = New System.Drawing.Size(472, 145)
        Me.FrmPortFlow.TabIndex = 66
        Me.FrmPortFlow.TabStop = False
        Me.FrmPortFlow.Text = "Flow Type Settings"
        '
        'cboStream
        '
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
        '
        'cboFlowType
        '
        Me.cboFlowType.BackColor = System.Drawing.SystemColors.Window
        Me.cboFlowType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboFlowType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFlowType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboFlowType.Location = New System.Drawing.Point(206, 44)
        Me.cboFlowType.Name = "cboFlowType"
        Me.cboFlowType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboFlowType.Size = New System.Drawing.Size(165, 21)
        Me.cboFlowType.TabIndex = 70
        '
        'txtFlowLoc
        '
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
        '
        'txtFTvf
        '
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
        '
        'txtFTbeta
        '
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
        '
        'lblStream
        '
        Me.lblStream.BackColor = System.Drawing.SystemColors.Control
        Me.lblStream.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStream.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStream.Location = New System.Drawing.Point(12, 24)
        Me.lblStream.Name = "lblStream"
        Me.lblStream.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStream.Size = New System.Drawing.Size(89, 17)
        Me.lblStream.TabIndex = 76
        Me.lblStream.Text = "Stream:"
        '
        'lblPrtFlowType
        '
        Me.lblPrtFlowType.BackColor = System.Drawing.SystemColors.Control
        Me.lblPrtFlowType.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrtFlowType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPrtFlowType.Location = New System.Drawing.Point(12, 48)
        Me.lblPrtFlowType.Name = "lblPrtFlowType"
        Me.lblPrtFlowType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrtFlowType.Size = New System.Drawing.Size(69, 17)
        Me.lblPrtFlowType.TabIndex = 75
        Me.lblPrtFlowType.Text = "Flow type:"
        '
        'lblFTvf
        '
        Me.lblFTvf.BackColor = System.Drawing.SystemColors.Control
        Me.lblFTvf.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFTvf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFTvf.Location = New System.Drawing.Point(12, 96)
        Me.lblFTvf.Name = "lblFTvf"
        Me.lblFTvf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFTvf.Size = New System.Drawing.Size(141, 17)
        Me.lblFTvf.TabIndex = 74
        Me.lblFTvf.Text = "Outlet molar vapor fraction:"
        '
        'lblFTbeta
        '
        Me.lblFTbeta.BackColor = System.Drawing.SystemColors.Control
        Me.lblFTbeta.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFTbeta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFTbeta.Location = New System.Drawing.Point(12, 120)
        Me.lblFTbeta.Name = "lblFTbeta"
        Me.lblFTbeta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFTbeta.Size = New System.Drawing.Size(133, 17)
        Me.lblFTbeta.TabIndex = 73
        Me.lblFTbeta.Text = "Outlet molar beta fraction:"
        '
        'lblFlowLoc
        '
        Me.lblFlowLoc.BackColor = System.Drawing.SystemColors.Control
        Me.lblFlowLoc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFlowLoc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowLoc.Location = New System.Drawing.Point(12, 72)
        Me.lblFlowLoc.Name = "lblFlowLoc"
        Me.lblFlowLoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlowLoc.Size = New System.Drawing.Size(89, 17)
        Me.lblFlowLoc.TabIndex = 72
        Me.lblFlowLoc.Text = "Stream location:"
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
        Me.tabHeating.ItemSize = New System.Drawing.Size(42, 18)
        Me.tabHeating.Location = New System.Drawing.Point(8, 12)
        Me.tabHeating.Name = "tabHeating"
        Me.tabHeating.SelectedIndex = 2
        Me.tabHeating.Size = New System.Drawing.Size(471, 329)
        Me.tabHeating.TabIndex = 125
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
        Me.Frmhtset.Controls.Add(Me.cboQruom)
        Me.Frmhtset.Controls.Add(Me.cboflmuom)
        Me.Frmhtset.Controls.Add(Me.txtflm)
        Me.Frmhtset.Controls.Add(Me.cboTmeduom)
        Me.Frmhtset.Controls.Add(Me.txtTmed)
        Me.Frmhtset.Controls.Add(Me.cbolamdauom)
        Me.Frmhtset.Controls.Add(Me.txtUA)
        Me.Frmhtset.Controls.Add(Me.cboUAuom)
        Me.Frmhtset.Controls.Add(Me.txtheatcp)
        Me.Frmhtset.Controls.Add(Me.cboheatcpuom)
        Me.Frmhtset.Controls.Add(Me.cboTmedinuom)
        Me.Frmhtset.Controls.Add(Me.cbohtopt)
        Me.Frmhtset.Controls.Add(Me.txtL_UA_Top)
        Me.Frmhtset.Controls.Add(Me.txtL_UA_Bot)
        Me.Frmhtset.Controls.Add(Me.cboL_UA_Topuom)
        Me.Frmhtset.Controls.Add(Me.cboL_UA_Botuom)
        Me.Frmhtset.Controls.Add(Me.txtMassMed)
        Me.Frmhtset.Controls.Add(Me.cboMassMedUOM)
        Me.Frmhtset.Controls.Add(Me.lblflm)
        Me.Frmhtset.Controls.Add(Me.lblTmed)
        Me.Frmhtset.Controls.Add(Me.lbllamda)
        Me.Frmhtset.Controls.Add(Me.lblheatcp)
        Me.Frmhtset.Controls.Add(Me.lblTmedin)
        Me.Frmhtset.Controls.Add(Me.lblQr)
        Me.Frmhtset.Controls.Add(Me.lblhtopt)
        Me.Frmhtset.Controls.Add(Me.lblL_UA_Top)
        Me.Frmhtset.Controls.Add(Me.UaBottomLabel)
        Me.Frmhtset.Controls.Add(Me.UaLabel)
        Me.Frmhtset.Controls.Add(Me.lblMassMed)
        Me.Frmhtset.Controls.Add(Me.txtlamda)
        Me.Frmhtset.Controls.Add(Me.txtQr)
        Me.Frmhtset.Controls.Add(Me.txtTmedin)
        Me.Frmhtset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frmhtset.Location = New System.Drawing.Point(9, 12)
        Me.Frmhtset.Name = "Frmhtset"
        Me.Frmhtset.Padding = New System.Windows.Forms.Padding(0)
        Me.Frmhtset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frmhtset.Size = New System.Drawing.Size(439, 270)
        Me.Frmhtset.TabIndex = 148
        Me.Frmhtset.TabStop = False
        Me.Frmhtset.Text = "Heat Transfer Settings : Heating"
        '
        'cboQruom
        '
        Me.cboQruom.BackColor = System.Drawing.SystemColors.Window
        Me.cboQruom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboQruom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboQruom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboQruom.Location = New System.Drawing.Point(307, 48)
        Me.cboQruom.Name = "cboQruom"
        Me.cboQruom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboQruom.Size = New System.Drawing.Size(88, 21)
        Me.cboQruom.TabIndex = 169
        '
        'cboflmuom
        '
        Me.cboflmuom.BackColor = System.Drawing.SystemColors.Window
        Me.cboflmuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboflmuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboflmuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboflmuom.Location = New System.Drawing.Point(307, 144)
        Me.cboflmuom.Name = "cboflmuom"
        Me.cboflmuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboflmuom.Size = New System.Drawing.Size(88, 21)
        Me.cboflmuom.TabIndex = 167
        '
        'txtflm
        '
        Me.txtflm.AcceptsReturn = True
        Me.txtflm.BackColor = System.Drawing.SystemColors.Window
        Me.txtflm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtflm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtflm.Location = New System.Drawing.Point(215, 145)
        Me.txtflm.MaxLength = 0
        Me.txtflm.Name = "txtflm"
        Me.txtflm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtflm.Size = New System.Drawing.Size(88, 20)
        Me.txtflm.TabIndex = 166
        '
        'cboTmeduom
        '
        Me.cboTmeduom.BackColor = System.Drawing.SystemColors.Window
        Me.cboTmeduom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTmeduom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTmeduom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTmeduom.Location = New System.Drawing.Point(307, 120)
        Me.cboTmeduom.Name = "cboTmeduom"
        Me.cboTmeduom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTmeduom.Size = New System.Drawing.Size(88, 21)
        Me.cboTmeduom.TabIndex = 165
        '
        'txtTmed
        '
        Me.txtTmed.AcceptsReturn = True
        Me.txtTmed.BackColor = System.Drawing.SystemColors.Window
        Me.txtTmed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTmed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTmed.Location = New System.Drawing.Point(215, 121)
        Me.txtTmed.MaxLength = 0
        Me.txtTmed.Name = "txtTmed"
        Me.txtTmed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTmed.Size = New System.Drawing.Size(88, 20)
        Me.txtTmed.TabIndex = 164
        '
        'cbolamdauom
        '
        Me.cbolamdauom.BackColor = System.Drawing.SystemColors.Window
        Me.cbolamdauom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbolamdauom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbolamdauom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbolamdauom.Location = New System.Drawing.Point(307, 168)
        Me.cbolamdauom.Name = "cbolamdauom"
        Me.cbolamdauom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbolamdauom.Size = New System.Drawing.Size(88, 21)
        Me.cbolamdauom.TabIndex = 163
        '
        'txtUA
        '
        Me.txtUA.AcceptsReturn = True
        Me.txtUA.BackColor = System.Drawing.SystemColors.Window
        Me.txtUA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUA.Location = New System.Drawing.Point(215, 49)
        Me.txtUA.MaxLength = 0
        Me.txtUA.Name = "txtUA"
        Me.txtUA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUA.Size = New System.Drawing.Size(88, 20)
        Me.txtUA.TabIndex = 161
        '
        'cboUAuom
        '
        Me.cboUAuom.BackColor = System.Drawing.SystemColors.Window
        Me.cboUAuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboUAuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUAuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboUAuom.Location = New System.Drawing.Point(307, 48)
        Me.cboUAuom.Name = "cboUAuom"
        Me.cboUAuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboUAuom.Size = New System.Drawing.Size(88, 21)
        Me.cboUAuom.TabIndex = 160
        '
        'txtheatcp
        '
        Me.txtheatcp.AcceptsReturn = True
        Me.txtheatcp.BackColor = System.Drawing.SystemColors.Window
        Me.txtheatcp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtheatcp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtheatcp.Location = New System.Drawing.Point(215, 193)
        Me.txtheatcp.MaxLength = 0
        Me.txtheatcp.Name = "txtheatcp"
        Me.txtheatcp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtheatcp.Size = New System.Drawing.Size(88, 20)
        Me.txtheatcp.TabIndex = 159
        '
        'cboheatcpuom
        '
        Me.cboheatcpuom.BackColor = System.Drawing.SystemColors.Window
        Me.cboheatcpuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboheatcpuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboheatcpuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboheatcpuom.Location = New System.Drawing.Point(307, 192)
        Me.cboheatcpuom.Name = "cboheatcpuom"
        Me.cboheatcpuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboheatcpuom.Size = New System.Drawing.Size(88, 21)
        Me.cboheatcpuom.TabIndex = 158
        '
        'cboTmedinuom
        '
        Me.cboTmedinuom.BackColor = System.Drawing.SystemColors.Window
        Me.cboTmedinuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTmedinuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTmedinuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTmedinuom.Location = New System.Drawing.Point(307, 168)
        Me.cboTmedinuom.Name = "cboTmedinuom"
        Me.cboTmedinuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTmedinuom.Size = New System.Drawing.Size(88, 21)
        Me.cboTmedinuom.TabIndex = 156
        '
        'cbohtopt
        '
        Me.cbohtopt.BackColor = System.Drawing.SystemColors.Window
        Me.cbohtopt.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbohtopt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbohtopt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbohtopt.Location = New System.Drawing.Point(215, 24)
        Me.cbohtopt.Name = "cbohtopt"
        Me.cbohtopt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbohtopt.Size = New System.Drawing.Size(180, 21)
        Me.cbohtopt.TabIndex = 155
        '
        'txtL_UA_Top
        '
        Me.txtL_UA_Top.AcceptsReturn = True
        Me.txtL_UA_Top.BackColor = System.Drawing.SystemColors.Window
        Me.txtL_UA_Top.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL_UA_Top.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL_UA_Top.Location = New System.Drawing.Point(215, 73)
        Me.txtL_UA_Top.MaxLength = 0
        Me.txtL_UA_Top.Name = "txtL_UA_Top"
        Me.txtL_UA_Top.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL_UA_Top.Size = New System.Drawing.Size(88, 20)
        Me.txtL_UA_Top.TabIndex = 154
        '
        'txtL_UA_Bot
        '
        Me.txtL_UA_Bot.AcceptsReturn = True
        Me.txtL_UA_Bot.BackColor = System.Drawing.SystemColors.Window
        Me.txtL_UA_Bot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL_UA_Bot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL_UA_Bot.Location = New System.Drawing.Point(215, 97)
        Me.txtL_UA_Bot.MaxLength = 0
        Me.txtL_UA_Bot.Name = "txtL_UA_Bot"
        Me.txtL_UA_Bot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL_UA_Bot.Size = New System.Drawing.Size(88, 20)
        Me.txtL_UA_Bot.TabIndex = 153
        '
        'cboL_UA_Topuom
        '
        Me.cboL_UA_Topuom.BackColor = System.Drawing.SystemColors.Window
        Me.cboL_UA_Topuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboL_UA_Topuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboL_UA_Topuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboL_UA_Topuom.Location = New System.Drawing.Point(307, 72)
        Me.cboL_UA_Topuom.Name = "cboL_UA_Topuom"
        Me.cboL_UA_Topuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboL_UA_Topuom.Size = New System.Drawing.Size(88, 21)
        Me.cboL_UA_Topuom.TabIndex = 152
        '
        'cboL_UA_Botuom
        '
        Me.cboL_UA_Botuom.BackColor = System.Drawing.SystemColors.Window
        Me.cboL_UA_Botuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboL_UA_Botuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboL_UA_Botuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboL_UA_Botuom.Location = New System.Drawing.Point(307, 96)
        Me.cboL_UA_Botuom.Name = "cboL_UA_Botuom"
        Me.cboL_UA_Botuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboL_UA_Botuom.Size = New System.Drawing.Size(88, 21)
        Me.cboL_UA_Botuom.TabIndex = 151
        '
        'txtMassMed
        '
        Me.txtMassMed.AcceptsReturn = True
        Me.txtMassMed.BackColor = System.Drawing.SystemColors.Window
        Me.txtMassMed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMassMed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMassMed.Location = New System.Drawing.Point(215, 217)
        Me.txtMassMed.MaxLength = 0
        Me.txtMassMed.Name = "txtMassMed"
        Me.txtMassMed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassMed.Size = New System.Drawing.Size(88, 20)
        Me.txtMassMed.TabIndex = 150
        '
        'cboMassMedUOM
        '
        Me.cboMassMedUOM.BackColor = System.Drawing.SystemColors.Window
        Me.cboMassMedUOM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboMassMedUOM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMassMedUOM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboMassMedUOM.Location = New System.Drawing.Point(307, 216)
        Me.cboMassMedUOM.Name = "cboMassMedUOM"
        Me.cboMassMedUOM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboMassMedUOM.Size = New System.Drawing.Size(88, 21)
        Me.cboMassMedUOM.TabIndex = 149
        '
        'lblflm
        '
        Me.lblflm.BackColor = System.Drawing.SystemColors.Control
        Me.lblflm.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblflm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblflm.Location = New System.Drawing.Point(8, 146)
        Me.lblflm.Name = "lblflm"
        Me.lblflm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblflm.Size = New System.Drawing.Size(193, 17)
        Me.lblflm.TabIndex = 180
        Me.lblflm.Text = "Medium flow rate:"
        '
        'lblTmed
        '
        Me.lblTmed.BackColor = System.Drawing.SystemColors.Control
        Me.lblTmed.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTmed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTmed.Location = New System.Drawing.Point(8, 122)
        Me.lblTmed.Name = "lblTmed"
        Me.lblTmed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTmed.Size = New System.Drawing.Size(165, 17)
        Me.lblTmed.TabIndex = 179
        Me.lblTmed.Text = "Medium temperature:"
        '
        'lbllamda
        '
        Me.lbllamda.BackColor = System.Drawing.SystemColors.Control
        Me.lbllamda.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbllamda.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbllamda.Location = New System.Drawing.Point(8, 169)
        Me.lbllamda.Name = "lbllamda"
        Me.lbllamda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbllamda.Size = New System.Drawing.Size(201, 21)
        Me.lbllamda.TabIndex = 178
        Me.lbllamda.Text = "Heat medium specific latent heat:"
        '
        'lblheatcp
        '
        Me.lblheatcp.BackColor = System.Drawing.SystemColors.Control
        Me.lblheatcp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblheatcp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblheatcp.Location = New System.Drawing.Point(8, 194)
        Me.lblheatcp.Name = "lblheatcp"
        Me.lblheatcp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblheatcp.Size = New System.Drawing.Size(177, 17)
        Me.lblheatcp.TabIndex = 177
        Me.lblheatcp.Text = "Medium heat capacity:"
        '
        'lblTmedin
        '
        Me.lblTmedin.BackColor = System.Drawing.SystemColors.Control
        Me.lblTmedin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTmedin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTmedin.Location = New System.Drawing.Point(8, 170)
        Me.lblTmedin.Name = "lblTmedin"
        Me.lblTmedin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTmedin.Size = New System.Drawing.Size(185, 17)
        Me.lblTmedin.TabIndex = 176
        Me.lblTmedin.Text = "Medium inlet temperature:"
        '
        'lblQr
        '
        Me.lblQr.BackColor = System.Drawing.SystemColors.Control
        Me.lblQr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblQr.Location = New System.Drawing.Point(8, 48)
        Me.lblQr.Name = "lblQr"
        Me.lblQr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblQr.Size = New System.Drawing.Size(97, 17)
        Me.lblQr.TabIndex = 175
        Me.lblQr.Text = "Specified duty:"
        '
        'lblhtopt
        '
        Me.lblhtopt.BackColor = System.Drawing.SystemColors.Control
        Me.lblhtopt.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblhtopt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblhtopt.Location = New System.Drawing.Point(8, 24)
        Me.lblhtopt.Name = "lblhtopt"
        Me.lblhtopt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblhtopt.Size = New System.Drawing.Size(93, 17)
        Me.lblhtopt.TabIndex = 174
        Me.lblhtopt.Text = "Heating option:"
        '
        'lblL_UA_Top
        '
        Me.lblL_UA_Top.BackColor = System.Drawing.SystemColors.Control
        Me.lblL_UA_Top.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL_UA_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL_UA_Top.Location = New System.Drawing.Point(8, 72)
        Me.lblL_UA_Top.Name = "lblL_UA_Top"
        Me.lblL_UA_Top.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL_UA_Top.Size = New System.Drawing.Size(201, 17)
        Me.lblL_UA_Top.TabIndex = 173
        Me.lblL_UA_Top.Text = "Heat transfer surface top level:"
        '
        'UaBottomLabel
        '
        Me.UaBottomLabel.BackColor = System.Drawing.SystemColors.Control
        Me.UaBottomLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.UaBottomLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UaBottomLabel.Location = New System.Drawing.Point(8, 96)
        Me.UaBottomLabel.Name = "lblL_UA_Bot"
        Me.UaBottomLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UaBottomLabel.Size = New System.Drawing.Size(209, 17)
        Me.UaBottomLabel.TabIndex = 172
        Me.UaBottomLabel.Text = "Heat transfer surface bottom level:"
        '
        'UaLabel
        '
        Me.UaLabel.BackColor = System.Drawing.SystemColors.Control
        Me.UaLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.UaLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UaLabel.Location = New System.Drawing.Point(8, 48)
        Me.UaLabel.Name = "lblUA"
        Me.UaLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UaLabel.Size = New System.Drawing.Size(209, 17)
        Me.UaLabel.TabIndex = 171
        Me.UaLabel.Text = "Overall heat tranfer coefficient * area: "
        '
        'lblMassMed
        '
        Me.lblMassMed.BackColor = System.Drawing.SystemColors.Control
        Me.lblMassMed.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMassMed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMassMed.Location = New System.Drawing.Point(8, 218)
        Me.lblMassMed.Name = "lblMassMed"
        Me.lblMassMed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMassMed.Size = New System.Drawing.Size(209, 21)
        Me.lblMassMed.TabIndex = 170
        Me.lblMassMed.Text = "Heat medium mass holdup:"
        '
        'txtlamda
        '
        Me.txtlamda.AcceptsReturn = True
        Me.txtlamda.BackColor = System.Drawing.SystemColors.Window
        Me.txtlamda.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtlamda.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtlamda.Location = New System.Drawing.Point(215, 168)
        Me.txtlamda.MaxLength = 0
        Me.txtlamda.Name = "txtlamda"
        Me.txtlamda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtlamda.Size = New System.Drawing.Size(88, 20)
        Me.txtlamda.TabIndex = 162
        '
        'txtQr
        '
        Me.txtQr.AcceptsReturn = True
        Me.txtQr.BackColor = System.Drawing.SystemColors.Window
        Me.txtQr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtQr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQr.Location = New System.Drawing.Point(215, 49)
        Me.txtQr.MaxLength = 0
        Me.txtQr.Name = "txtQr"
        Me.txtQr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtQr.Size = New System.Drawing.Size(88, 20)
        Me.txtQr.TabIndex = 168
        '
        'txtTmedin
        '
        Me.txtTmedin.AcceptsReturn = True
        Me.txtTmedin.BackColor = System.Drawing.SystemColors.Window
        Me.txtTmedin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTmedin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTmedin.Location = New System.Drawing.Point(215, 168)
        Me.txtTmedin.MaxLength = 0
        Me.txtTmedin.Name = "txtTmedin"
        Me.txtTmedin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTmedin.Size = New System.Drawing.Size(88, 20)
        Me.txtTmedin.TabIndex = 157
        '
        '_tabHeating_TabPage1
        '
        Me._tabHeating_TabPage1.Controls.Add(Me.Frmtvent)
        Me._tabHeating_TabPage1.Controls.Add(Me.Frmhtspec)
        Me._tabHeating_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._tabHeating_TabPage1.Name = "_tabHeating_TabPage1"
        Me._tabHeating_TabPage1.Size = New System.Drawing.Size(463, 303)
        Me._tabHeating_TabPage1.TabIndex = 1
        Me._tabHeating_TabPage1.Text = "Cooling"
        '
        'Frmtvent
        '
        Me.Frmtvent.BackColor = System.Drawing.SystemColors.Control
        Me.Frmtvent.Controls.Add(Me.cboTventuom)
        Me.Frmtvent.Controls.Add(Me.txtTvent)
        Me.Frmtvent.Controls.Add(Me.lbltvent)
        Me.Frmtvent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frmtvent.Location = New System.Drawing.Point(8, 213)
        Me.Frmtvent.Name = "Frmtvent"
        Me.Frmtvent.Padding = New System.Windows.Forms.Padding(0)
        Me.Frmtvent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frmtvent.Size = New System.Drawing.Size(439, 57)
        Me.Frmtvent.TabIndex = 228
        Me.Frmtvent.TabStop = False
        Me.Frmtvent.Text = "Emission Calculations:"
        '
        'cboTventuom
        '
        Me.cboTventuom.BackColor = System.Drawing.SystemColors.Window
        Me.cboTventuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTventuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTventuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTventuom.Location = New System.Drawing.Point(310, 24)
        Me.cboTventuom.Name = "cboTventuom"
        Me.cboTventuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTventuom.Size = New System.Drawing.Size(88, 21)
        Me.cboTventuom.TabIndex = 230
        '
        'txtTvent
        '
        Me.txtTvent.AcceptsReturn = True
        Me.txtTvent.BackColor = System.Drawing.SystemColors.Window
        Me.txtTvent.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTvent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTvent.Location = New System.Drawing.Point(215, 24)
        Me.txtTvent.MaxLength = 0
        Me.txtTvent.Name = "txtTvent"
        Me.txtTvent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTvent.Size = New System.Drawing.Size(89, 20)
        Me.txtTvent.TabIndex = 229
        '
        'lbltvent
        '
        Me.lbltvent.BackColor = System.Drawing.SystemColors.Control
        Me.lbltvent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbltvent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbltvent.Location = New System.Drawing.Point(8, 26)
        Me.lbltvent.Name = "lbltvent"
        Me.lbltvent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltvent.Size = New System.Drawing.Size(161, 19)
        Me.lbltvent.TabIndex = 231
        Me.lbltvent.Text = "Vent condenser temperature:"
        '
        'Frmhtspec
        '
        Me.Frmhtspec.BackColor = System.Drawing.SystemColors.Control
        Me.Frmhtspec.Controls.Add(Me.txttcool_in)
        Me.Frmhtspec.Controls.Add(Me.CpCoolTextBox)
        Me.Frmhtspec.Controls.Add(Me.FmCoolTextBox)
        Me.Frmhtspec.Controls.Add(Me.QCoolrTextBox)
        Me.Frmhtspec.Controls.Add(Me.cbotcool_inuom)
        Me.Frmhtspec.Controls.Add(Me.CpCoolUomComboBox)
        Me.Frmhtspec.Controls.Add(Me.FmCoolUomComboBox)
        Me.Frmhtspec.Controls.Add(Me.QCoolrUomComboBox)
        Me.Frmhtspec.Controls.Add(Me.txtTcool)
        Me.Frmhtspec.Controls.Add(Me.cbotcooluom)
        Me.Frmhtspec.Controls.Add(Me.txtuacool)
        Me.Frmhtspec.Controls.Add(Me.cbouacooluom)
        Me.Frmhtspec.Controls.Add(Me.cbocoolopt)
        Me.Frmhtspec.Controls.Add(Me.cboL_UACool_Topuom)
        Me.Frmhtspec.Controls.Add(Me.txtL_UACool_Top)
        Me.Frmhtspec.Controls.Add(Me.cboL_UACool_Botuom)
        Me.Frmhtspec.Controls.Add(Me.txtL_UACool_Bot)
        Me.Frmhtspec.Controls.Add(Me.lbltcool)
        Me.Frmhtspec.Controls.Add(Me.lbluacool)
        Me.Frmhtspec.Controls.Add(Me.lblfmcool)
        Me.Frmhtspec.Controls.Add(Me.CpCoolLabel)
        Me.Frmhtspec.Controls.Add(Me.lbltcool_in)
        Me.Frmhtspec.Controls.Add(Me.QCoolrLabel)
        Me.Frmhtspec.Controls.Add(Me.lblcoolopt)
        Me.Frmhtspec.Controls.Add(Me.lblL_UACool_Top)
        Me.Frmhtspec.Controls.Add(Me.lblL_UACool_Bot)
        Me.Frmhtspec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frmhtspec.Location = New System.Drawing.Point(8, 12)
        Me.Frmhtspec.Name = "Frmhtspec"
        Me.Frmhtspec.Padding = New System.Windows.Forms.Padding(0)
        Me.Frmhtspec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frmhtspec.Size = New System.Drawing.Size(456, 197)
        Me.Frmhtspec.TabIndex = 181
        Me.Frmhtspec.TabStop = False
        Me.Frmhtspec.Text = "Heat Transfer Settings : Cooling"
        '
        'txttcool_in
        '
        Me.txttcool_in.AcceptsReturn = True
        Me.txttcool_in.BackColor = System.Drawing.SystemColors.Window
        Me.txttcool_in.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txttcool_in.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txttcool_in.Location = New System.Drawing.Point(215, 168)
        Me.txttcool_in.MaxLength = 0
        Me.txttcool_in.Name = "txttcool_in"
        Me.txttcool_in.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txttcool_in.Size = New System.Drawing.Size(89, 20)
        Me.txttcool_in.TabIndex = 198
        '
        'CpCoolTextBox
        '
        Me.CpCoolTextBox.AcceptsReturn = True
        Me.CpCoolTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.CpCoolTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CpCoolTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CpCoolTextBox.Location = New System.Drawing.Point(215, 144)
        Me.CpCoolTextBox.MaxLength = 0
        Me.CpCoolTextBox.Name = "txtcpcool"
        Me.CpCoolTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CpCoolTextBox.Size = New System.Drawing.Size(89, 20)
        Me.CpCoolTextBox.TabIndex = 197
        '
        'FmCoolTextBox
        '
        Me.FmCoolTextBox.AcceptsReturn = True
        Me.FmCoolTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.FmCoolTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FmCoolTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FmCoolTextBox.Location = New System.Drawing.Point(215, 120)
        Me.FmCoolTextBox.MaxLength = 0
        Me.FmCoolTextBox.Name = "txtfmcool"
        Me.FmCoolTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FmCoolTextBox.Size = New System.Drawing.Size(89, 20)
        Me.FmCoolTextBox.TabIndex = 196
        '
        'QCoolrTextBox
        '
        Me.QCoolrTextBox.AcceptsReturn = True
        Me.QCoolrTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.QCoolrTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.QCoolrTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.QCoolrTextBox.Location = New System.Drawing.Point(215, 48)
        Me.QCoolrTextBox.MaxLength = 0
        Me.QCoolrTextBox.Name = "txtQcoolr"
        Me.QCoolrTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QCoolrTextBox.Size = New System.Drawing.Size(89, 20)
        Me.QCoolrTextBox.TabIndex = 195
        '
        'cbotcool_inuom
        '
        Me.cbotcool_inuom.BackColor = System.Drawing.SystemColors.Window
        Me.cbotcool_inuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbotcool_inuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbotcool_inuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbotcool_inuom.Location = New System.Drawing.Point(309, 168)
        Me.cbotcool_inuom.Name = "cbotcool_inuom"
        Me.cbotcool_inuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbotcool_inuom.Size = New System.Drawing.Size(86, 21)
        Me.cbotcool_inuom.TabIndex = 194
        '
        'CpCoolUomComboBox
        '
        Me.CpCoolUomComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.CpCoolUomComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.CpCoolUomComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CpCoolUomComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CpCoolUomComboBox.Location = New System.Drawing.Point(309, 144)
        Me.CpCoolUomComboBox.Name = "cbocpcooluom"
        Me.CpCoolUomComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CpCoolUomComboBox.Size = New System.Drawing.Size(86, 21)
        Me.CpCoolUomComboBox.TabIndex = 193
        '
        'FmCoolUomComboBox
        '
        Me.FmCoolUomComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.FmCoolUomComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.FmCoolUomComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FmCoolUomComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FmCoolUomComboBox.Location = New System.Drawing.Point(309, 120)
        Me.FmCoolUomComboBox.Name = "cbofmcooluom"
        Me.FmCoolUomComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FmCoolUomComboBox.Size = New System.Drawing.Size(86, 21)
        Me.FmCoolUomComboBox.TabIndex = 192
        '
        'QCoolrUomComboBox
        '
        Me.QCoolrUomComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.QCoolrUomComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.QCoolrUomComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QCoolrUomComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.QCoolrUomComboBox.Location = New System.Drawing.Point(309, 48)
        Me.QCoolrUomComboBox.Name = "cboQcoolruom"
        Me.QCoolrUomComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QCoolrUomComboBox.Size = New System.Drawing.Size(86, 21)
        Me.QCoolrUomComboBox.TabIndex = 191
        '
        'txtTcool
        '
        Me.txtTcool.AcceptsReturn = True
        Me.txtTcool.BackColor = System.Drawing.SystemColors.Window
        Me.txtTcool.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTcool.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTcool.Location = New System.Drawing.Point(215, 120)
        Me.txtTcool.MaxLength = 0
        Me.txtTcool.Name = "txtTcool"
        Me.txtTcool.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTcool.Size = New System.Drawing.Size(89, 20)
        Me.txtTcool.TabIndex = 190
        '
        'cbotcooluom
        '
        Me.cbotcooluom.BackColor = System.Drawing.SystemColors.Window
        Me.cbotcooluom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbotcooluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbotcooluom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbotcooluom.Location = New System.Drawing.Point(309, 120)
        Me.cbotcooluom.Name = "cbotcooluom"
        Me.cbotcooluom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbotcooluom.Size = New System.Drawing.Size(86, 21)
        Me.cbotcooluom.TabIndex = 189
        '
        'txtuacool
        '
        Me.txtuacool.AcceptsReturn = True
        Me.txtuacool.BackColor = System.Drawing.SystemColors.Window
        Me.txtuacool.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtuacool.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtuacool.Location = New System.Drawing.Point(215, 48)
        Me.txtuacool.MaxLength = 0
        Me.txtuacool.Name = "txtuacool"
        Me.txtuacool.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtuacool.Size = New System.Drawing.Size(89, 20)
        Me.txtuacool.TabIndex = 188
        '
        'cbouacooluom
        '
        Me.cbouacooluom.BackColor = System.Drawing.SystemColors.Window
        Me.cbouacooluom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbouacooluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbouacooluom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbouacooluom.Location = New System.Drawing.Point(309, 48)
        Me.cbouacooluom.Name = "cbouacooluom"
        Me.cbouacooluom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbouacooluom.Size = New System.Drawing.Size(86, 21)
        Me.cbouacooluom.TabIndex = 187
        '
        'cbocoolopt
        '
        Me.cbocoolopt.BackColor = System.Drawing.SystemColors.Window
        Me.cbocoolopt.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbocoolopt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbocoolopt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbocoolopt.Location = New System.Drawing.Point(215, 24)
        Me.cbocoolopt.Name = "cbocoolopt"
        Me.cbocoolopt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbocoolopt.Size = New System.Drawing.Size(180, 21)
        Me.cbocoolopt.TabIndex = 186
        '
        'cboL_UACool_Topuom
        '
        Me.cboL_UACool_Topuom.BackColor = System.Drawing.SystemColors.Window
        Me.cboL_UACool_Topuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboL_UACool_Topuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboL_UACool_Topuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboL_UACool_Topuom.Location = New System.Drawing.Point(309, 72)
        Me.cboL_UACool_Topuom.Name = "cboL_UACool_Topuom"
        Me.cboL_UACool_Topuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboL_UACool_Topuom.Size = New System.Drawing.Size(86, 21)
        Me.cboL_UACool_Topuom.TabIndex = 185
        '
        'txtL_UACool_Top
        '
        Me.txtL_UACool_Top.AcceptsReturn = True
        Me.txtL_UACool_Top.BackColor = System.Drawing.SystemColors.Window
        Me.txtL_UACool_Top.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL_UACool_Top.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL_UACool_Top.Location = New System.Drawing.Point(215, 72)
        Me.txtL_UACool_Top.MaxLength = 0
        Me.txtL_UACool_Top.Name = "txtL_UACool_Top"
        Me.txtL_UACool_Top.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL_UACool_Top.Size = New System.Drawing.Size(89, 20)
        Me.txtL_UACool_Top.TabIndex = 184
        '
        'cboL_UACool_Botuom
        '
        Me.cboL_UACool_Botuom.BackColor = System.Drawing.SystemColors.Window
        Me.cboL_UACool_Botuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboL_UACool_Botuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboL_UACool_Botuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboL_UACool_Botuom.Location = New System.Drawing.Point(309, 96)
        Me.cboL_UACool_Botuom.Name = "cboL_UACool_Botuom"
        Me.cboL_UACool_Botuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboL_UACool_Botuom.Size = New System.Drawing.Size(86, 21)
        Me.cboL_UACool_Botuom.TabIndex = 183
        '
        'txtL_UACool_Bot
        '
        Me.txtL_UACool_Bot.AcceptsReturn = True
        Me.txtL_UACool_Bot.BackColor = System.Drawing.SystemColors.Window
        Me.txtL_UACool_Bot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL_UACool_Bot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL_UACool_Bot.Location = New System.Drawing.Point(215, 96)
        Me.txtL_UACool_Bot.MaxLength = 0
        Me.txtL_UACool_Bot.Name = "txtL_UACool_Bot"
        Me.txtL_UACool_Bot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL_UACool_Bot.Size = New System.Drawing.Size(89, 20)
        Me.txtL_UACool_Bot.TabIndex = 182
        '
        'lbltcool
        '
        Me.lbltcool.BackColor = System.Drawing.SystemColors.Control
        Me.lbltcool.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbltcool.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbltcool.Location = New System.Drawing.Point(8, 120)
        Me.lbltcool.Name = "lbltcool"
        Me.lbltcool.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltcool.Size = New System.Drawing.Size(161, 17)
        Me.lbltcool.TabIndex = 207
        Me.lbltcool.Text = "Medium temperature:"
        '
        'lbluacool
        '
        Me.lbluacool.BackColor = System.Drawing.SystemColors.Control
        Me.lbluacool.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbluacool.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbluacool.Location = New System.Drawing.Point(8, 48)
        Me.lbluacool.Name = "lbluacool"
        Me.lbluacool.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbluacool.Size = New System.Drawing.Size(211, 17)
        Me.lbluacool.TabIndex = 206
        Me.lbluacool.Text = "Overall heat tranfer coefficient * area: "
        '
        'lblfmcool
        '
        Me.lblfmcool.BackColor = System.Drawing.SystemColors.Control
        Me.lblfmcool.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblfmcool.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblfmcool.Location = New System.Drawing.Point(8, 120)
        Me.lblfmcool.Name = "lblfmcool"
        Me.lblfmcool.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblfmcool.Size = New System.Drawing.Size(141, 17)
        Me.lblfmcool.TabIndex = 205
        Me.lblfmcool.Text = "Medium flow rate:"
        '
        'CpCoolLabel
        '
        Me.CpCoolLabel.BackColor = System.Drawing.SystemColors.Control
        Me.CpCoolLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CpCoolLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CpCoolLabel.Location = New System.Drawing.Point(8, 144)
        Me.CpCoolLabel.Name = "lblcpcool"
        Me.CpCoolLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CpCoolLabel.Size = New System.Drawing.Size(201, 17)
        Me.CpCoolLabel.TabIndex = 204
        Me.CpCoolLabel.Text = "Medium heat capacity:"
        '
        'lbltcool_in
        '
        Me.lbltcool_in.BackColor = System.Drawing.SystemColors.Control
        Me.lbltcool_in.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbltcool_in.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbltcool_in.Location = New System.Drawing.Point(8, 168)
        Me.lbltcool_in.Name = "lbltcool_in"
        Me.lbltcool_in.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltcool_in.Size = New System.Drawing.Size(201, 17)
        Me.lbltcool_in.TabIndex = 203
        Me.lbltcool_in.Text = "Medium inlet temperature:"
        '
        'QCoolrLabel
        '
        Me.QCoolrLabel.BackColor = System.Drawing.SystemColors.Control
        Me.QCoolrLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.QCoolrLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.QCoolrLabel.Location = New System.Drawing.Point(8, 48)
        Me.QCoolrLabel.Name = "lblQcoolr"
        Me.QCoolrLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QCoolrLabel.Size = New System.Drawing.Size(145, 17)
        Me.QCoolrLabel.TabIndex = 202
        Me.QCoolrLabel.Text = "Specified duty:"
        '
        'lblcoolopt
        '
        Me.lblcoolopt.BackColor = System.Drawing.SystemColors.Control
        Me.lblcoolopt.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcoolopt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblcoolopt.Location = New System.Drawing.Point(8, 24)
        Me.lblcoolopt.Name = "lblcoolopt"
        Me.lblcoolopt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcoolopt.Size = New System.Drawing.Size(141, 17)
        Me.lblcoolopt.TabIndex = 201
        Me.lblcoolopt.Text = "Cooling option:"
        '
        'lblL_UACool_Top
        '
        Me.lblL_UACool_Top.BackColor = System.Drawing.SystemColors.Control
        Me.lblL_UACool_Top.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL_UACool_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL_UACool_Top.Location = New System.Drawing.Point(8, 72)
        Me.lblL_UACool_Top.Name = "lblL_UACool_Top"
        Me.lblL_UACool_Top.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL_UACool_Top.Size = New System.Drawing.Size(201, 17)
        Me.lblL_UACool_Top.TabIndex = 200
        Me.lblL_UACool_Top.Text = "Heat transfer surface top level:"
        '
        'lblL_UACool_Bot
        '
        Me.lblL_UACool_Bot.BackColor = System.Drawing.SystemColors.Control
        Me.lblL_UACool_Bot.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL_UACool_Bot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL_UACool_Bot.Location = New System.Drawing.Point(8, 96)
        Me.lblL_UACool_Bot.Name = "lblL_UACool_Bot"
        Me.lblL_UACool_Bot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL_UACool_Bot.Size = New System.Drawing.Size(211, 17)
        Me.lblL_UACool_Bot.TabIndex = 199
        Me.lblL_UACool_Bot.Text = "Heat transfer surface bottom level:"
        '
        '_tabHeating_TabPage2
        '
        Me._tabHeating_TabPage2.Controls.Add(Me.EquipHeaterGroupBox)
        Me._tabHeating_TabPage2.Controls.Add(Me.frmEqhtset)
        Me._tabHeating_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._tabHeating_TabPage2.Name = "_tabHeating_TabPage2"
        Me._tabHeating_TabPage2.Size = New System.Drawing.Size(463, 303)
        Me._tabHeating_TabPage2.TabIndex = 2
        Me._tabHeating_TabPage2.Text = "Equipment"
        '
        'EquipHeaterGroupBox
        '
        Me.EquipHeaterGroupBox.BackColor = System.Drawing.SystemColors.Control
        Me.EquipHeaterGroupBox.Controls.Add(Me.chkenvht)
        Me.EquipHeaterGroupBox.Controls.Add(Me.cboEqpOpt)
        Me.EquipHeaterGroupBox.Controls.Add(Me.QCalComboBox)
        Me.EquipHeaterGroupBox.Controls.Add(Me.WetCheckBox)
        Me.EquipHeaterGroupBox.Controls.Add(Me.QCalLabel)
        Me.EquipHeaterGroupBox.Controls.Add(Me.LblEqpOpt)
        Me.EquipHeaterGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EquipHeaterGroupBox.Location = New System.Drawing.Point(8, 12)
        Me.EquipHeaterGroupBox.Name = "frmEqHtr"
        Me.EquipHeaterGroupBox.Padding = New System.Windows.Forms.Padding(0)
        Me.EquipHeaterGroupBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EquipHeaterGroupBox.Size = New System.Drawing.Size(439, 117)
        Me.EquipHeaterGroupBox.TabIndex = 208
        Me.EquipHeaterGroupBox.TabStop = False
        Me.EquipHeaterGroupBox.Text = "Parameter Settings"
        '
        'chkenvht
        '
        Me.chkenvht.BackColor = System.Drawing.SystemColors.Control
        Me.chkenvht.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkenvht.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkenvht.Location = New System.Drawing.Point(12, 71)
        Me.chkenvht.Name = "chkenvht"
        Me.chkenvht.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkenvht.Size = New System.Drawing.Size(230, 16)
        Me.chkenvht.TabIndex = 212
        Me.chkenvht.Text = "Model environmental heat transfer"
        Me.chkenvht.UseVisualStyleBackColor = False
        '
        'cboEqpOpt
        '
        Me.cboEqpOpt.BackColor = System.Drawing.SystemColors.Window
        Me.cboEqpOpt.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboEqpOpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEqpOpt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboEqpOpt.Location = New System.Drawing.Point(244, 19)
        Me.cboEqpOpt.Name = "cboEqpOpt"
        Me.cboEqpOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboEqpOpt.Size = New System.Drawing.Size(180, 21)
        Me.cboEqpOpt.TabIndex = 211
        '
        'QCalComboBox
        '
        Me.QCalComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.QCalComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.QCalComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QCalComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.QCalComboBox.Location = New System.Drawing.Point(244, 42)
        Me.QCalComboBox.Name = "cboqcal"
        Me.QCalComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QCalComboBox.Size = New System.Drawing.Size(180, 21)
        Me.QCalComboBox.TabIndex = 210
        '
        'WetCheckBox
        '
        Me.WetCheckBox.BackColor = System.Drawing.SystemColors.Control
        Me.WetCheckBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.WetCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.WetCheckBox.Location = New System.Drawing.Point(12, 92)
        Me.WetCheckBox.Name = "chkwetp"
        Me.WetCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WetCheckBox.Size = New System.Drawing.Size(230, 17)
        Me.WetCheckBox.TabIndex = 209
        Me.WetCheckBox.Text = "Consider wetted wall for heat transfer"
        Me.WetCheckBox.UseVisualStyleBackColor = False
        '
        'QCalLabel
        '
        Me.QCalLabel.BackColor = System.Drawing.SystemColors.Control
        Me.QCalLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.QCalLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.QCalLabel.Location = New System.Drawing.Point(12, 46)
        Me.QCalLabel.Name = "lblqcal"
        Me.QCalLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QCalLabel.Size = New System.Drawing.Size(149, 17)
        Me.QCalLabel.TabIndex = 214
        Me.QCalLabel.Text = "Internal  heat transfer option:"
        '
        'LblEqpOpt
        '
        Me.LblEqpOpt.BackColor = System.Drawing.SystemColors.Control
        Me.LblEqpOpt.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblEqpOpt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblEqpOpt.Location = New System.Drawing.Point(12, 22)
        Me.LblEqpOpt.Name = "LblEqpOpt"
        Me.LblEqpOpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblEqpOpt.Size = New System.Drawing.Size(171, 21)
        Me.LblEqpOpt.TabIndex = 213
        Me.LblEqpOpt.Text = "Equipment heat transfer option:"
        '
        'frmEqhtset
        '
        Me.frmEqhtset.BackColor = System.Drawing.SystemColors.Control
        Me.frmEqhtset.Controls.Add(Me.MWallTextBox)
        Me.frmEqhtset.Controls.Add(Me.cbomwalluom)
        Me.frmEqhtset.Controls.Add(Me.CpWallTextBox)
        Me.frmEqhtset.Controls.Add(Me.CpWallUomComboBox)
        Me.frmEqhtset.Controls.Add(Me.txtuamb)
        Me.frmEqhtset.Controls.Add(Me.cbouambuom)
        Me.frmEqhtset.Controls.Add(Me.lblmwall)
        Me.frmEqhtset.Controls.Add(Me.CpWallLabel)
        Me.frmEqhtset.Controls.Add(Me.lbluamb)
        Me.frmEqhtset.Controls.Add(Me.lblawall)
        Me.frmEqhtset.Controls.Add(Me.txtawall)
        Me.frmEqhtset.Controls.Add(Me.cboawalluom)
        Me.frmEqhtset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmEqhtset.Location = New System.Drawing.Point(8, 136)
        Me.frmEqhtset.Name = "frmEqhtset"
        Me.frmEqhtset.Padding = New System.Windows.Forms.Padding(0)
        Me.frmEqhtset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmEqhtset.Size = New System.Drawing.Size(439, 121)
        Me.frmEqhtset.TabIndex = 215
        Me.frmEqhtset.TabStop = False
        Me.frmEqhtset.Text = "Equipment Settings"
        '
        'txtawall
        '
        Me.txtawall.AcceptsReturn = True
        Me.txtawall.BackColor = System.Drawing.SystemColors.Window
        Me.txtawall.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtawall.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtawall.Location = New System.Drawing.Point(244, 96)
        Me.txtawall.MaxLength = 0
        Me.txtawall.Name = "txtawall"
        Me.txtawall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtawall.Size = New System.Drawing.Size(89, 20)
        Me.txtawall.TabIndex = 223
        '
        'cboawalluom
        '
        Me.cboawalluom.BackColor = System.Drawing.SystemColors.Window
        Me.cboawalluom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboawalluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboawalluom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboawalluom.Location = New System.Drawing.Point(339, 95)
        Me.cboawalluom.Name = "cboawalluom"
        Me.cboawalluom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboawalluom.Size = New System.Drawing.Size(85, 21)
        Me.cboawalluom.TabIndex = 222
        '
        'MWallTextBox
        '
        Me.MWallTextBox.AcceptsReturn = True
        Me.MWallTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.MWallTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MWallTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MWallTextBox.Location = New System.Drawing.Point(244, 23)
        Me.MWallTextBox.MaxLength = 0
        Me.MWallTextBox.Name = "txtmwall"
        Me.MWallTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MWallTextBox.Size = New System.Drawing.Size(89, 20)
        Me.MWallTextBox.TabIndex = 221
        '
        'cbomwalluom
        '
        Me.cbomwalluom.BackColor = System.Drawing.SystemColors.Window
        Me.cbomwalluom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbomwalluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbomwalluom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbomwalluom.Location = New System.Drawing.Point(339, 24)
        Me.cbomwalluom.Name = "cbomwalluom"
        Me.cbomwalluom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbomwalluom.Size = New System.Drawing.Size(85, 21)
        Me.cbomwalluom.TabIndex = 220
        '
        'CpWallTextBox
        '
        Me.CpWallTextBox.AcceptsReturn = True
        Me.CpWallTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.CpWallTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CpWallTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CpWallTextBox.Location = New System.Drawing.Point(244, 49)
        Me.CpWallTextBox.MaxLength = 0
        Me.CpWallTextBox.Name = "txtcpwall"
        Me.CpWallTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CpWallTextBox.Size = New System.Drawing.Size(89, 20)
        Me.CpWallTextBox.TabIndex = 219
        '
        'CpWallUomComboBox
        '
        Me.CpWallUomComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.CpWallUomComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.CpWallUomComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CpWallUomComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CpWallUomComboBox.Location = New System.Drawing.Point(339, 48)
        Me.CpWallUomComboBox.Name = "cbocpwalluom"
        Me.CpWallUomComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CpWallUomComboBox.Size = New System.Drawing.Size(85, 21)
        Me.CpWallUomComboBox.TabIndex = 218
        '
        'txtuamb
        '
        Me.txtuamb.AcceptsReturn = True
        Me.txtuamb.BackColor = System.Drawing.SystemColors.Window
        Me.txtuamb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtuamb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtuamb.Location = New System.Drawing.Point(244, 72)
        Me.txtuamb.MaxLength = 0
        Me.txtuamb.Name = "txtuamb"
        Me.txtuamb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtuamb.Size = New System.Drawing.Size(89, 20)
        Me.txtuamb.TabIndex = 217
        '
        'cbouambuom
        '
        Me.cbouambuom.BackColor = System.Drawing.SystemColors.Window
        Me.cbouambuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbouambuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbouambuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbouambuom.Location = New System.Drawing.Point(339, 71)
        Me.cbouambuom.Name = "cbouambuom"
        Me.cbouambuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbouambuom.Size = New System.Drawing.Size(85, 21)
        Me.cbouambuom.TabIndex = 216
        '
        'lblawall
        '
        Me.lblawall.BackColor = System.Drawing.SystemColors.Control
        Me.lblawall.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblawall.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblawall.Location = New System.Drawing.Point(12, 100)
        Me.lblawall.Name = "lblawall"
        Me.lblawall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblawall.Size = New System.Drawing.Size(185, 17)
        Me.lblawall.TabIndex = 227
        Me.lblawall.Text = "Heat transfer area of vessel:"
        '
        'lblmwall
        '
        Me.lblmwall.BackColor = System.Drawing.SystemColors.Control
        Me.lblmwall.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblmwall.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblmwall.Location = New System.Drawing.Point(12, 29)
        Me.lblmwall.Name = "lblmwall"
        Me.lblmwall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblmwall.Size = New System.Drawing.Size(133, 17)
        Me.lblmwall.TabIndex = 226
        Me.lblmwall.Text = "Mass of vessel:"
        '
        'CpWallLabel
        '
        Me.CpWallLabel.BackColor = System.Drawing.SystemColors.Control
        Me.CpWallLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CpWallLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CpWallLabel.Location = New System.Drawing.Point(12, 53)
        Me.CpWallLabel.Name = "lblcpwall"
        Me.CpWallLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CpWallLabel.Size = New System.Drawing.Size(185, 17)
        Me.CpWallLabel.TabIndex = 225
        Me.CpWallLabel.Text = "Vessel heat capacity:"
        '
        'lbluamb
        '
        Me.lbluamb.BackColor = System.Drawing.SystemColors.Control
        Me.lbluamb.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbluamb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbluamb.Location = New System.Drawing.Point(12, 76)
        Me.lbluamb.Name = "lbluamb"
        Me.lbluamb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbluamb.Size = New System.Drawing.Size(230, 17)
        Me.lbluamb.TabIndex = 224
        Me.lbluamb.Text = "Heat transfer coefficient to environment:"
        '
        '_tabHeating_TabPage3
        '
        Me._tabHeating_TabPage3.Controls.Add(Me.QsetGroup)
        Me._tabHeating_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._tabHeating_TabPage3.Name = "_tabHeating_TabPage3"
        Me._tabHeating_TabPage3.Size = New System.Drawing.Size(463, 303)
        Me._tabHeating_TabPage3.TabIndex = 3
        Me._tabHeating_TabPage3.Text = "Internals"
        '
        'QsetGroup
        '
        Me.QsetGroup.BackColor = System.Drawing.SystemColors.Control
        Me.QsetGroup.Controls.Add(Me.cbouintuom)
        Me.QsetGroup.Controls.Add(Me.txtuint)
        Me.QsetGroup.Controls.Add(Me.cbocpintuom)
        Me.QsetGroup.Controls.Add(Me.txtcpint)
        Me.QsetGroup.Controls.Add(Me.cbomintuom)
        Me.QsetGroup.Controls.Add(Me.txtmint)
        Me.QsetGroup.Controls.Add(Me.cboaintuom)
        Me.QsetGroup.Controls.Add(Me.txtaint)
        Me.QsetGroup.Controls.Add(Me.cboulwalluom)
        Me.QsetGroup.Controls.Add(Me.txtulwall)
        Me.QsetGroup.Controls.Add(Me.cbouvwalluom)
        Me.QsetGroup.Controls.Add(Me.txtuvwall)
        Me.QsetGroup.Controls.Add(Me.cbouwalluom)
        Me.QsetGroup.Controls.Add(Me.txtuwall)
        Me.QsetGroup.Controls.Add(Me.lbluint)
        Me.QsetGroup.Controls.Add(Me.lblcpint)
        Me.QsetGroup.Controls.Add(Me.lblmint)
        Me.QsetGroup.Controls.Add(Me.lblaint)
        Me.QsetGroup.Controls.Add(Me.lblulwall)
        Me.QsetGroup.Controls.Add(Me.lbluvwall)
        Me.QsetGroup.Controls.Add(Me.lbluwall)
        Me.QsetGroup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.QsetGroup.Location = New System.Drawing.Point(3, 18)
        Me.QsetGroup.Name = "Frmqset"
        Me.QsetGroup.Padding = New System.Windows.Forms.Padding(0)
        Me.QsetGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QsetGroup.Size = New System.Drawing.Size(439, 199)
        Me.QsetGroup.TabIndex = 126
        Me.QsetGroup.TabStop = False
        Me.QsetGroup.Text = "Internal Settings"
        '
        'cbouintuom
        '
        Me.cbouintuom.BackColor = System.Drawing.SystemColors.Window
        Me.cbouintuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbouintuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbouintuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbouintuom.Location = New System.Drawing.Point(324, 92)
        Me.cbouintuom.Name = "cbouintuom"
        Me.cbouintuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbouintuom.Size = New System.Drawing.Size(88, 21)
        Me.cbouintuom.TabIndex = 140
        '
        'txtuint
        '
        Me.txtuint.AcceptsReturn = True
        Me.txtuint.BackColor = System.Drawing.SystemColors.Window
        Me.txtuint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtuint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtuint.Location = New System.Drawing.Point(227, 92)
        Me.txtuint.MaxLength = 0
        Me.txtuint.Name = "txtuint"
        Me.txtuint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtuint.Size = New System.Drawing.Size(89, 20)
        Me.txtuint.TabIndex = 139
        '
        'cbocpintuom
        '
        Me.cbocpintuom.BackColor = System.Drawing.SystemColors.Window
        Me.cbocpintuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbocpintuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbocpintuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbocpintuom.Location = New System.Drawing.Point(324, 68)
        Me.cbocpintuom.Name = "cbocpintuom"
        Me.cbocpintuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbocpintuom.Size = New System.Drawing.Size(88, 21)
        Me.cbocpintuom.TabIndex = 138
        '
        'txtcpint
        '
        Me.txtcpint.AcceptsReturn = True
        Me.txtcpint.BackColor = System.Drawing.SystemColors.Window
        Me.txtcpint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtcpint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtcpint.Location = New System.Drawing.Point(227, 68)
        Me.txtcpint.MaxLength = 0
        Me.txtcpint.Name = "txtcpint"
        Me.txtcpint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcpint.Size = New System.Drawing.Size(89, 20)
        Me.txtcpint.TabIndex = 137
        '
        'cbomintuom
        '
        Me.cbomintuom.BackColor = System.Drawing.SystemColors.Window
        Me.cbomintuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbomintuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbomintuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbomintuom.Location = New System.Drawing.Point(324, 44)
        Me.cbomintuom.Name = "cbomintuom"
        Me.cbomintuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbomintuom.Size = New System.Drawing.Size(88, 21)
        Me.cbomintuom.TabIndex = 136
        '
        'txtmint
        '
        Me.txtmint.AcceptsReturn = True
        Me.txtmint.BackColor = System.Drawing.SystemColors.Window
        Me.txtmint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtmint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtmint.Location = New System.Drawing.Point(227, 44)
        Me.txtmint.MaxLength = 0
        Me.txtmint.Name = "txtmint"
        Me.txtmint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtmint.Size = New System.Drawing.Size(89, 20)
        Me.txtmint.TabIndex = 135
        '
        'cboaintuom
        '
        Me.cboaintuom.BackColor = System.Drawing.SystemColors.Window
        Me.cboaintuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboaintuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboaintuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboaintuom.Location = New System.Drawing.Point(324, 20)
        Me.cboaintuom.Name = "cboaintuom"
        Me.cboaintuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboaintuom.Size = New System.Drawing.Size(88, 21)
        Me.cboaintuom.TabIndex = 134
        '
        'txtaint
        '
        Me.txtaint.AcceptsReturn = True
        Me.txtaint.BackColor = System.Drawing.SystemColors.Window
        Me.txtaint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtaint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtaint.Location = New System.Drawing.Point(227, 20)
        Me.txtaint.MaxLength = 0
        Me.txtaint.Name = "txtaint"
        Me.txtaint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtaint.Size = New System.Drawing.Size(89, 20)
        Me.txtaint.TabIndex = 133
        '
        'cboulwalluom
        '
        Me.cboulwalluom.BackColor = System.Drawing.SystemColors.Window
        Me.cboulwalluom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboulwalluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboulwalluom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboulwalluom.Location = New System.Drawing.Point(324, 164)
        Me.cboulwalluom.Name = "cboulwalluom"
        Me.cboulwalluom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboulwalluom.Size = New System.Drawing.Size(88, 21)
        Me.cboulwalluom.TabIndex = 132
        '
        'txtulwall
        '
        Me.txtulwall.AcceptsReturn = True
        Me.txtulwall.BackColor = System.Drawing.SystemColors.Window
        Me.txtulwall.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtulwall.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtulwall.Location = New System.Drawing.Point(227, 164)
        Me.txtulwall.MaxLength = 0
        Me.txtulwall.Name = "txtulwall"
        Me.txtulwall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtulwall.Size = New System.Drawing.Size(89, 20)
        Me.txtulwall.TabIndex = 131
        '
        'cbouvwalluom
        '
        Me.cbouvwalluom.BackColor = System.Drawing.SystemColors.Window
        Me.cbouvwalluom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbouvwalluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbouvwalluom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbouvwalluom.Location = New System.Drawing.Point(324, 140)
        Me.cbouvwalluom.Name = "cbouvwalluom"
        Me.cbouvwalluom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbouvwalluom.Size = New System.Drawing.Size(88, 21)
        Me.cbouvwalluom.TabIndex = 130
        '
        'txtuvwall
        '
        Me.txtuvwall.AcceptsReturn = True
        Me.txtuvwall.BackColor = System.Drawing.SystemColors.Window
        Me.txtuvwall.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtuvwall.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtuvwall.Location = New System.Drawing.Point(227, 140)
        Me.txtuvwall.MaxLength = 0
        Me.txtuvwall.Name = "txtuvwall"
        Me.txtuvwall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtuvwall.Size = New System.Drawing.Size(89, 20)
        Me.txtuvwall.TabIndex = 129
        '
        'cbouwalluom
        '
        Me.cbouwalluom.BackColor = System.Drawing.SystemColors.Window
        Me.cbouwalluom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbouwalluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbouwalluom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbouwalluom.Location = New System.Drawing.Point(324, 116)
        Me.cbouwalluom.Name = "cbouwalluom"
        Me.cbouwalluom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbouwalluom.Size = New System.Drawing.Size(88, 21)
        Me.cbouwalluom.TabIndex = 128
        '
        'txtuwall
        '
        Me.txtuwall.AcceptsReturn = True
        Me.txtuwall.BackColor = System.Drawing.SystemColors.Window
        Me.txtuwall.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtuwall.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtuwall.Location = New System.Drawing.Point(227, 116)
        Me.txtuwall.MaxLength = 0
        Me.txtuwall.Name = "txtuwall"
        Me.txtuwall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtuwall.Size = New System.Drawing.Size(89, 20)
        Me.txtuwall.TabIndex = 127
        '
        'lbluint
        '
        Me.lbluint.BackColor = System.Drawing.SystemColors.Control
        Me.lbluint.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbluint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbluint.Location = New System.Drawing.Point(12, 96)
        Me.lbluint.Name = "lbluint"
        Me.lbluint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbluint.Size = New System.Drawing.Size(217, 17)
        Me.lbluint.TabIndex = 147
        Me.lbluint.Text = "Heat transfer coefficient of internals:"
        '
        'lblcpint
        '
        Me.lblcpint.BackColor = System.Drawing.SystemColors.Control
        Me.lblcpint.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcpint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblcpint.Location = New System.Drawing.Point(12, 72)
        Me.lblcpint.Name = "lblcpint"
        Me.lblcpint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcpint.Size = New System.Drawing.Size(209, 17)
        Me.lblcpint.TabIndex = 146
        Me.lblcpint.Text = "Heat capacity of internals:"
        '
        'lblmint
        '
        Me.lblmint.BackColor = System.Drawing.SystemColors.Control
        Me.lblmint.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblmint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblmint.Location = New System.Drawing.Point(12, 48)
        Me.lblmint.Name = "lblmint"
        Me.lblmint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblmint.Size = New System.Drawing.Size(199, 17)
        Me.lblmint.TabIndex = 145
        Me.lblmint.Text = "Mass of internals:"
        '
        'lblaint
        '
        Me.lblaint.BackColor = System.Drawing.SystemColors.Control
        Me.lblaint.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblaint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblaint.Location = New System.Drawing.Point(12, 24)
        Me.lblaint.Name = "lblaint"
        Me.lblaint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblaint.Size = New System.Drawing.Size(217, 17)
        Me.lblaint.TabIndex = 144
        Me.lblaint.Text = "Heat transfer area of internals:"
        '
        'lblulwall
        '
        Me.lblulwall.BackColor = System.Drawing.SystemColors.Control
        Me.lblulwall.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblulwall.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblulwall.Location = New System.Drawing.Point(12, 168)
        Me.lblulwall.Name = "lblulwall"
        Me.lblulwall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblulwall.Size = New System.Drawing.Size(209, 17)
        Me.lblulwall.TabIndex = 143
        Me.lblulwall.Text = "Liquid heat transfer coefficient:"
        '
        'lbluvwall
        '
        Me.lbluvwall.BackColor = System.Drawing.SystemColors.Control
        Me.lbluvwall.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbluvwall.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbluvwall.Location = New System.Drawing.Point(12, 144)
        Me.lbluvwall.Name = "lbluvwall"
        Me.lbluvwall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbluvwall.Size = New System.Drawing.Size(217, 17)
        Me.lbluvwall.TabIndex = 142
        Me.lbluvwall.Text = "Vapor heat transfer coefficient: "
        '
        'lbluwall
        '
        Me.lbluwall.BackColor = System.Drawing.SystemColors.Control
        Me.lbluwall.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbluwall.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbluwall.Location = New System.Drawing.Point(12, 120)
        Me.lbluwall.Name = "lbluwall"
        Me.lbluwall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbluwall.Size = New System.Drawing.Size(230, 17)
        Me.lbluwall.TabIndex = 141
        Me.lbluwall.Text = "Heat transfer coefficient of vessel:"
        '
        '_SSTabrcstrconfig_TabPage4
        '
        Me._SSTabrcstrconfig_TabPage4.Controls.Add(Me.FrmInert)
        Me._SSTabrcstrconfig_TabPage4.Controls.Add(Me.Frmpsoec)
        Me._SSTabrcstrconfig_TabPage4.Controls.Add(Me.frmSpecStat)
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
        Me.FrmInert.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrmInert.Location = New System.Drawing.Point(8, 12)
        Me.FrmInert.Name = "FrmInert"
        Me.FrmInert.Padding = New System.Windows.Forms.Padding(0)
        Me.FrmInert.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrmInert.Size = New System.Drawing.Size(234, 49)
        Me.FrmInert.TabIndex = 64
        Me.FrmInert.TabStop = False
        Me.FrmInert.Text = "Pad Component"
        '
        'cboInert
        '
        Me.cboInert.BackColor = System.Drawing.SystemColors.Window
        Me.cboInert.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboInert.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInert.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboInert.Location = New System.Drawing.Point(12, 18)
        Me.cboInert.Name = "cboInert"
        Me.cboInert.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboInert.Size = New System.Drawing.Size(158, 21)
        Me.cboInert.TabIndex = 65
        '
        'Frmpsoec
        '
        Me.Frmpsoec.BackColor = System.Drawing.SystemColors.Control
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
        Me.Frmpsoec.Controls.Add(Me.VolumeSpecCheck)
        Me.Frmpsoec.Controls.Add(Me.chkadspec)
        Me.Frmpsoec.Controls.Add(Me.txtad)
        Me.Frmpsoec.Controls.Add(Me.cbotmolesuom)
        Me.Frmpsoec.Controls.Add(Me.txttmoles)
        Me.Frmpsoec.Controls.Add(Me.chktmoles)
        Me.Frmpsoec.Controls.Add(Me.frmInitialComposition)
        Me.Frmpsoec.Controls.Add(Me.lblpress)
        Me.Frmpsoec.Controls.Add(Me.lbltemp)
        Me.Frmpsoec.Controls.Add(Me.lbltmass)
        Me.Frmpsoec.Controls.Add(Me.lblvoll)
        Me.Frmpsoec.Controls.Add(Me.lblad)
        Me.Frmpsoec.Controls.Add(Me.lbltmoles)
        Me.Frmpsoec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frmpsoec.Location = New System.Drawing.Point(8, 68)
        Me.Frmpsoec.Name = "Frmpsoec"
        Me.Frmpsoec.Padding = New System.Windows.Forms.Padding(0)
        Me.Frmpsoec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frmpsoec.Size = New System.Drawing.Size(473, 305)
        Me.Frmpsoec.TabIndex = 32
        Me.Frmpsoec.TabStop = False
        Me.Frmpsoec.Text = "Initial Conditions"
        '
        'Chkpspec
        '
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
        '
        'cbopressuom
        '
        Me.cbopressuom.BackColor = System.Drawing.SystemColors.Window
        Me.cbopressuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbopressuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbopressuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbopressuom.Location = New System.Drawing.Point(366, 12)
        Me.cbopressuom.Name = "cbopressuom"
        Me.cbopressuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbopressuom.Size = New System.Drawing.Size(72, 21)
        Me.cbopressuom.TabIndex = 56
        '
        'txtpress
        '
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
        '
        'Chktspec
        '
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
        '
        'txttemp
        '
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
        '
        'cbotempuom
        '
        Me.cbotempuom.BackColor = System.Drawing.SystemColors.Window
        Me.cbotempuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbotempuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbotempuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbotempuom.Location = New System.Drawing.Point(366, 36)
        Me.cbotempuom.Name = "cbotempuom"
        Me.cbotempuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbotempuom.Size = New System.Drawing.Size(72, 21)
        Me.cbotempuom.TabIndex = 52
        '
        'Chktmass
        '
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
        '
        'txttmass
        '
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
        '
        'cbotmassuom
        '
        Me.cbotmassuom.BackColor = System.Drawing.SystemColors.Window
        Me.cbotmassuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbotmassuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbotmassuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbotmassuom.Location = New System.Drawing.Point(366, 60)
        Me.cbotmassuom.Name = "cbotmassuom"
        Me.cbotmassuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbotmassuom.Size = New System.Drawing.Size(72, 21)
        Me.cbotmassuom.TabIndex = 49
        '
        'cbovolluom
        '
        Me.cbovolluom.BackColor = System.Drawing.SystemColors.Window
        Me.cbovolluom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbovolluom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbovolluom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbovolluom.Location = New System.Drawing.Point(366, 108)
        Me.cbovolluom.Name = "cbovolluom"
        Me.cbovolluom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbovolluom.Size = New System.Drawing.Size(72, 21)
        Me.cbovolluom.TabIndex = 48
        '
        'txtvoll
        '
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
        '
        'VolumeSpecCheck
        '
        Me.VolumeSpecCheck.BackColor = System.Drawing.SystemColors.Control
        Me.VolumeSpecCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.VolumeSpecCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VolumeSpecCheck.Location = New System.Drawing.Point(12, 112)
        Me.VolumeSpecCheck.Name = "Chkvlspec"
        Me.VolumeSpecCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VolumeSpecCheck.Size = New System.Drawing.Size(215, 17)
        Me.VolumeSpecCheck.TabIndex = 46
        Me.VolumeSpecCheck.Text = "Specify initial liquid volume"
        Me.VolumeSpecCheck.UseVisualStyleBackColor = False
        '
        'chkadspec
        '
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
        '
        'txtad
        '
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
        '
        'cbotmolesuom
        '
        Me.cbotmolesuom.BackColor = System.Drawing.SystemColors.Window
        Me.cbotmolesuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbotmolesuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbotmolesuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbotmolesuom.Location = New System.Drawing.Point(366, 84)
        Me.cbotmolesuom.Name = "cbotmolesuom"
        Me.cbotmolesuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbotmolesuom.Size = New System.Drawing.Size(72, 21)
        Me.cbotmolesuom.TabIndex = 43
        '
        'txttmoles
        '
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
        '
        'chktmoles
        '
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
        '
        'frmInitialComposition
        '
        Me.frmInitialComposition.BackColor = System.Drawing.SystemColors.Control
        Me.frmInitialComposition.Controls.Add(Me.UltraGrid1)
        Me.frmInitialComposition.Controls.Add(Me.cmdNormalize)
        Me.frmInitialComposition.Controls.Add(Me._cboinitbasis_2)
        Me.frmInitialComposition.Controls.Add(Me._cboinitbasis_0)
        Me.frmInitialComposition.Controls.Add(Me.cbocompuom)
        Me.frmInitialComposition.Controls.Add(Me._cboinitbasis_1)
        Me.frmInitialComposition.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmInitialComposition.Location = New System.Drawing.Point(8, 161)
        Me.frmInitialComposition.Name = "frmInitialComposition"
        Me.frmInitialComposition.Padding = New System.Windows.Forms.Padding(0)
        Me.frmInitialComposition.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmInitialComposition.Size = New System.Drawing.Size(457, 140)
        Me.frmInitialComposition.TabIndex = 33
        Me.frmInitialComposition.TabStop = False
        Me.frmInitialComposition.Text = "Initial Composition"
        '
        'UltraGrid1
        '
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid1.DisplayLayout.Appearance = Appearance1
        Me.UltraGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Me.UltraGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4.BackColor2 = System.Drawing.SystemColors.Control
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
        Me.UltraGrid1.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid1.DisplayLayout.Override.ActiveCellAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.SystemColors.Highlight
        Appearance6.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid1.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid1.DisplayLayout.Override.CellAppearance = Appearance8
        Me.UltraGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid1.DisplayLayout.Override.CellPadding = 0
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.GroupByRowAppearance = Appearance9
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
        Me.UltraGrid1.Location = New System.Drawing.Point(114, 20)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(243, 93)
        Me.UltraGrid1.TabIndex = 41
        Me.UltraGrid1.Text = "UltraGrid1"
        '
        'cmdNormalize
        '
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
        '
        '_cboinitbasis_2
        '
        Me._cboinitbasis_2.BackColor = System.Drawing.SystemColors.Window
        Me._cboinitbasis_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboinitbasis_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboinitbasis_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboinitbasis_2.Location = New System.Drawing.Point(8, 20)
        Me._cboinitbasis_2.Name = "_cboinitbasis_2"
        Me._cboinitbasis_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboinitbasis_2.Size = New System.Drawing.Size(85, 21)
        Me._cboinitbasis_2.TabIndex = 39
        '
        '_cboinitbasis_0
        '
        Me._cboinitbasis_0.BackColor = System.Drawing.SystemColors.Window
        Me._cboinitbasis_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboinitbasis_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboinitbasis_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboinitbasis_0.Location = New System.Drawing.Point(8, 44)
        Me._cboinitbasis_0.Name = "_cboinitbasis_0"
        Me._cboinitbasis_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboinitbasis_0.Size = New System.Drawing.Size(85, 21)
        Me._cboinitbasis_0.TabIndex = 38
        '
        'cbocompuom
        '
        Me.cbocompuom.BackColor = System.Drawing.SystemColors.Window
        Me.cbocompuom.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbocompuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbocompuom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbocompuom.Location = New System.Drawing.Point(8, 92)
        Me.cbocompuom.Name = "cbocompuom"
        Me.cbocompuom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbocompuom.Size = New System.Drawing.Size(85, 21)
        Me.cbocompuom.TabIndex = 37
        '
        '_cboinitbasis_1
        '
        Me._cboinitbasis_1.BackColor = System.Drawing.SystemColors.Window
        Me._cboinitbasis_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboinitbasis_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboinitbasis_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboinitbasis_1.Location = New System.Drawing.Point(8, 68)
        Me._cboinitbasis_1.Name = "_cboinitbasis_1"
        Me._cboinitbasis_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboinitbasis_1.Size = New System.Drawing.Size(85, 21)
        Me._cboinitbasis_1.TabIndex = 36
        '
        'lblpress
        '
        Me.lblpress.BackColor = System.Drawing.SystemColors.Control
        Me.lblpress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblpress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblpress.Location = New System.Drawing.Point(237, 16)
        Me.lblpress.Name = "lblpress"
        Me.lblpress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblpress.Size = New System.Drawing.Size(40, 17)
        Me.lblpress.TabIndex = 63
        Me.lblpress.Text = "Value:"
        '
        'lbltemp
        '
        Me.lbltemp.BackColor = System.Drawing.SystemColors.Control
        Me.lbltemp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbltemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbltemp.Location = New System.Drawing.Point(237, 40)
        Me.lbltemp.Name = "lbltemp"
        Me.lbltemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltemp.Size = New System.Drawing.Size(40, 17)
        Me.lbltemp.TabIndex = 62
        Me.lbltemp.Text = "Value:"
        '
        'lbltmass
        '
        Me.lbltmass.BackColor = System.Drawing.SystemColors.Control
        Me.lbltmass.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbltmass.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbltmass.Location = New System.Drawing.Point(237, 64)
        Me.lbltmass.Name = "lbltmass"
        Me.lbltmass.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltmass.Size = New System.Drawing.Size(40, 17)
        Me.lbltmass.TabIndex = 61
        Me.lbltmass.Text = "Value:"
        '
        'lblvoll
        '
        Me.lblvoll.BackColor = System.Drawing.SystemColors.Control
        Me.lblvoll.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblvoll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblvoll.Location = New System.Drawing.Point(237, 112)
        Me.lblvoll.Name = "lblvoll"
        Me.lblvoll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblvoll.Size = New System.Drawing.Size(40, 17)
        Me.lblvoll.TabIndex = 60
        Me.lblvoll.Text = "Value:"
        '
        'lblad
        '
        Me.lblad.BackColor = System.Drawing.SystemColors.Control
        Me.lblad.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblad.Location = New System.Drawing.Point(237, 137)
        Me.lblad.Name = "lblad"
        Me.lblad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblad.Size = New System.Drawing.Size(40, 17)
        Me.lblad.TabIndex = 59
        Me.lblad.Text = "Value:"
        '
        'lbltmoles
        '
        Me.lbltmoles.BackColor = System.Drawing.SystemColors.Control
        Me.lbltmoles.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbltmoles.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbltmoles.Location = New System.Drawing.Point(237, 88)
        Me.lbltmoles.Name = "lbltmoles"
        Me.lbltmoles.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltmoles.Size = New System.Drawing.Size(40, 17)
        Me.lbltmoles.TabIndex = 58
        Me.lbltmoles.Text = "Value:"
        '
        'frmSpecStat
        '
        Me.frmSpecStat.BackColor = System.Drawing.SystemColors.Control
        Me.frmSpecStat.Controls.Add(Me.lblDOF)
        Me.frmSpecStat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSpecStat.Location = New System.Drawing.Point(248, 12)
        Me.frmSpecStat.Name = "frmSpecStat"
        Me.frmSpecStat.Padding = New System.Windows.Forms.Padding(0)
        Me.frmSpecStat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSpecStat.Size = New System.Drawing.Size(233, 49)
        Me.frmSpecStat.TabIndex = 4
        Me.frmSpecStat.TabStop = False
        Me.frmSpecStat.Text = "Simulation Spec. Status"
        '
        'lblDOF
        '
        Me.lblDOF.BackColor = System.Drawing.SystemColors.Control
        Me.lblDOF.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDOF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDOF.Location = New System.Drawing.Point(8, 20)
        Me.lblDOF.Name = "lblDOF"
        Me.lblDOF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDOF.Size = New System.Drawing.Size(117, 21)
        Me.lblDOF.TabIndex = 5
        Me.lblDOF.Text = "OK"
        '
        '_SSTabrcstrconfig_TabPage5
        '
        Me._SSTabrcstrconfig_TabPage5.Controls.Add(Me.frmreacobj)
        Me._SSTabrcstrconfig_TabPage5.Controls.Add(Me.chkRcstrswt)
        Me._SSTabrcstrconfig_TabPage5.Controls.Add(Me.frmAct)
        Me._SSTabrcstrconfig_TabPage5.Controls.Add(Me.cmdNewRxn)
        Me._SSTabrcstrconfig_TabPage5.Controls.Add(Me.cmdEditRxn)
        Me._SSTabrcstrconfig_TabPage5.Location = New System.Drawing.Point(4, 22)
        Me._SSTabrcstrconfig_TabPage5.Name = "_SSTabrcstrconfig_TabPage5"
        Me._SSTabrcstrconfig_TabPage5.Size = New System.Drawing.Size(497, 386)
        Me._SSTabrcstrconfig_TabPage5.TabIndex = 5
        Me._SSTabrcstrconfig_TabPage5.Text = "Reactions"
        '
        'frmreacobj
        '
        Me.frmreacobj.BackColor = System.Drawing.SystemColors.Control
        Me.frmreacobj.Controls.Add(Me.txtusrids)
        Me.frmreacobj.Controls.Add(Me.Frame2)
        Me.frmreacobj.Controls.Add(Me.Frame3)
        Me.frmreacobj.Controls.Add(Me.cmdUnsel)
        Me.frmreacobj.Controls.Add(Me.cmdSelAll)
        Me.frmreacobj.Controls.Add(Me.cmdUnselAll)
        Me.frmreacobj.Controls.Add(Me.cmdSel)
        Me.frmreacobj.Controls.Add(Me.cmdEditUReactions)
        Me.frmreacobj.Controls.Add(Me.lblusrids)
        Me.frmreacobj.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmreacobj.Location = New System.Drawing.Point(10, 36)
        Me.frmreacobj.Name = "frmreacobj"
        Me.frmreacobj.Padding = New System.Windows.Forms.Padding(0)
        Me.frmreacobj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmreacobj.Size = New System.Drawing.Size(472, 153)
        Me.frmreacobj.TabIndex = 17
        Me.frmreacobj.TabStop = False
        Me.frmreacobj.Text = "Reaction types"
        '
        'txtusrids
        '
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
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.List1)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(8, 16)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(147, 94)
        Me.Frame2.TabIndex = 25
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Available reaction sets"
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.SystemColors.Window
        Me.List1.Cursor = System.Windows.Forms.Cursors.Default
        Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List1.Location = New System.Drawing.Point(8, 16)
        Me.List1.Name = "List1"
        Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List1.Size = New System.Drawing.Size(130, 69)
        Me.List1.TabIndex = 26
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.List2)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(227, 16)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(147, 94)
        Me.Frame3.TabIndex = 23
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Selected reaction sets"
        '
        'List2
        '
        Me.List2.BackColor = System.Drawing.SystemColors.Window
        Me.List2.Cursor = System.Windows.Forms.Cursors.Default
        Me.List2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List2.Location = New System.Drawing.Point(8, 16)
        Me.List2.Name = "List2"
        Me.List2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List2.Size = New System.Drawing.Size(130, 69)
        Me.List2.TabIndex = 24
        '
        'cmdUnsel
        '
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
        '
        'cmdSelAll
        '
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
        '
        'cmdUnselAll
        '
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
        '
        'cmdSel
        '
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
        '
        'cmdEditUReactions
        '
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
        '
        'lblusrids
        '
        Me.lblusrids.BackColor = System.Drawing.SystemColors.Control
        Me.lblusrids.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblusrids.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblusrids.Location = New System.Drawing.Point(8, 123)
        Me.lblusrids.Name = "lblusrids"
        Me.lblusrids.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblusrids.Size = New System.Drawing.Size(153, 16)
        Me.lblusrids.TabIndex = 28
        Me.lblusrids.Text = "Number of user reactions IDs:"
        '
        'chkRcstrswt
        '
        Me.chkRcstrswt.BackColor = System.Drawing.SystemColors.Control
        Me.chkRcstrswt.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRcstrswt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRcstrswt.Location = New System.Drawing.Point(12, 12)
        Me.chkRcstrswt.Name = "chkRcstrswt"
        Me.chkRcstrswt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRcstrswt.Size = New System.Drawing.Size(134, 21)
        Me.chkRcstrswt.TabIndex = 16
        Me.chkRcstrswt.Text = "Disable reactions"
        Me.chkRcstrswt.UseVisualStyleBackColor = False
        '
        'frmAct
        '
        Me.frmAct.BackColor = System.Drawing.SystemColors.Control
        Me.frmAct.Controls.Add(Me.UltraGrid_Reaction)
        Me.frmAct.Controls.Add(Me.CboRxn)
        Me.frmAct.Controls.Add(Me.Label1)
        Me.frmAct.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAct.Location = New System.Drawing.Point(8, 194)
        Me.frmAct.Name = "frmAct"
        Me.frmAct.Padding = New System.Windows.Forms.Padding(0)
        Me.frmAct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAct.Size = New System.Drawing.Size(474, 172)
        Me.frmAct.TabIndex = 10
        Me.frmAct.TabStop = False
        Me.frmAct.Text = "Define activity"
        '
        'UltraGrid_Reaction
        '
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid_Reaction.DisplayLayout.Appearance = Appearance13
        Me.UltraGrid_Reaction.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid_Reaction.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid_Reaction.DisplayLayout.GroupByBox.Appearance = Appearance14
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid_Reaction.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance15
        Me.UltraGrid_Reaction.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance16.BackColor2 = System.Drawing.SystemColors.Control
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid_Reaction.DisplayLayout.GroupByBox.PromptAppearance = Appearance16
        Me.UltraGrid_Reaction.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid_Reaction.DisplayLayout.MaxRowScrollRegions = 1
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid_Reaction.DisplayLayout.Override.ActiveCellAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.SystemColors.Highlight
        Appearance18.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid_Reaction.DisplayLayout.Override.ActiveRowAppearance = Appearance18
        Me.UltraGrid_Reaction.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid_Reaction.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid_Reaction.DisplayLayout.Override.CardAreaAppearance = Appearance19
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Appearance20.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid_Reaction.DisplayLayout.Override.CellAppearance = Appearance20
        Me.UltraGrid_Reaction.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid_Reaction.DisplayLayout.Override.CellPadding = 0
        Appearance21.BackColor = System.Drawing.SystemColors.Control
        Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance21.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance21.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid_Reaction.DisplayLayout.Override.GroupByRowAppearance = Appearance21
        Appearance22.TextHAlignAsString = "Left"
        Me.UltraGrid_Reaction.DisplayLayout.Override.HeaderAppearance = Appearance22
        Me.UltraGrid_Reaction.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid_Reaction.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid_Reaction.DisplayLayout.Override.RowAppearance = Appearance23
        Me.UltraGrid_Reaction.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid_Reaction.DisplayLayout.Override.TemplateAddRowAppearance = Appearance24
        Me.UltraGrid_Reaction.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid_Reaction.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid_Reaction.Location = New System.Drawing.Point(10, 49)
        Me.UltraGrid_Reaction.Name = "UltraGrid_Reaction"
        Me.UltraGrid_Reaction.Size = New System.Drawing.Size(260, 100)
        Me.UltraGrid_Reaction.TabIndex = 16
        Me.UltraGrid_Reaction.Text = "UltraGrid2"
        '
        'CboRxn
        '
        Me.CboRxn.BackColor = System.Drawing.SystemColors.Window
        Me.CboRxn.Cursor = System.Windows.Forms.Cursors.Default
        Me.CboRxn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CboRxn.Location = New System.Drawing.Point(130, 19)
        Me.CboRxn.Name = "CboRxn"
        Me.CboRxn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CboRxn.Size = New System.Drawing.Size(89, 21)
        Me.CboRxn.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(130, 17)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Selected reaction set:"
        '
        'cmdNewRxn
        '
        Me.cmdNewRxn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNewRxn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNewRxn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNewRxn.Location = New System.Drawing.Point(152, 12)
        Me.cmdNewRxn.Name = "cmdNewRxn"
        Me.cmdNewRxn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNewRxn.Size = New System.Drawing.Size(97, 21)
        Me.cmdNewRxn.TabIndex = 9
        Me.cmdNewRxn.Text = "New reaction set"
        Me.cmdNewRxn.UseVisualStyleBackColor = False
        '
        'cmdEditRxn
        '
        Me.cmdEditRxn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEditRxn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEditRxn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEditRxn.Location = New System.Drawing.Point(300, 12)
        Me.cmdEditRxn.Name = "cmdEditRxn"
        Me.cmdEditRxn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEditRxn.Size = New System.Drawing.Size(97, 21)
        Me.cmdEditRxn.TabIndex = 3
        Me.cmdEditRxn.Text = "Edit reaction set"
        Me.cmdEditRxn.UseVisualStyleBackColor = False
        '
        '_SSTabrcstrconfig_TabPage6
        '
        Me._SSTabrcstrconfig_TabPage6.Controls.Add(Me.FireConf1)
        Me._SSTabrcstrconfig_TabPage6.Location = New System.Drawing.Point(4, 22)
        Me._SSTabrcstrconfig_TabPage6.Name = "_SSTabrcstrconfig_TabPage6"
        Me._SSTabrcstrconfig_TabPage6.Size = New System.Drawing.Size(497, 386)
        Me._SSTabrcstrconfig_TabPage6.TabIndex = 6
        Me._SSTabrcstrconfig_TabPage6.Text = "Fire"
        '
        'FireConf1
        '
        Me.FireConf1.ControlContext = Nothing
        Me.FireConf1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FireConf1.Location = New System.Drawing.Point(3, 3)
        Me.FireConf1.Name = "FireConf1"
        Me.FireConf1.OCXhWnd = 0
        Me.FireConf1.Size = New System.Drawing.Size(408, 367)
        Me.FireConf1.TabIndex = 0
        Me.FireConf1.VBUtils = Nothing
        '
        'RCSTR3Conf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Controls.Add(Me.FrmMain)
        Me.Name = "RCSTR3Conf"
        Me.Size = New System.Drawing.Size(538, 491)
        Me.FrmMain.ResumeLayout(False)
        Me.SSTabrcstrconfig.ResumeLayout(False)
        Me._SSTabrcstrconfig_TabPage0.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.frmVesDim.ResumeLayout(False)
        Me.frmVesDim.PerformLayout()
        Me.Frmvescon.ResumeLayout(False)
        Me._SSTabrcstrconfig_TabPage1.ResumeLayout(False)
        Me.frmCatOpt.ResumeLayout(False)
        Me.Frmcatdim.ResumeLayout(False)
        Me.Frmcatdim.PerformLayout()
        Me.Frmcatalyst.ResumeLayout(False)
        Me.Frmcatalyst.PerformLayout()
        Me._SSTabrcstrconfig_TabPage2.ResumeLayout(False)
        Me.Frmdiseng.ResumeLayout(False)
        Me.Frmdiseng.PerformLayout()
        Me.Frmswell.ResumeLayout(False)
        Me.FrmPortFlow.ResumeLayout(False)
        Me.FrmPortFlow.PerformLayout()
        Me._SSTabrcstrconfig_TabPage3.ResumeLayout(False)
        Me.tabHeating.ResumeLayout(False)
        Me._tabHeating_TabPage0.ResumeLayout(False)
        Me.Frmhtset.ResumeLayout(False)
        Me.Frmhtset.PerformLayout()
        Me._tabHeating_TabPage1.ResumeLayout(False)
        Me.Frmtvent.ResumeLayout(False)
        Me.Frmtvent.PerformLayout()
        Me.Frmhtspec.ResumeLayout(False)
        Me.Frmhtspec.PerformLayout()
        Me._tabHeating_TabPage2.ResumeLayout(False)
        Me.EquipHeaterGroupBox.ResumeLayout(False)
        Me.frmEqhtset.ResumeLayout(False)
        Me.frmEqhtset.PerformLayout()
        Me._tabHeating_TabPage3.ResumeLayout(False)
        Me.QsetGroup.ResumeLayout(False)
        Me.QsetGroup.PerformLayout()
        Me._SSTabrcstrconfig_TabPage4.ResumeLayout(False)
        Me.FrmInert.ResumeLayout(False)
        Me.Frmpsoec.ResumeLayout(False)
        Me.Frmpsoec.PerformLayout()
        Me.frmInitialComposition.ResumeLayout(False)
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmSpecStat.ResumeLayout(False)
        Me._SSTabrcstrconfig_TabPage5.ResumeLayout(False)
        Me.frmreacobj.ResumeLayout(False)
        Me.frmreacobj.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.frmAct.ResumeLayout(False)
        CType(Me.UltraGrid_Reaction, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTabrcstrconfig_TabPage6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
