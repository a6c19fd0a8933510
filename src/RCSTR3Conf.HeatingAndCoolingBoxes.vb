' Routes key presses and focus loss from the heating and cooling text boxes to shared numeric-box
' helpers, so that each box edits one model parameter fetched by name from ControlContext. Every
' KeyPress handler calls Utils.Numbox_key and every LostFocus handler calls
' Utils.Numbox_CheckandSet. Both handlers for a box pass the same box, parameter name and unit
' text. Unit text is read from each box's paired combo box when the event fires, except for
' alpha_dash, which passes a fixed "Current Units" label. Only the medium temperature box switches
' its target parameter, based on ControlContext.heatopt.
Option Strict Off
Option Explicit On

Partial Public Class RCSTR3Conf
    Inherits DynamicsShared.UserControlBase


#Region "Utility Object Declarations"
    'end Utility Object declarations'

#End Region

    '-----------------------------------------------------------
    'Numeric text box key handling
    '-----------------------------------------------------------

    Private Sub txtad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtad.KeyPress
        ' alpha_dash has no unit combo box, so a literal unit label is passed instead of a combo's
        ' Text.
        Utils.Numbox_key(txtad, ControlContext.Resolve("alpha_dash"), e, "Current Units")
    End Sub

    Private Sub txtTmed_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTmed.KeyPress
        ' Dynamic and LMTD bind this box to Tmed_out, and every other heatopt value binds it to
        ' T_med. txtTmed_LostFocus repeats this exact test, and both must change together or
        ' keystrokes and the stored value would refer to different parameters.
        If ControlContext.heatopt.value = "Dynamic" Or ControlContext.heatopt.value = "LMTD" Then
            Utils.Numbox_key(txtTmed, ControlContext.Resolve("Tmed_out"), e, cboTmeduom.Text)
        Else
            ' Any other heatopt value lands here, and cboTmeduom still supplies the units, so both
            ' branches share one unit combo.
            Utils.Numbox_key(txtTmed, ControlContext.Resolve("T_med"), e, cboTmeduom.Text)
        End If
    End Sub

    Private Sub txtTmedin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTmedin.KeyPress
        ' The inlet medium temperature has its own unit combo, separate from cboTmeduom, so inlet
        ' and outlet can use different units.
        Utils.Numbox_key(txtTmedin, ControlContext.Resolve("Tmed_in"), e, cboTmedinuom.Text)
    End Sub

    Private Sub txtUA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUA.KeyPress
        ' The unit string is taken from cboUAuom at each key press, so changing that combo changes
        ' the units the next keystroke is checked against.
        Utils.Numbox_key(txtUA, ControlContext.Resolve("UA"), e, cboUAuom.Text)
    End Sub


    Private Sub txtL_UA_Top_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtL_UA_Top.KeyPress
        ' The top and bottom L_UA boxes each carry their own unit combo and parameter.
        Utils.Numbox_key(txtL_UA_Top, ControlContext.Resolve("L_UA_Top"), e, cboL_UA_Topuom.Text)
    End Sub

    Private Sub txtL_UA_Bot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtL_UA_Bot.KeyPress
        Utils.Numbox_key(txtL_UA_Bot, ControlContext.Resolve("L_UA_Bot"), e, cboL_UA_Botuom.Text)
    End Sub

    Private Sub txtTcool_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTcool.KeyPress
        ' The cooling-side boxes follow the same pattern as the heating side, with a separate
        ' parameter and unit combo for each.
        Utils.Numbox_key(txtTcool, ControlContext.Resolve("Tcool"), e, cbotcooluom.Text)
    End Sub

    Private Sub txtTcool_in_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttcool_in.KeyPress
        ' Visual Basic names are case-insensitive, so txttcool_in and cbotcool_inuom refer to the
        ' same controls that the handler name spells with capitals.
        Utils.Numbox_key(txttcool_in, ControlContext.Resolve("Tcool_in"), e, cbotcool_inuom.Text)
    End Sub

    Private Sub txtUAcool_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtuacool.KeyPress
        ' The same case-insensitive naming applies: txtuacool is the control that the handler name
        ' calls txtUAcool.
        Utils.Numbox_key(txtuacool, ControlContext.Resolve("UAcool"), e, cbouacooluom.Text)
    End Sub

    Private Sub txtL_UACool_Top_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtL_UACool_Top.KeyPress
        Utils.Numbox_key(txtL_UACool_Top, ControlContext.Resolve("L_UACool_Top"), e, cboL_UACool_Topuom.Text)
    End Sub

    Private Sub txtL_UACool_Bot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtL_UACool_Bot.KeyPress
        ' The bottom cooling length box pairs with Top in the same way that L_UA_Bot pairs with
        ' L_UA_Top.
        Utils.Numbox_key(txtL_UACool_Bot, ControlContext.Resolve("L_UACool_Bot"), e, cboL_UACool_Botuom.Text)
    End Sub

    Private Sub txtuamb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtuamb.KeyPress
        ' This box stores into the parameter resolved as "Uenv", and the matching LostFocus
        ' handler uses the same name.
        Utils.Numbox_key(txtuamb, ControlContext.Resolve("Uenv"), e, cbouambuom.Text)
    End Sub

    '-----------------------------------------------------------
    'Numeric text box check and store on LostFocus
    '-----------------------------------------------------------

    Private Sub txtad_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtad.LostFocus
        ' Mirrors txtad_KeyPress, with the same parameter and the same fixed unit label.
        Utils.Numbox_CheckandSet(txtad, ControlContext.Resolve("alpha_dash"), "Current Units")
    End Sub

    Private Sub txtTmed_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTmed.LostFocus
        ' Same heatopt test as in txtTmed_KeyPress. The Or operator evaluates both sides, so
        ' heatopt.value is read twice.
        If ControlContext.heatopt.value = "Dynamic" Or ControlContext.heatopt.value = "LMTD" Then
            Utils.Numbox_CheckandSet(txtTmed, ControlContext.Resolve("Tmed_out"), cboTmeduom.Text)
        Else
            Utils.Numbox_CheckandSet(txtTmed, ControlContext.Resolve("T_med"), cboTmeduom.Text)
        End If
    End Sub

    Private Sub txtTmedin_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTmedin.LostFocus
        ' The LostFocus handlers use the same parameter names and unit combos as the KeyPress
        ' handlers above.
        Utils.Numbox_CheckandSet(txtTmedin, ControlContext.Resolve("Tmed_in"), cboTmedinuom.Text)
    End Sub

    Private Sub txtUA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUA.LostFocus
        Utils.Numbox_CheckandSet(txtUA, ControlContext.Resolve("UA"), cboUAuom.Text)
    End Sub


    Private Sub txtL_UA_Top_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtL_UA_Top.LostFocus
        Utils.Numbox_CheckandSet(txtL_UA_Top, ControlContext.Resolve("L_UA_Top"), cboL_UA_Topuom.Text)
    End Sub

    Private Sub txtL_UA_Bot_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtL_UA_Bot.LostFocus
        Utils.Numbox_CheckandSet(txtL_UA_Bot, ControlContext.Resolve("L_UA_Bot"), cboL_UA_Botuom.Text)
    End Sub

    Private Sub txtTcool_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTcool.LostFocus
        Utils.Numbox_CheckandSet(txtTcool, ControlContext.Resolve("Tcool"), cbotcooluom.Text)
    End Sub

    Private Sub txtTcool_in_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttcool_in.LostFocus
        Utils.Numbox_CheckandSet(txttcool_in, ControlContext.Resolve("Tcool_in"), cbotcool_inuom.Text)
    End Sub

    Private Sub txtUAcool_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtuacool.LostFocus
        ' This is the same control as txtuacool in the KeyPress section, and it resolves the same
        ' "UAcool" name.
        Utils.Numbox_CheckandSet(txtuacool, ControlContext.Resolve("UAcool"), cbouacooluom.Text)
    End Sub

    Private Sub txtL_UACool_Top_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtL_UACool_Top.LostFocus
        Utils.Numbox_CheckandSet(txtL_UACool_Top, ControlContext.Resolve("L_UACool_Top"), cboL_UACool_Topuom.Text)
    End Sub

    Private Sub txtL_UACool_Bot_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtL_UACool_Bot.LostFocus
        Utils.Numbox_CheckandSet(txtL_UACool_Bot, ControlContext.Resolve("L_UACool_Bot"), cboL_UACool_Botuom.Text)
    End Sub

    Private Sub txtuamb_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtuamb.LostFocus
        ' Each numeric box has one KeyPress and one LostFocus handler, and a new box needs both,
        ' with a matching parameter name and unit source.
        Utils.Numbox_CheckandSet(txtuamb, ControlContext.Resolve("Uenv"), cbouambuom.Text)
    End Sub
End Class
