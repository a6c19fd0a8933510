' Links the heating, cooling and ambient text boxes of the Flash2Conf control to named parameters
' held by ControlContext. Each box has a KeyPress handler that sends the keystroke to
' Utils.Numbox_key and a LostFocus handler that sends the box to Utils.Numbox_CheckandSet. Both
' handlers of a pair get the same parameter, looked up by name through ControlContext.Resolve, and
' the same unit text. The unit text is read from the combo box paired with that field at the
' moment of each call. The only shared state read here is ControlContext, whose heatopt value
' decides which parameter the medium-temperature box edits.
Option Strict Off
Option Explicit On


Imports System.Math
Imports System.Object
Imports DynamicsShared

Partial Public Class Flash2Conf

    Inherits DynamicsShared.UserControlBase

    ''' <summary>
    ''' txtad has no unit combo box, so both of its handlers pass the fixed text "Current Units" as
    ''' the unit, and the key call and the check call always see the same unit string.
    ''' </summary>
    Private Sub txtad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtad.KeyPress

        Call Utils.Numbox_key(txtad, ControlContext.Resolve("alpha_dash"), e, "Current Units")


    End Sub

    Private Sub txtad_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtad.LostFocus

        Call Utils.Numbox_CheckandSet(txtad, ControlContext.Resolve("alpha_dash"), "Current Units")

    End Sub
    ''' <summary>
    ''' The heating option picks the target parameter. For "Dynamic" or "LMTD" the box edits
    ''' T_med_out, and for any other value it edits T_med. For example, with heatopt set to "LMTD",
    ''' a typed value goes to T_med_out and T_med is not touched. The LostFocus handler repeats this
    ''' test, so the two must change together, or the keystroke check and the commit could use
    ''' different parameters.
    ''' </summary>
    Private Sub txtTmed_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTmed.KeyPress

        If ControlContext.heatopt.value = "Dynamic" Or ControlContext.heatopt.value = "LMTD" Then

            Call Utils.Numbox_key(txtTmed, ControlContext.Resolve("T_med_out"), e, cboTmeduom.Text)

        Else

            Call Utils.Numbox_key(txtTmed, ControlContext.Resolve("T_med"), e, cboTmeduom.Text)
        End If


    End Sub

    ''' <summary>
    ''' This test is evaluated again at focus loss. If heatopt changed while the user was typing,
    ''' the value is checked and set against whichever parameter the current option selects.
    ''' </summary>
    Private Sub txtTmed_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTmed.LostFocus

        If ControlContext.heatopt.value = "Dynamic" Or ControlContext.heatopt.value = "LMTD" Then

            Call Utils.Numbox_CheckandSet(txtTmed, ControlContext.Resolve("T_med_out"), cboTmeduom.Text)

        Else

            Call Utils.Numbox_CheckandSet(txtTmed, ControlContext.Resolve("T_med"), cboTmeduom.Text)
        End If


    End Sub
    ''' <summary>
    ''' Unlike txtTmed, this box is always bound to T_med_in, whatever the heating option is.
    ''' </summary>
    Private Sub txtTmedin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTmedin.KeyPress

        Call Utils.Numbox_key(txtTmedin, ControlContext.Resolve("T_med_in"), e, cboTmedinuom.Text)

    End Sub
    Private Sub txtTmedin_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTmedin.LostFocus

        Call Utils.Numbox_CheckandSet(txtTmedin, ControlContext.Resolve("T_med_in"), cboTmedinuom.Text)

    End Sub
    ''' <summary>
    ''' UA and the two L_UA fields that follow each read their unit from their own combo box.
    ''' Changing one combo affects only the unit passed for its own field.
    ''' </summary>
    Private Sub txtUA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUA.KeyPress
        Call Utils.Numbox_key(txtUA, ControlContext.Resolve("UA"), e, cboUAuom.Text)

    End Sub
    Private Sub txtUA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUA.LostFocus
        Call Utils.Numbox_CheckandSet(txtUA, ControlContext.Resolve("UA"), cboUAuom.Text)

    End Sub
    Private Sub txtL_UA_Top_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtL_UA_Top.KeyPress
        Call Utils.Numbox_key(txtL_UA_Top, ControlContext.Resolve("L_UA_Top"), e, cboL_UA_Topuom.Text)

    End Sub
    Private Sub txtL_UA_Top_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtL_UA_Top.LostFocus
        Call Utils.Numbox_CheckandSet(txtL_UA_Top, ControlContext.Resolve("L_UA_Top"), cboL_UA_Topuom.Text)

    End Sub
    Private Sub txtL_UA_Bot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtL_UA_Bot.KeyPress
        Call Utils.Numbox_key(txtL_UA_Bot, ControlContext.Resolve("L_UA_Bot"), e, cboL_UA_Botuom.Text)

    End Sub
    Private Sub txtL_UA_Bot_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtL_UA_Bot.LostFocus
        Call Utils.Numbox_CheckandSet(txtL_UA_Bot, ControlContext.Resolve("L_UA_Bot"), cboL_UA_Botuom.Text)

    End Sub

    ''' <summary>
    ''' The cooling handlers follow the heating pattern for Tcool, Tcool_in, UAcool and its top and
    ''' bottom values. Tcool has no option test and always targets the Tcool parameter.
    ''' </summary>
    Private Sub txtTcool_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTcool.KeyPress
        Call Utils.Numbox_key(txtTcool, ControlContext.Resolve("Tcool"), e, cbotcooluom.Text)

    End Sub
    Private Sub txtTcool_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTcool.LostFocus
        Call Utils.Numbox_CheckandSet(txtTcool, ControlContext.Resolve("Tcool"), cbotcooluom.Text)

    End Sub
    ''' <summary>
    ''' The handler names use Tcool_in and UAcool, but the Handles clauses name txttcool_in and
    ''' txtuacool. Visual Basic identifiers ignore case, so these refer to the same controls.
    ''' </summary>
    Private Sub txtTcool_in_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttcool_in.KeyPress
        Call Utils.Numbox_key(txttcool_in, ControlContext.Resolve("Tcool_in"), e, cbotcool_inuom.Text)

    End Sub
    Private Sub txtTcool_in_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttcool_in.LostFocus
        Call Utils.Numbox_CheckandSet(txttcool_in, ControlContext.Resolve("Tcool_in"), cbotcool_inuom.Text)

    End Sub
    Private Sub txtUAcool_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtuacool.KeyPress
        Call Utils.Numbox_key(txtuacool, ControlContext.Resolve("UAcool"), e, cbouacooluom.Text)

    End Sub
    Private Sub txtUAcool_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtuacool.LostFocus
        Call Utils.Numbox_CheckandSet(txtuacool, ControlContext.Resolve("UAcool"), cbouacooluom.Text)

    End Sub
    Private Sub txtL_UACool_Top_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtL_UACool_Top.KeyPress
        Call Utils.Numbox_key(txtL_UACool_Top, ControlContext.Resolve("L_UACool_Top"), e, cboL_UACool_Topuom.Text)

    End Sub
    Private Sub txtL_UACool_Top_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtL_UACool_Top.LostFocus
        Call Utils.Numbox_CheckandSet(txtL_UACool_Top, ControlContext.Resolve("L_UACool_Top"), cboL_UACool_Topuom.Text)

    End Sub
    Private Sub txtL_UACool_Bot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtL_UACool_Bot.KeyPress
        Call Utils.Numbox_key(txtL_UACool_Bot, ControlContext.Resolve("L_UACool_Bot"), e, cboL_UACool_Botuom.Text)

    End Sub
    Private Sub txtL_UACool_Bot_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtL_UACool_Bot.LostFocus
        Call Utils.Numbox_CheckandSet(txtL_UACool_Bot, ControlContext.Resolve("L_UACool_Bot"), cboL_UACool_Botuom.Text)

    End Sub
    ''' <summary>
    ''' The ambient field txtuamb is stored under the parameter key Uenv, not a key derived from the
    ''' control name.
    ''' </summary>
    Private Sub txtuamb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtuamb.KeyPress
        Call Utils.Numbox_key(txtuamb, ControlContext.Resolve("Uenv"), e, cbouambuom.Text)

    End Sub
    Private Sub txtuamb_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtuamb.LostFocus
        Call Utils.Numbox_CheckandSet(txtuamb, ControlContext.Resolve("Uenv"), cbouambuom.Text)
    End Sub

End Class
