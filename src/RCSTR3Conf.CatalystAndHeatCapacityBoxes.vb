Imports DynamicsShared

Partial Public Class RCSTR3Conf
    Inherits DynamicsShared.UserControlBase

#Region " Event Handlers "
    ''' <summary>
    ''' Catalyst density is checked only when the field loses focus, because no KeyPress handler is
    ''' bound to txtCatDens.
    ''' </summary>
    Private Sub txtCatDens_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCatDens.LostFocus
        ' The unit comes from cboDensUOM.Text at the moment focus leaves the box. With no
        ' keystroke handler, any character can be typed, and the text is only passed on when the
        ' user moves away from the field.
        Utils.Numbox_CheckandSet(txtCatDens, ControlContext.Resolve("CatDensity"), cboDensUOM.Text)
    End Sub

    ''' <summary>
    ''' Each field pairs a KeyPress handler with a LostFocus handler. Both must use the same model
    ''' key and the same unit source, or keystroke checking and the stored value can disagree.
    ''' </summary>
    Private Sub txtconstk1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtconstk1.KeyPress
        ' The model key is a string resolved at run time, so the compiler does not catch a
        ' misspelt key.
        Utils.Numbox_key(txtconstk1, ControlContext.Resolve("Cat_k1"), e, "Current Units")
    End Sub

    ''' <summary>
    ''' Passes the same control, resolved key and unit string as the KeyPress handler above, just
    ''' without the key event argument. Each LostFocus handler below mirrors its KeyPress partner
    ''' this way.
    ''' </summary>
    Private Sub txtconstk1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtconstk1.LostFocus
        Utils.Numbox_CheckandSet(txtconstk1, ControlContext.Resolve("Cat_k1"), "Current Units")
    End Sub

    ''' <summary>
    ''' The constants k1 to k4 differ only in the control and in the key suffix Cat_k1 to Cat_k4. A
    ''' new constant field needs both a KeyPress and a LostFocus handler with a matching key.
    ''' </summary>
    Private Sub txtconstk2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtconstk2.KeyPress
        Utils.Numbox_key(txtconstk2, ControlContext.Resolve("Cat_k2"), e, "Current Units")
    End Sub

    ''' <summary>
    ''' Uses the fixed string "Current Units" rather than a combo box's text, so the unit passed for
    ''' this field cannot be changed from this form.
    ''' </summary>
    Private Sub txtconstk2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtconstk2.LostFocus
        Utils.Numbox_CheckandSet(txtconstk2, ControlContext.Resolve("Cat_k2"), "Current Units")
    End Sub

    ''' <summary>
    ''' Same pattern with key Cat_k3 and the fixed "Current Units" string.
    ''' </summary>
    Private Sub txtconstk3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtconstk3.KeyPress
        Utils.Numbox_key(txtconstk3, ControlContext.Resolve("Cat_k3"), e, "Current Units")
    End Sub

    Private Sub txtconstk3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtconstk3.LostFocus
        Utils.Numbox_CheckandSet(txtconstk3, ControlContext.Resolve("Cat_k3"), "Current Units")
    End Sub

    ''' <summary>
    ''' Same pattern with key Cat_k4. Copying this pair for a new constant means changing the
    ''' control name in three places: the Handles clause, the first argument and the key.
    ''' </summary>
    Private Sub txtconstk4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtconstk4.KeyPress
        Utils.Numbox_key(txtconstk4, ControlContext.Resolve("Cat_k4"), e, "Current Units")
    End Sub

    Private Sub txtconstk4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtconstk4.LostFocus
        Utils.Numbox_CheckandSet(txtconstk4, ControlContext.Resolve("Cat_k4"), "Current Units")
    End Sub

    ''' <summary>
    ''' The key is Cat_n, with no k prefix. It still takes the fixed "Current Units" string like the
    ''' k constants.
    ''' </summary>
    Private Sub txtconstn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtconstn.KeyPress
        Utils.Numbox_key(txtconstn, ControlContext.Resolve("Cat_n"), e, "Current Units")
    End Sub

    Private Sub txtconstn_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtconstn.LostFocus
        Utils.Numbox_CheckandSet(txtconstn, ControlContext.Resolve("Cat_n"), "Current Units")
    End Sub

    ''' <summary>
    ''' This pair uses the combo box text, like catalyst density, rather than the fixed string.
    ''' </summary>
    Private Sub txtcpint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcpint.KeyPress
        ' The unit is read from the combo box when the event fires, so the value is stored in
        ' whatever unit is shown as the field is left. Changing the combo box later does not
        ' re-store the value here.
        Utils.Numbox_key(txtcpint, ControlContext.Resolve("Cp_int"), e, cbocpintuom.Text)
    End Sub

    Private Sub txtcpint_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcpint.LostFocus
        Utils.Numbox_CheckandSet(txtcpint, ControlContext.Resolve("Cp_int"), cbocpintuom.Text)
    End Sub

    ''' <summary>
    ''' The handler name differs from the control name. The Handles clause, not the name, binds it
    ''' to CpWallTextBox.
    ''' </summary>
    Private Sub txtcpwall_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CpWallTextBox.KeyPress
        ' The model key Cp_Vessel shares no wording with the control or handler names. Renaming
        ' the control must leave this string unchanged.
        Utils.Numbox_key(CpWallTextBox, ControlContext.Resolve("Cp_Vessel"), e, CpWallUomComboBox.Text)
    End Sub

    Private Sub txtcpwall_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CpWallTextBox.LostFocus
        Utils.Numbox_CheckandSet(CpWallTextBox, ControlContext.Resolve("Cp_Vessel"), CpWallUomComboBox.Text)
    End Sub

    ''' <summary>
    ''' Cat_deact joins the group of fields that pass "Current Units" instead of a combo box's text.
    ''' </summary>
    Private Sub txtdeaconst_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdeaconst.KeyPress
        Utils.Numbox_key(txtdeaconst, ControlContext.Resolve("Cat_deact"), e, "Current Units")
    End Sub

    Private Sub txtdeaconst_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdeaconst.LostFocus
        Utils.Numbox_CheckandSet(txtdeaconst, ControlContext.Resolve("Cat_deact"), "Current Units")
    End Sub

    ''' <summary>
    ''' Diameter takes its unit from cbodiamuom at event time. A conversion therefore depends on
    ''' which unit is selected when the key is pressed or focus is lost.
    ''' </summary>
    Private Sub txtdiam_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdiam.KeyPress
        Utils.Numbox_key(txtdiam, ControlContext.Resolve("diam"), e, cbodiamuom.Text)
    End Sub

    Private Sub txtdiam_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdiam.LostFocus
        Utils.Numbox_CheckandSet(txtdiam, ControlContext.Resolve("diam"), cbodiamuom.Text)
    End Sub

    ''' <summary>
    ''' The key fl_med differs from the control name txtflm. Search for the key string, not the
    ''' control name, when tracing where this value is used.
    ''' </summary>
    Private Sub txtflm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtflm.KeyPress
        Utils.Numbox_key(txtflm, ControlContext.Resolve("fl_med"), e, cboflmuom.Text)
    End Sub

    Private Sub txtflm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtflm.LostFocus
        Utils.Numbox_CheckandSet(txtflm, ControlContext.Resolve("fl_med"), cboflmuom.Text)
    End Sub

    ''' <summary>
    ''' heatcp and its unit combo cboheatcpuom follow the same combo-driven pattern as diam and
    ''' fl_med.
    ''' </summary>
    Private Sub txtheatcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtheatcp.KeyPress
        Utils.Numbox_key(txtheatcp, ControlContext.Resolve("heatcp"), e, cboheatcpuom.Text)
    End Sub

    Private Sub txtheatcp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtheatcp.LostFocus
        Utils.Numbox_CheckandSet(txtheatcp, ControlContext.Resolve("heatcp"), cboheatcpuom.Text)
    End Sub

    ''' <summary>
    ''' Control and combo names here are FmCoolTextBox and FmCoolUomComboBox, while the key is
    ''' lowercase fmcool. Keep the key's exact spelling and case when editing.
    ''' </summary>
    Private Sub txtfmcool_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FmCoolTextBox.KeyPress
        Utils.Numbox_key(FmCoolTextBox, ControlContext.Resolve("fmcool"), e, FmCoolUomComboBox.Text)
    End Sub

    Private Sub txtfmcool_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FmCoolTextBox.LostFocus
        Utils.Numbox_CheckandSet(FmCoolTextBox, ControlContext.Resolve("fmcool"), FmCoolUomComboBox.Text)
    End Sub

    ''' <summary>
    ''' cpcool is bound by its Handles clause to CpCoolTextBox. Its unit comes from
    ''' CpCoolUomComboBox in both handlers.
    ''' </summary>
    Private Sub txtcpcool_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CpCoolTextBox.KeyPress
        Utils.Numbox_key(CpCoolTextBox, ControlContext.Resolve("cpcool"), e, CpCoolUomComboBox.Text)
    End Sub

    Private Sub txtcpcool_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CpCoolTextBox.LostFocus
        Utils.Numbox_CheckandSet(CpCoolTextBox, ControlContext.Resolve("cpcool"), CpCoolUomComboBox.Text)
    End Sub

    ''' <summary>
    ''' The control is named txtlamda but the key is lambdaheat. The two spellings are independent,
    ''' and changing either one to match the other would break the binding or the lookup.
    ''' </summary>
    Private Sub txtlamda_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtlamda.KeyPress
        Utils.Numbox_key(txtlamda, ControlContext.Resolve("lambdaheat"), e, cbolamdauom.Text)
    End Sub

    ''' <summary>
    ''' Last field in the region. It uses the same key and unit source as its KeyPress handler, so
    ''' both paths refer to one model entry.
    ''' </summary>
    Private Sub txtlamda_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtlamda.LostFocus
        Utils.Numbox_CheckandSet(txtlamda, ControlContext.Resolve("lambdaheat"), cbolamdauom.Text)
    End Sub

#End Region

End Class
