' Holds, as public fields, the Windows Forms controls of a user control derived from
' DynamicsShared.UserControlBase: a tab control, three tab pages, and group boxes, check boxes,
' text boxes, combo boxes and labels. The fields only declare the controls; nothing here creates
' them, places them on a page, or attaches handlers. Because each field is WithEvents, any event
' handler written with a Handles clause on one of these fields follows the field: assigning a new
' control to it detaches the handler from the old control and attaches it to the new one. Setting
' a field to Nothing therefore silences its handlers until another control is assigned. Since
' every field is Public, code outside the class can read or replace any of them, and such a
' replacement moves the handlers in the same way.
Partial Public Class Flash2Conf
    Inherits DynamicsShared.UserControlBase
#Region "Windows Form Designer generated code "
    Public WithEvents cboDensUOM As System.Windows.Forms.ComboBox
    Public WithEvents lblCatsDens As System.Windows.Forms.Label
    Public WithEvents lblBedVoidage As System.Windows.Forms.Label
    Public WithEvents TabControl1 As System.Windows.Forms.TabControl
    Public WithEvents TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents ChkDisengSwt As System.Windows.Forms.CheckBox
    Public WithEvents ChkFireCalcs As System.Windows.Forms.CheckBox
    Public WithEvents frmVesDim As System.Windows.Forms.GroupBox
    Public WithEvents txtlength As System.Windows.Forms.TextBox
    Public WithEvents cbolenguom As System.Windows.Forms.ComboBox
    Public WithEvents txtdiam As System.Windows.Forms.TextBox
    Public WithEvents cbodiamuom As System.Windows.Forms.ComboBox
    Public WithEvents cboHeadTyp As System.Windows.Forms.ComboBox
    Public WithEvents cboVesTyp As System.Windows.Forms.ComboBox
    Public WithEvents chkLiqHead As System.Windows.Forms.CheckBox
    Public WithEvents lbllength As System.Windows.Forms.Label
    Public WithEvents lblHeadTyp As System.Windows.Forms.Label
    Public WithEvents lblVesTyp As System.Windows.Forms.Label
    Public WithEvents lblDiam As System.Windows.Forms.Label
    Public WithEvents Frmvescon As System.Windows.Forms.GroupBox
    Public WithEvents cboComponent As System.Windows.Forms.ComboBox
    Public WithEvents cboValidPhase As System.Windows.Forms.ComboBox
    Public WithEvents lblComponent As System.Windows.Forms.Label
    Public WithEvents lblValidPhase As System.Windows.Forms.Label
    ''' <summary>
    ''' From here on most fields use numbered names such as TextBox1 and Label2, so which label,
    ''' input or group belongs to which cannot be told from the names alone.
    ''' </summary>
    Public WithEvents TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents TextBox2 As System.Windows.Forms.TextBox
    Public WithEvents TextBox3 As System.Windows.Forms.TextBox
    Public WithEvents TextBox4 As System.Windows.Forms.TextBox
    Public WithEvents TextBox5 As System.Windows.Forms.TextBox
    Public WithEvents TextBox6 As System.Windows.Forms.TextBox
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents TextBox7 As System.Windows.Forms.TextBox
    Public WithEvents TextBox8 As System.Windows.Forms.TextBox
    Public WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbers continue across pages, so TextBox9 follows TextBox8, which is declared under
    ''' TabPage2.
    ''' </summary>
    Public WithEvents TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Public WithEvents TextBox9 As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Public WithEvents TextBox10 As System.Windows.Forms.TextBox
    Public WithEvents TextBox11 As System.Windows.Forms.TextBox
    Public WithEvents TextBox12 As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
#End Region
End Class
