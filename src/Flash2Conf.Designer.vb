Partial Class Flash2Conf
    Inherits DynamicsShared.UserControlBase

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.FrmMain = New System.Windows.Forms.Panel
        Me.cmdRun = New System.Windows.Forms.Button
        Me.HelpButton = New System.Windows.Forms.Button
        Me.SSTabrcstrconfig = New System.Windows.Forms.TabControl
        Me._SSTabrcstrconfig_TabPage0 = New System.Windows.Forms.TabPage
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.ChkDisengSwt = New System.Windows.Forms.CheckBox
        Me.ChkFireCalcs = New System.Windows.Forms.CheckBox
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
        Me.cboComponent = New System.Windows.Forms.ComboBox
        Me.cboValidPhase = New System.Windows.Forms.ComboBox
        Me.lblComponent = New System.Windows.Forms.Label
        Me.lblValidPhase = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.ComboBox23 = New System.Windows.Forms.ComboBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.ComboBox24 = New System.Windows.Forms.ComboBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.ComboBox25 = New System.Windows.Forms.ComboBox
        Me.ComboBox26 = New System.Windows.Forms.ComboBox
        Me.ComboBox27 = New System.Windows.Forms.ComboBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.ComboBox28 = New System.Windows.Forms.ComboBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.ComboBox29 = New System.Windows.Forms.ComboBox
        Me.ComboBox30 = New System.Windows.Forms.ComboBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.ComboBox31 = New System.Windows.Forms.ComboBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.ComboBox32 = New System.Windows.Forms.ComboBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.ComboBox33 = New System.Windows.Forms.ComboBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.ComboBox34 = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.ComboBox35 = New System.Windows.Forms.ComboBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.ComboBox36 = New System.Windows.Forms.ComboBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.ComboBox37 = New System.Windows.Forms.ComboBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.ComboBox38 = New System.Windows.Forms.ComboBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.ComboBox39 = New System.Windows.Forms.ComboBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.ComboBox40 = New System.Windows.Forms.ComboBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.ComboBox41 = New System.Windows.Forms.ComboBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.ComboBox42 = New System.Windows.Forms.ComboBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.ComboBox43 = New System.Windows.Forms.ComboBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.ComboBox44 = New System.Windows.Forms.ComboBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.ComboBox45 = New System.Windows.Forms.ComboBox
        Me.ComboBox46 = New System.Windows.Forms.ComboBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.ComboBox47 = New System.Windows.Forms.ComboBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.UltraGrid2 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.Button1 = New System.Windows.Forms.Button
        Me.ComboBox48 = New System.Windows.Forms.ComboBox
        Me.ComboBox49 = New System.Windows.Forms.ComboBox
        Me.ComboBox50 = New System.Windows.Forms.ComboBox
        Me.ComboBox51 = New System.Windows.Forms.ComboBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label61 = New System.Windows.Forms.Label
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.UltraGrid3 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ComboBox52 = New System.Windows.Forms.ComboBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.FireConf2 = New LorraBex.FireConf
        Me._SSTabrcstrconfig_TabPage1 = New System.Windows.Forms.TabPage
        Me.frmCatOpt = New System.Windows.Forms.GroupBox
        Me.chkcat = New System.Windows.Forms.CheckBox
        Me.chkIgnoreCatVol = New System.Windows.Forms.CheckBox
        Me.Frmcatdim = New System.Windows.Forms.GroupBox
        Me.txtdeaconst = New System.Windows.Forms.TextBox
        Me.txtconstk1 = New System.Windows.Forms.TextBox
        Me.txtconstk2 = New System.Windows.Forms.TextBox
        Me.txtconstk3 = New System.Windows.Forms.TextBox
        Me.txtconstk4 = New System.Windows.Forms.TextBox
        Me.txtconstn = New System.Windows.Forms.TextBox
        Me.cboCatalyst = New System.Windows.Forms.ComboBox
        Me.lbldeaconst = New System.Windows.Forms.Label
        Me.lblconstk1 = New System.Windows.Forms.Label
        Me.lblconstk2 = New System.Windows.Forms.Label
        Me.lblconstk3 = New System.Windows.Forms.Label
        Me.lblconstk4 = New System.Windows.Forms.Label
        Me.lblconstn = New System.Windows.Forms.Label
        Me.lblcatalyst = New System.Windows.Forms.Label
        Me.Frmcatalyst = New System.Windows.Forms.GroupBox
        Me.txtCatDens = New System.Windows.Forms.TextBox
        Me.txtBedVoidage = New System.Windows.Forms.TextBox
        Me.cboDensUOM = New System.Windows.Forms.ComboBox
        Me.lblCatsDens = New System.Windows.Forms.Label
        Me.lblBedVoidage = New System.Windows.Forms.Label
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
        Me._SSTabrcstrconfig_TabPage3 = New System.Windows.Forms.TabPage
        Me.tabHeating = New System.Windows.Forms.TabControl
        Me._tabHeating_TabPage0 = New System.Windows.Forms.TabPage
        Me.Frmhtset = New System.Windows.Forms.GroupBox
        Me.cboMassMedUOM = New System.Windows.Forms.ComboBox
        Me.cboTmedinuom = New System.Windows.Forms.ComboBox
        Me.txtMassMed = New System.Windows.Forms.TextBox
        Me.cboL_UA_Botuom = New System.Windows.Forms.ComboBox
        Me.cboL_UA_Topuom = New System.Windows.Forms.ComboBox
        Me.txtL_UA_Bot = New System.Windows.Forms.TextBox
        Me.txtL_UA_Top = New System.Windows.Forms.TextBox
        Me.cbohtopt = New System.Windows.Forms.ComboBox
        Me.txtTmedin = New System.Windows.Forms.TextBox
        Me.cboheatcpuom = New System.Windows.Forms.ComboBox
        Me.txtheatcp = New System.Windows.Forms.TextBox
        Me.cboUAuom = New System.Windows.Forms.ComboBox
        Me.txtUA = New System.Windows.Forms.TextBox
        Me.txtlamda = New System.Windows.Forms.TextBox
        Me.cbolamdauom = New System.Windows.Forms.ComboBox
        Me.txtTmed = New System.Windows.Forms.TextBox
        Me.cboTmeduom = New System.Windows.Forms.ComboBox
        Me.txtflm = New System.Windows.Forms.TextBox
        Me.cboflmuom = New System.Windows.Forms.ComboBox
        Me.txtQr = New System.Windows.Forms.TextBox
        Me.cboQruom = New System.Windows.Forms.ComboBox
        Me.txtProcessTemp = New System.Windows.Forms.TextBox
        Me.cboProcessTempuom = New System.Windows.Forms.ComboBox
        Me.lblMassMed = New System.Windows.Forms.Label
        Me.lblUA = New System.Windows.Forms.Label
        Me.lblL_UA_Bot = New System.Windows.Forms.Label
        Me.lblL_UA_Top = New System.Windows.Forms.Label
        Me.lblhtopt = New System.Windows.Forms.Label
        Me.lblQr = New System.Windows.Forms.Label
        Me.lblTmedin = New System.Windows.Forms.Label
        Me.lblheatcp = New System.Windows.Forms.Label
        Me.lbllamda = New System.Windows.Forms.Label
        Me.lblTmed = New System.Windows.Forms.Label
        Me.lblflm = New System.Windows.Forms.Label
        Me.lblProcessTemp = New System.Windows.Forms.Label
        Me._tabHeating_TabPage1 = New System.Windows.Forms.TabPage
        Me.Frmtvent = New System.Windows.Forms.GroupBox
        Me.txtTvent = New System.Windows.Forms.TextBox
        Me.cboTventuom = New System.Windows.Forms.ComboBox
        Me.lbltvent = New System.Windows.Forms.Label
        Me.Frmhtspec = New System.Windows.Forms.GroupBox
        Me.txtL_UACool_Bot = New System.Windows.Forms.TextBox
        Me.cboL_UACool_Botuom = New System.Windows.Forms.ComboBox
        Me.txtL_UACool_Top = New System.Windows.Forms.TextBox
        Me.cboL_UACool_Topuom = New System.Windows.Forms.ComboBox
        Me.cbocoolopt = New System.Windows.Forms.ComboBox
        Me.cbouacooluom = New System.Windows.Forms.ComboBox
        Me.txtuacool = New System.Windows.Forms.TextBox
        Me.cbotcooluom = New System.Windows.Forms.ComboBox
        Me.txtTcool = New System.Windows.Forms.TextBox
        Me.QcoolRoomUnitCombo = New System.Windows.Forms.ComboBox
        Me.FmcoolUnitCombo = New System.Windows.Forms.ComboBox
        Me.CpcoolUnitCombo = New System.Windows.Forms.ComboBox
        Me.cbotcool_inuom = New System.Windows.Forms.ComboBox
        Me.QcoolRoomTextBox = New System.Windows.Forms.TextBox
        Me.FmcoolTextBox = New System.Windows.Forms.TextBox
        Me.CpcoolTextBox = New System.Windows.Forms.TextBox
        Me.txttcool_in = New System.Windows.Forms.TextBox
        Me.lblL_UACool_Bot = New System.Windows.Forms.Label
        Me.lblL_UACool_Top = New System.Windows.Forms.Label
        Me.lblcoolopt = New System.Windows.Forms.Label
        Me.QcoolRoomLabel = New System.Windows.Forms.Label
        Me.lbltcool_in = New System.Windows.Forms.Label
        Me.CpcoolLabel = New System.Windows.Forms.Label
        Me.lblfmcool = New System.Windows.Forms.Label
        Me.lbluacool = New System.Windows.Forms.Label
        Me.lbltcool = New System.Windows.Forms.Label
        Me._tabHeating_TabPage2 = New System.Windows.Forms.TabPage
        Me.frmEqhtset = New System.Windows.Forms.GroupBox
        Me.cbouambuom = New System.Windows.Forms.ComboBox
        Me.txtuamb = New System.Windows.Forms.TextBox
        Me.CpwallUnitCombo = New System.Windows.Forms.ComboBox
        Me.CpwallTextBox = New System.Windows.Forms.TextBox
        Me.cbomwalluom = New System.Windows.Forms.ComboBox
        Me.MwallTextBox = New System.Windows.Forms.TextBox
        Me.cboawalluom = New System.Windows.Forms.ComboBox
        Me.txtawall = New System.Windows.Forms.TextBox
        Me.lbluamb = New System.Windows.Forms.Label
        Me.CpwallLabel = New System.Windows.Forms.Label
        Me.lblmwall = New System.Windows.Forms.Label
        Me.lblawall = New System.Windows.Forms.Label
        Me.HeaterEquipmentGroup = New System.Windows.Forms.GroupBox
        Me.WetPointCheckBox = New System.Windows.Forms.CheckBox
        Me.QcalCombo = New System.Windows.Forms.ComboBox
        Me.cboEqpOpt = New System.Windows.Forms.ComboBox
        Me.chkenvht = New System.Windows.Forms.CheckBox
        Me.LblEqpOpt = New System.Windows.Forms.Label
        Me.QcalLabel = New System.Windows.Forms.Label
        Me._tabHeating_TabPage3 = New System.Windows.Forms.TabPage
        Me.QcalSettingsGroup = New System.Windows.Forms.GroupBox
        Me.txtuwall = New System.Windows.Forms.TextBox
        Me.cbouwalluom = New System.Windows.Forms.ComboBox
        Me.txtuvwall = New System.Windows.Forms.TextBox
        Me.cbouvwalluom = New System.Windows.Forms.ComboBox
        Me.txtulwall = New System.Windows.Forms.TextBox
        Me.cboulwalluom = New System.Windows.Forms.ComboBox
        Me.txtaint = New System.Windows.Forms.TextBox
        Me.cboaintuom = New System.Windows.Forms.ComboBox
        Me.txtmint = New System.Windows.Forms.TextBox
        Me.cbomintuom = New System.Windows.Forms.ComboBox
        Me.txtcpint = New System.Windows.Forms.TextBox
        Me.cbocpintuom = New System.Windows.Forms.ComboBox
        Me.txtuint = New System.Windows.Forms.TextBox
        Me.cbouintuom = New System.Windows.Forms.ComboBox
        Me.lbluwall = New System.Windows.Forms.Label
        Me.lbluvwall = New System.Windows.Forms.Label
        Me.lblulwall = New System.Windows.Forms.Label
        Me.lblaint = New System.Windows.Forms.Label
        Me.lblmint = New System.Windows.Forms.Label
        Me.lblcpint = New System.Windows.Forms.Label
        Me.lbluint = New System.Windows.Forms.Label
        Me._SSTabrcstrconfig_TabPage4 = New System.Windows.Forms.TabPage
        Me.FrmInert = New System.Windows.Forms.GroupBox
        Me.cboInert = New System.Windows.Forms.ComboBox
        Me.Frmpsoec = New System.Windows.Forms.GroupBox
        Me.Chkpspec = New System.Windows.Forms.CheckBox
        Me.cbopressuom = New System.Windows.Forms.ComboBox
        Me.txtpress = New System.Windows.Forms.TextBox
        Me.Chktspec = New System.Windows.Forms.CheckBox
        Me.txttemp = New System.Windows.Forms.TextBox
        Me.cbotempuom = New System.Windows.Forms.ComboBox
        Me.Chktmass = New System.Windows.Forms.CheckBox
        Me.txttmass = New System.Windows.Forms.TextBox
        Me.cbotmassuom = New System.Windows.Forms.ComboBox
        Me.cbovolluom = New System.Windows.Forms.ComboBox
        Me.txtvoll = New System.Windows.Forms.TextBox
        Me.Chkvlspec = New System.Windows.Forms.CheckBox
        Me.chkadspec = New System.Windows.Forms.CheckBox
        Me.txtad = New System.Windows.Forms.TextBox
        Me.cbotmolesuom = New System.Windows.Forms.ComboBox
        Me.txttmoles = New System.Windows.Forms.TextBox
        Me.chktmoles = New System.Windows.Forms.CheckBox
        Me.frmInitialComposition = New System.Windows.Forms.GroupBox
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.cmdNormalize = New System.Windows.Forms.Button
        Me._cboinitbasis_2 = New System.Windows.Forms.ComboBox
        Me._cboinitbasis_0 = New System.Windows.Forms.ComboBox
        Me.cbocompuom = New System.Windows.Forms.ComboBox
        Me._cboinitbasis_1 = New System.Windows.Forms.ComboBox
        Me.lblpress = New System.Windows.Forms.Label
        Me.lbltemp = New System.Windows.Forms.Label
        Me.lbltmass = New System.Windows.Forms.Label
        Me.lblvoll = New System.Windows.Forms.Label
        Me.lblad = New System.Windows.Forms.Label
        Me.lbltmoles = New System.Windows.Forms.Label
        Me.frmSpecStat = New System.Windows.Forms.GroupBox
        Me.lblDOF = New System.Windows.Forms.Label
        Me._SSTabrcstrconfig_TabPage5 = New System.Windows.Forms.TabPage
        Me.frmreacobj = New System.Windows.Forms.GroupBox
        Me.txtusrids = New System.Windows.Forms.TextBox
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.List1 = New System.Windows.Forms.ListBox
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.List2 = New System.Windows.Forms.ListBox
        Me.cmdUnsel = New System.Windows.Forms.Button
        Me.cmdSelAll = New System.Windows.Forms.Button
        Me.cmdUnselAll = New System.Windows.Forms.Button
        Me.cmdSel = New System.Windows.Forms.Button
        Me.cmdEditUReactions = New System.Windows.Forms.Button
        Me.lblusrids = New System.Windows.Forms.Label
        Me.frmAct = New System.Windows.Forms.GroupBox
        Me.UltraGrid_Reaction = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.CboRxn = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdEditRxn = New System.Windows.Forms.Button
        Me.NewReactionButton = New System.Windows.Forms.Button
        Me.RcStrSwitchCheck = New System.Windows.Forms.CheckBox
        Me._SSTabrcstrconfig_TabPage6 = New System.Windows.Forms.TabPage
        Me.FireConf1 = New LorraBex.FireConf
        Me.lblrunstat = New System.Windows.Forms.Label
        Me.FrmMain.SuspendLayout()
        Me.SSTabrcstrconfig.SuspendLayout()
        Me._SSTabrcstrconfig_TabPage0.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.frmVesDim.SuspendLayout()
        Me.Frmvescon.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.UltraGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.UltraGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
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
        Me.frmEqhtset.SuspendLayout()
        Me.HeaterEquipmentGroup.SuspendLayout()
        Me._tabHeating_TabPage3.SuspendLayout()
        Me.QcalSettingsGroup.SuspendLayout()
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
        Me.FrmMain.Controls.Add(Me.cmdRun)
        Me.FrmMain.Controls.Add(Me.HelpButton)
        Me.FrmMain.Controls.Add(Me.SSTabrcstrconfig)
        Me.FrmMain.Controls.Add(Me.lblrunstat)
        Me.FrmMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.FrmMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrmMain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrmMain.Location = New System.Drawing.Point(1, 1)
        Me.FrmMain.Name = "FrmMain"
        Me.FrmMain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrmMain.Size = New System.Drawing.Size(519, 456)
        Me.FrmMain.TabIndex = 1
        Me.FrmMain.Text = "Flash2 Configuration"
        '
        'cmdRun
        '
        Me.cmdRun.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRun.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRun.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRun.Location = New System.Drawing.Point(321, 422)
        Me.cmdRun.Name = "cmdRun"
        Me.cmdRun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRun.Size = New System.Drawing.Size(85, 23)
        Me.cmdRun.TabIndex = 239
        Me.cmdRun.Text = "Initialize"
        Me.cmdRun.UseVisualStyleBackColor = False
        '
        'HelpButton
        '
        Me.HelpButton.BackColor = System.Drawing.SystemColors.Control
        Me.HelpButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.HelpButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpButton.Location = New System.Drawing.Point(423, 422)
        Me.HelpButton.Name = "cmdHelp"
        Me.HelpButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpButton.Size = New System.Drawing.Size(85, 23)
        Me.HelpButton.TabIndex = 238
        Me.HelpButton.Text = "Help"
        Me.HelpButton.UseVisualStyleBackColor = False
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
        Me.SSTabrcstrconfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabrcstrconfig.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTabrcstrconfig.Location = New System.Drawing.Point(7, 4)
        Me.SSTabrcstrconfig.Name = "SSTabrcstrconfig"
        Me.SSTabrcstrconfig.SelectedIndex = 6
        Me.SSTabrcstrconfig.Size = New System.Drawing.Size(505, 412)
        Me.SSTabrcstrconfig.TabIndex = 3
        '
        '_SSTabrcstrconfig_TabPage0
        '
        Me._SSTabrcstrconfig_TabPage0.Controls.Add(Me.TabControl1)
        Me._SSTabrcstrconfig_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTabrcstrconfig_TabPage0.Name = "_SSTabrcstrconfig_TabPage0"
        Me._SSTabrcstrconfig_TabPage0.Size = New System.Drawing.Size(497, 386)
        Me._SSTabrcstrconfig_TabPage0.TabIndex = 0
        Me._SSTabrcstrconfig_TabPage0.Text = "Vessel"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.ItemSize = New System.Drawing.Size(42, 18)
        Me.TabControl1.Location = New System.Drawing.Point(-12, -23)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(517, 412)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Frame1)
        Me.TabPage1.Controls.Add(Me.frmVesDim)
        Me.TabPage1.Controls.Add(Me.Frmvescon)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(509, 386)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Vessel "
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
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(509, 386)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Catalyst"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(10, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(472, 67)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Catalyst options"
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox1.Location = New System.Drawing.Point(8, 17)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(189, 25)
        Me.CheckBox1.TabIndex = 8
        Me.CheckBox1.Text = "Model catalyst deactivation"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox2.Location = New System.Drawing.Point(8, 38)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox2.Size = New System.Drawing.Size(329, 26)
        Me.CheckBox2.TabIndex = 7
        Me.CheckBox2.Text = "Ignore catalyst volume in rate calculations"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(10, 158)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(472, 189)
        Me.GroupBox2.TabIndex = 87
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Catalyst Deactivation Settings"
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox1.Location = New System.Drawing.Point(289, 41)
        Me.TextBox1.MaxLength = 0
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(134, 20)
        Me.TextBox1.TabIndex = 94
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsReturn = True
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox2.Location = New System.Drawing.Point(289, 65)
        Me.TextBox2.MaxLength = 0
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(134, 20)
        Me.TextBox2.TabIndex = 93
        '
        'TextBox3
        '
        Me.TextBox3.AcceptsReturn = True
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox3.Location = New System.Drawing.Point(289, 89)
        Me.TextBox3.MaxLength = 0
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox3.Size = New System.Drawing.Size(134, 20)
        Me.TextBox3.TabIndex = 92
        '
        'TextBox4
        '
        Me.TextBox4.AcceptsReturn = True
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox4.Location = New System.Drawing.Point(289, 113)
        Me.TextBox4.MaxLength = 0
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox4.Size = New System.Drawing.Size(134, 20)
        Me.TextBox4.TabIndex = 91
        '
        'TextBox5
        '
        Me.TextBox5.AcceptsReturn = True
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox5.Location = New System.Drawing.Point(289, 137)
        Me.TextBox5.MaxLength = 0
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox5.Size = New System.Drawing.Size(134, 20)
        Me.TextBox5.TabIndex = 90
        '
        'TextBox6
        '
        Me.TextBox6.AcceptsReturn = True
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox6.Location = New System.Drawing.Point(289, 161)
        Me.TextBox6.MaxLength = 0
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox6.Size = New System.Drawing.Size(134, 20)
        Me.TextBox6.TabIndex = 89
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox1.Location = New System.Drawing.Point(289, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox1.Size = New System.Drawing.Size(134, 21)
        Me.ComboBox1.TabIndex = 88
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(249, 17)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Catalyst deactivation constant:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(12, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(249, 17)
        Me.Label3.TabIndex = 100
        Me.Label3.Text = "Catalyst first deactivation parameter, K1:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(12, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(260, 17)
        Me.Label4.TabIndex = 99
        Me.Label4.Text = "Catalyst second deactivation parameter, K2:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(12, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(260, 17)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = "Catalyst third deactivation parameter, K3:"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(12, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(249, 17)
        Me.Label6.TabIndex = 97
        Me.Label6.Text = "Catalyst fourth deactivation parameter, K4:"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(12, 163)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(249, 17)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "Catalyst deactivation exponent, n:"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(12, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(249, 17)
        Me.Label8.TabIndex = 95
        Me.Label8.Text = "Method of calculating catalyst deactivation:"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.TextBox7)
        Me.GroupBox3.Controls.Add(Me.TextBox8)
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(10, 84)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
