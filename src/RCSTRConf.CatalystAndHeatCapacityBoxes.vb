' Binds the reactor configuration's numeric text boxes to entries looked up by string key through
' ControlContext.Resolve. These boxes hold catalyst constants, heat capacities, masses, dimensions
' and coolant data. KeyPress handlers pass the keystroke's event args, the box, its resolved entry
' and a unit label to Utils.Numbox_key. LostFocus handlers pass the same box, entry and unit label
' to Utils.Numbox_CheckandSet. The unit label is either the Text of the matching unit combo box,
' read when the event fires, or the fixed text "Current Units" for the catalyst constants.
Partial Public Class RCSTRConf
    Inherits DynamicsShared.UserControlBase

    ''' <summary>
    ''' The key "Cat_n" and the label "Current Units" must match those in the LostFocus handler
    ''' below so that both calls work on one entry; renaming the key in only one handler would split
    ''' them.
    ''' </summary>
    Private Sub txtconstn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtconstn.KeyPress
        Utils.Numbox_key(txtconstn, ControlContext.Resolve("Cat_n"), e, "Current Units")
    End Sub

    ''' <summary>
    ''' Resolve is called again here instead of reusing a value from KeyPress, so the entry used is
    ''' whatever "Cat_n" maps to at the moment focus leaves.
    ''' </summary>
    Private Sub txtconstn_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtconstn.LostFocus
        Utils.Numbox_CheckandSet(txtconstn, ControlContext.Resolve("Cat_n"), "Current Units")
    End Sub

    ''' <summary>
    ''' The unit label is cbocpintuom's Text at keystroke time, so if the user switches the combo
    ''' box, later calls pass the new label.
    ''' </summary>
    Private Sub txtcpint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcpint.KeyPress
        Utils.Numbox_key(txtcpint, ControlContext.Resolve("Cp_int"), e, cbocpintuom.Text)
    End Sub

    Private Sub txtcpint_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcpint.LostFocus
        Utils.Numbox_CheckandSet(txtcpint, ControlContext.Resolve("Cp_int"), cbocpintuom.Text)
    End Sub

    Private Sub txtcpwall_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcpwall.KeyPress
        Utils.Numbox_key(txtcpwall, ControlContext.Resolve("EquipCp"), e, cbocpwalluom.Text)
    End Sub

    Private Sub txtcpwall_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcpwall.LostFocus
        Utils.Numbox_CheckandSet(txtcpwall, ControlContext.Resolve("EquipCp"), cbocpwalluom.Text)
    End Sub

    ''' <summary>
    ''' Like the other catalyst constants, this box takes no unit from a combo box, so the same
    ''' fixed label goes to both calls.
    ''' </summary>
    Private Sub txtconstk4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtconstk4.KeyPress
        Utils.Numbox_key(txtconstk4, ControlContext.Resolve("Cat_k4"), e, "Current Units")
    End Sub

    Private Sub txtconstk4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtconstk4.LostFocus
        Utils.Numbox_CheckandSet(txtconstk4, ControlContext.Resolve("Cat_k4"), "Current Units")
    End Sub

    Private Sub txtlength_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtlength.KeyPress
        Utils.Numbox_key(txtlength, ControlContext.Resolve("l"), e, cbolenguom.Text)
    End Sub

    Private Sub txtlength_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtlength.LostFocus
        Utils.Numbox_CheckandSet(txtlength, ControlContext.Resolve("l"), cbolenguom.Text)
    End Sub

    Private Sub txtdiam_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdiam.KeyPress
        Utils.Numbox_key(txtdiam, ControlContext.Resolve("diam"), e, cbodiamuom.Text)
    End Sub

    Private Sub txtdiam_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdiam.LostFocus
        Utils.Numbox_CheckandSet(txtdiam, ControlContext.Resolve("diam"), cbodiamuom.Text)
    End Sub

    Private Sub txtconstk3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtconstk3.KeyPress
        Utils.Numbox_key(txtconstk3, ControlContext.Resolve("Cat_k3"), e, "Current Units")
    End Sub

    Private Sub txtconstk3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtconstk3.LostFocus
        Utils.Numbox_CheckandSet(txtconstk3, ControlContext.Resolve("Cat_k3"), "Current Units")
    End Sub

    ''' <summary>
    ''' Takes its unit label from cbomwalluom and its entry from the key "EquipMass".
    ''' </summary>
    Private Sub txtmwall_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmwall.KeyPress
        Utils.Numbox_key(txtmwall, ControlContext.Resolve("EquipMass"), e, cbomwalluom.Text)
    End Sub

    Private Sub txtcpcool_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcpcool.KeyPress
        Utils.Numbox_key(txtcpcool, ControlContext.Resolve("cpcool"), e, cbocpcooluom.Text)
    End Sub

    Private Sub txtcpcool_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcpcool.LostFocus
        Utils.Numbox_CheckandSet(txtcpcool, ControlContext.Resolve("cpcool"), cbocpcooluom.Text)
    End Sub

    Private Sub txtmint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmint.KeyPress
        Utils.Numbox_key(txtmint, ControlContext.Resolve("M_int"), e, cbomintuom.Text)
    End Sub

    Private Sub txtmint_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmint.LostFocus
        Utils.Numbox_CheckandSet(txtmint, ControlContext.Resolve("M_int"), cbomintuom.Text)
    End Sub

    Private Sub txtheatcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtheatcp.KeyPress
        Utils.Numbox_key(txtheatcp, ControlContext.Resolve("heatcp"), e, cboheatcpuom.Text)
    End Sub

    Private Sub txtheatcp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtheatcp.LostFocus
        Utils.Numbox_CheckandSet(txtheatcp, ControlContext.Resolve("heatcp"), cboheatcpuom.Text)
    End Sub

    ''' <summary>
    ''' Each handler names its own combo box, so copying a pair for a new field means changing the
    ''' text box, key and combo box together, or entries and units get mixed between fields.
    ''' </summary>
    Private Sub txtfmcool_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtfmcool.KeyPress
        Utils.Numbox_key(txtfmcool, ControlContext.Resolve("fmcool"), e, cbofmcooluom.Text)
    End Sub

    Private Sub txtfmcool_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfmcool.LostFocus
        Utils.Numbox_CheckandSet(txtfmcool, ControlContext.Resolve("fmcool"), cbofmcooluom.Text)
    End Sub

    ''' <summary>
    ''' The box is named txtdeaconst but resolves "Cat_deact"; the names need not agree, but the key
    ''' string here must match the one in the LostFocus handler.
    ''' </summary>
    Private Sub txtdeaconst_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdeaconst.KeyPress
        Utils.Numbox_key(txtdeaconst, ControlContext.Resolve("Cat_deact"), e, "Current Units")
    End Sub

    Private Sub txtdeaconst_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdeaconst.LostFocus
        Utils.Numbox_CheckandSet(txtdeaconst, ControlContext.Resolve("Cat_deact"), "Current Units")
    End Sub

    Private Sub txtflm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtflm.KeyPress
        Utils.Numbox_key(txtflm, ControlContext.Resolve("fl_med"), e, cboflmuom.Text)
    End Sub

    Private Sub txtflm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtflm.LostFocus
        Utils.Numbox_CheckandSet(txtflm, ControlContext.Resolve("fl_med"), cboflmuom.Text)
    End Sub

    ''' <summary>
    ''' The box name spells lamda while the key is "lambdaheat"; keep the key as written, since
    ''' Resolve is given this string.
    ''' </summary>
    Private Sub txtlamda_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtlamda.KeyPress
        Utils.Numbox_key(txtlamda, ControlContext.Resolve("lambdaheat"), e, cbolamdauom.Text)
    End Sub

    ''' <summary>
    ''' Uses the same key and the combo box's current Text as the KeyPress handler, so both steps
    ''' refer to one entry in one unit.
    ''' </summary>
    Private Sub txtlamda_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtlamda.LostFocus
        Utils.Numbox_CheckandSet(txtlamda, ControlContext.Resolve("lambdaheat"), cbolamdauom.Text)
    End Sub

End Class
