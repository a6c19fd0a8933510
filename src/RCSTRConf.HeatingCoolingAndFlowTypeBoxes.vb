' Connects the heating, cooling and flow-type text boxes of RCSTRConf to shared numeric-entry
' helpers. Each box has a pair of handlers. Key presses go to Utils.Numbox_key, and losing focus
' goes to Utils.Numbox_CheckandSet; both calls get the same box, the same variable and the same
' units text. Most variables are looked up by string key through ControlContext.Resolve on every
' event rather than held in a field, so each key must match a name the context knows. The two
' flow-type boxes instead pass the outphasevf and outphasebeta fields with the fixed unit label
' "Current Units".
Imports DynamicsShared
Imports Infragistics.Win.UltraWinGrid
Imports System.Math
Partial Public Class RCSTRConf
    Inherits DynamicsShared.UserControlBase

#Region "Variable Baster Setup"
#Region "Independent Variables"

#End Region


#Region "Dependent Variable"

#End Region

#Region "Tmedin"
    Private Sub txtTmedin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTmedin.KeyPress
        ' The units are read from cboTmedinuom at the moment of each event. If the units combo
        ' changes between typing and leaving the box, the key handler and the focus handler see
        ' different unit strings.
        Utils.Numbox_key(txtTmedin, ControlContext.Resolve("Tmed_in"), e, cboTmedinuom.Text)
    End Sub
    Private Sub txtTmedin_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTmedin.LostFocus
        Utils.Numbox_CheckandSet(txtTmedin, ControlContext.Resolve("Tmed_in"), cboTmedinuom.Text)
    End Sub
#End Region

#Region "UA"

    ''' <summary>
    ''' The key string here and in the matching LostFocus handler must stay identical. A mismatch
    ''' would send key presses and the final check-and-set to two different resolved variables.
    ''' </summary>
    Private Sub txtUA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUA.KeyPress
        Utils.Numbox_key(txtUA, ControlContext.Resolve("UA"), e, cboUAuom.Text)
    End Sub
    Private Sub txtUA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUA.LostFocus
        Utils.Numbox_CheckandSet(txtUA, ControlContext.Resolve("UA"), cboUAuom.Text)
    End Sub
#End Region


#Region "Tcool"
    Private Sub txtTcool_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTcool.KeyPress
        Utils.Numbox_key(txtTcool, ControlContext.Resolve("Tcool"), e, cbotcooluom.Text)
    End Sub
    Private Sub txtTcool_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTcool.LostFocus
        Utils.Numbox_CheckandSet(txtTcool, ControlContext.Resolve("Tcool"), cbotcooluom.Text)
    End Sub
#End Region

#Region "Tcool_in"
    Private Sub txtTcool_in_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttcool_in.KeyPress
        Utils.Numbox_key(txttcool_in, ControlContext.Resolve("Tcool_in"), e, cbotcool_inuom.Text)
    End Sub
    Private Sub txtTcool_in_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttcool_in.LostFocus
        Utils.Numbox_CheckandSet(txttcool_in, ControlContext.Resolve("Tcool_in"), cbotcool_inuom.Text)
    End Sub
#End Region

#Region "UAcool"
    Private Sub txtUAcool_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtuacool.KeyPress
        Utils.Numbox_key(txtuacool, ControlContext.Resolve("UAcool"), e, cbouacooluom.Text)
    End Sub
    Private Sub txtUAcool_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtuacool.LostFocus
        Utils.Numbox_CheckandSet(txtuacool, ControlContext.Resolve("UAcool"), cbouacooluom.Text)
    End Sub
#End Region

#Region "U_amb"
    ''' <summary>
    ''' This box resolves the key "Uenv", which does not follow the txtuamb name. Renaming either
    ''' side means keeping this string and the one in txtuamb_LostFocus in step.
    ''' </summary>
    Private Sub txtuamb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtuamb.KeyPress
        Utils.Numbox_key(txtuamb, ControlContext.Resolve("Uenv"), e, cbouambuom.Text)
    End Sub
    Private Sub txtuamb_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtuamb.LostFocus
        Utils.Numbox_CheckandSet(txtuamb, ControlContext.Resolve("Uenv"), cbouambuom.Text)
    End Sub
#End Region

#Region "U_int"
    Private Sub txtuint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtuint.KeyPress
        Utils.Numbox_key(txtuint, ControlContext.Resolve("U_int"), e, cbouintuom.Text)
    End Sub
    Private Sub txtuint_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtuint.LostFocus
        Utils.Numbox_CheckandSet(txtuint, ControlContext.Resolve("U_int"), cbouintuom.Text)
    End Sub
#End Region

#Region "U_wall _vapor _side"
    ''' <summary>
    ''' The vapor-side box uses key "uv_wall", and the jacket-side box below uses "u_wall". These
    ''' differ by one letter, so copying a handler pair between regions must update the key in both
    ''' of its handlers.
    ''' </summary>
    Private Sub txtuvwall_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtuvwall.KeyPress
        Utils.Numbox_key(txtuvwall, ControlContext.Resolve("uv_wall"), e, cbouvwalluom.Text)
    End Sub
    Private Sub txtuvwall_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtuvwall.LostFocus
        Utils.Numbox_CheckandSet(txtuvwall, ControlContext.Resolve("uv_wall"), cbouvwalluom.Text)
    End Sub
#End Region

#Region "U_wall _jacket _side"
    Private Sub txtuwall_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtuwall.KeyPress
        Utils.Numbox_key(txtuwall, ControlContext.Resolve("u_wall"), e, cbouwalluom.Text)
    End Sub
    Private Sub txtuwall_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtuwall.LostFocus
        Utils.Numbox_CheckandSet(txtuwall, ControlContext.Resolve("u_wall"), cbouwalluom.Text)
    End Sub
#End Region

#Region "Volume _Fraction"
    Private Sub txtFTvf_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFTvf.KeyPress
        ' Unlike the boxes above, this pair passes the outphasevf field directly with the literal
        ' "Current Units" instead of a units combo box. No unit selection is read for this value.
        Utils.Numbox_key(txtFTvf, outphasevf, e, "Current Units")
    End Sub
    Private Sub txtFTvf_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFTvf.LostFocus
        Utils.Numbox_CheckandSet(txtFTvf, outphasevf, "Current Units")
    End Sub
#End Region

#Region "beta Friction Factor"
    ''' <summary>
    ''' As with the volume fraction pair, both handlers here must pass the same outphasebeta field
    ''' so that the key helper and the focus helper act on one object.
    ''' </summary>
    Private Sub txtFTbeta_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFTbeta.KeyPress
        Utils.Numbox_key(txtFTbeta, outphasebeta, e, "Current Units")
    End Sub
    Private Sub txtFTbeta_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFTbeta.LostFocus
        Utils.Numbox_CheckandSet(txtFTbeta, outphasebeta, "Current Units")
    End Sub
#End Region
#End Region


End Class
