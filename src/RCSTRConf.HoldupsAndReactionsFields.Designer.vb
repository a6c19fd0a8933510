Partial Class RCSTRConf
	Inherits DynamicsShared.UserControlBase
#Region "Windows Form Designer generated code "
	Public WithEvents chkenvht As System.Windows.Forms.CheckBox
	Public WithEvents txtQcoolr As System.Windows.Forms.TextBox
    Public WithEvents cbotcool_inuom As System.Windows.Forms.ComboBox
	Public WithEvents cbocpcooluom As System.Windows.Forms.ComboBox
	Public WithEvents cbofmcooluom As System.Windows.Forms.ComboBox
    Public WithEvents cboQcoolruom As System.Windows.Forms.ComboBox
    Public WithEvents txtTcool As System.Windows.Forms.TextBox
    Public WithEvents cbotcooluom As System.Windows.Forms.ComboBox
    Public WithEvents txtuacool As System.Windows.Forms.TextBox
    Public WithEvents _tabHeating_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents txtusrids As System.Windows.Forms.TextBox
	Public WithEvents _cmdEditReactions_2 As System.Windows.Forms.Button
	Public WithEvents _cmdEditReactions_0 As System.Windows.Forms.Button
	Public WithEvents Chkpspec As System.Windows.Forms.CheckBox
	Public WithEvents cbopressuom As System.Windows.Forms.ComboBox
	Public WithEvents txtpress As System.Windows.Forms.TextBox
    Public WithEvents Chktspec As System.Windows.Forms.CheckBox
	Public WithEvents txtlhhwids As System.Windows.Forms.TextBox
	Public WithEvents chkRcstrswt As System.Windows.Forms.CheckBox
	Public WithEvents frmreacobj As System.Windows.Forms.GroupBox
	Public WithEvents txtpowids As System.Windows.Forms.TextBox
	Public WithEvents _cmdEditReactions_1 As System.Windows.Forms.Button
    Public WithEvents lblpowids As System.Windows.Forms.Label
    Public WithEvents lbllhhwid As System.Windows.Forms.Label
    Public WithEvents lblusrids As System.Windows.Forms.Label
    Public WithEvents txttemp As System.Windows.Forms.TextBox
    Public WithEvents cbotempuom As System.Windows.Forms.ComboBox
    Public WithEvents Chktmass As System.Windows.Forms.CheckBox
	Public WithEvents txttmass As System.Windows.Forms.TextBox
	Public WithEvents cbotmassuom As System.Windows.Forms.ComboBox
	Public WithEvents cbovolluom As System.Windows.Forms.ComboBox
	Public WithEvents txtvoll As System.Windows.Forms.TextBox
	Public WithEvents _SSTabrcstrconfig_TabPage5 As System.Windows.Forms.TabPage
	Public WithEvents Chkvlspec As System.Windows.Forms.CheckBox
	Public WithEvents chkadspec As System.Windows.Forms.CheckBox
	Public WithEvents txtad As System.Windows.Forms.TextBox
	Public WithEvents _cboinitbasis_2 As System.Windows.Forms.ComboBox
	Public WithEvents ChkCompSpec As System.Windows.Forms.CheckBox
	Public WithEvents cbocompuom As System.Windows.Forms.ComboBox
	Public WithEvents cbotmolesuom As System.Windows.Forms.ComboBox
	Public WithEvents txttmoles As System.Windows.Forms.TextBox
    Public WithEvents inertslab As System.Windows.Forms.Label
	Public WithEvents lblrunstat As System.Windows.Forms.Label
    Public WithEvents _cboinitbasis_0 As System.Windows.Forms.ComboBox
#End Region 
End Class
