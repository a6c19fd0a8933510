Partial Class Flash2Conf
	Inherits DynamicsShared.UserControlBase
#Region "Windows Form Designer generated code"
	Public WithEvents cboL_UACool_Botuom As System.Windows.Forms.ComboBox
	Public WithEvents txtL_UACool_Top As System.Windows.Forms.TextBox
	Public WithEvents cboL_UACool_Topuom As System.Windows.Forms.ComboBox
	Public WithEvents cbocoolopt As System.Windows.Forms.ComboBox
	Public WithEvents cbouacooluom As System.Windows.Forms.ComboBox
	Public WithEvents txtuacool As System.Windows.Forms.TextBox
	Public WithEvents cbotcooluom As System.Windows.Forms.ComboBox
	Public WithEvents txtTcool As System.Windows.Forms.TextBox
	Public WithEvents QcoolRoomUnitCombo As System.Windows.Forms.ComboBox
	Public WithEvents FmcoolUnitCombo As System.Windows.Forms.ComboBox
	Public WithEvents CpcoolUnitCombo As System.Windows.Forms.ComboBox
	Public WithEvents cbotcool_inuom As System.Windows.Forms.ComboBox
	Public WithEvents QcoolRoomTextBox As System.Windows.Forms.TextBox
	Public WithEvents FmcoolTextBox As System.Windows.Forms.TextBox
	Public WithEvents CpcoolTextBox As System.Windows.Forms.TextBox
	Public WithEvents txttcool_in As System.Windows.Forms.TextBox
	Public WithEvents lblL_UACool_Bot As System.Windows.Forms.Label
	Public WithEvents lblL_UACool_Top As System.Windows.Forms.Label
	Public WithEvents lblcoolopt As System.Windows.Forms.Label
	Public WithEvents QcoolRoomLabel As System.Windows.Forms.Label
	Public WithEvents lbltcool_in As System.Windows.Forms.Label
	Public WithEvents CpcoolLabel As System.Windows.Forms.Label
	Public WithEvents lblfmcool As System.Windows.Forms.Label
	Public WithEvents lbluacool As System.Windows.Forms.Label
	Public WithEvents lbltcool As System.Windows.Forms.Label
	Public WithEvents _tabHeating_TabPage2 As System.Windows.Forms.TabPage
	Public WithEvents frmEqhtset As System.Windows.Forms.GroupBox
	Public WithEvents cbouambuom As System.Windows.Forms.ComboBox
	Public WithEvents txtuamb As System.Windows.Forms.TextBox
	Public WithEvents CpwallUnitCombo As System.Windows.Forms.ComboBox
	Public WithEvents CpwallTextBox As System.Windows.Forms.TextBox
	Public WithEvents cbomwalluom As System.Windows.Forms.ComboBox
	Public WithEvents MwallTextBox As System.Windows.Forms.TextBox
	Public WithEvents cboawalluom As System.Windows.Forms.ComboBox
	Public WithEvents txtawall As System.Windows.Forms.TextBox
	Public WithEvents lbluamb As System.Windows.Forms.Label
	Public WithEvents CpwallLabel As System.Windows.Forms.Label
	Public WithEvents lblmwall As System.Windows.Forms.Label
	Public WithEvents lblawall As System.Windows.Forms.Label
	Public WithEvents HeaterEquipmentGroup As System.Windows.Forms.GroupBox
	Public WithEvents WetPointCheckBox As System.Windows.Forms.CheckBox
	Public WithEvents QcalCombo As System.Windows.Forms.ComboBox
	Public WithEvents cboEqpOpt As System.Windows.Forms.ComboBox
	Public WithEvents chkenvht As System.Windows.Forms.CheckBox
	Public WithEvents LblEqpOpt As System.Windows.Forms.Label
	Public WithEvents QcalLabel As System.Windows.Forms.Label
	Public WithEvents _tabHeating_TabPage3 As System.Windows.Forms.TabPage
	Public WithEvents QcalSettingsGroup As System.Windows.Forms.GroupBox
	Public WithEvents txtuwall As System.Windows.Forms.TextBox
#End Region 
End Class
