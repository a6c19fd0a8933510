Partial Public Class RCSTRConf
	Inherits DynamicsShared.UserControlBase
	Private Sub txtmwall_LostFocus(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtmwall.LostFocus
		' The unit is read from the combo at the moment focus leaves, so the entry is taken in
		' whatever unit the combo shows then.
		Utils.Numbox_CheckandSet(txtmwall, ControlContext.Resolve("EquipMass"), cbomwalluom.Text)
	End Sub
	''' <summary>
	''' Each box pairs a KeyPress handler and a LostFocus handler that must name the same model key
	''' and the same unit combo. If they differ, the keystroke check and the focus-loss check act on
	''' different fields or units. The key is a plain string, so a misspelling still compiles and
	''' only shows at run time.
	''' </summary>
	Private Sub txtpress_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtpress.KeyPress
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_key(txtpress, ControlContext.Resolve("p"), eventArgs, cbopressuom.Text)
	End Sub
	''' <summary>
	''' This runs the focus-loss check with the same key "p" and pressure unit combo as the KeyPress
	''' handler above.
	''' </summary>
	Private Sub txtpress_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtpress.LostFocus
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_CheckandSet(txtpress, ControlContext.Resolve("p"), cbopressuom.Text)
	End Sub
	Private Sub txtQr_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtQr.KeyPress
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_key(txtQr, ControlContext.Resolve("qr"), eventArgs, cboQruom.Text)
	End Sub
	Private Sub txtQr_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtQr.LostFocus
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_CheckandSet(txtQr, ControlContext.Resolve("qr"), cboQruom.Text)
	End Sub
	Private Sub txtQcoolr_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtQcoolr.KeyPress
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_key(txtQcoolr, ControlContext.Resolve("Qcoolr"), eventArgs, cboQcoolruom.Text)
	End Sub
	Private Sub txtQcoolr_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtQcoolr.LostFocus
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_CheckandSet(txtQcoolr, ControlContext.Resolve("Qcoolr"), cboQcoolruom.Text)
	End Sub
	Private Sub txttemp_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txttemp.KeyPress
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_key(txttemp, ControlContext.Resolve("T"), eventArgs, cbotempuom.Text)
	End Sub
	Private Sub txttemp_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txttemp.LostFocus
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_CheckandSet(txttemp, ControlContext.Resolve("T"), cbotempuom.Text)
	End Sub
	Private Sub txtTvent_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTvent.KeyPress
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_key(txtTvent, ControlContext.Resolve("tvent"), eventArgs, cboTventuom.Text)
	End Sub
	Private Sub txtTvent_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTvent.LostFocus
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_CheckandSet(txtTvent, ControlContext.Resolve("tvent"), cboTventuom.Text)
	End Sub
	Private Sub txtulwall_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtulwall.KeyPress
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_key(txtulwall, ControlContext.Resolve("ul_wall"), eventArgs, cboulwalluom.Text)
	End Sub
	Private Sub txtulwall_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtulwall.LostFocus
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_CheckandSet(txtulwall, ControlContext.Resolve("ul_wall"), cboulwalluom.Text)
	End Sub
	''' <summary>
	''' Stream counts use the integer helpers, which take no unit argument, unlike the numeric boxes
	''' on this panel. Each key and focus-loss handler for a count ends by calling
	''' chkRcstrswt_Click.
	''' </summary>
	Private Sub txtpowids_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtpowids.KeyPress
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Intbox_key(txtpowids, ControlContext.Resolve("nprid"), eventArgs)
        ' KeyPress fires before the typed character reaches the text box, so this rerun sees the
        ' text as Intbox_key leaves it, which may not yet include the new digit. The LostFocus
        ' handler reruns it on the final entry.
        chkRcstrswt_Click()
    End Sub
	Private Sub txtpowids_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtpowids.LostFocus
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Intbox_CheckandSet(txtpowids, ControlContext.Resolve("nprid"))
        ' This runs after the count is checked, so whatever chkRcstrswt_Click derives from the
        ' stream counts follows the value the box holds when focus leaves.
        chkRcstrswt_Click()
    End Sub
	Private Sub txtlhhwids_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtlhhwids.KeyPress
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Intbox_key(txtlhhwids, ControlContext.Resolve("nlrid"), eventArgs)
        ' This uses the same order as the other count boxes: the integer step first, then
        ' chkRcstrswt_Click.
        chkRcstrswt_Click()
    End Sub
	Private Sub txtlhhwids_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtlhhwids.LostFocus
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Intbox_CheckandSet(txtlhhwids, ControlContext.Resolve("nlrid"))
        chkRcstrswt_Click()
    End Sub
	Private Sub txtusrids_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtusrids.KeyPress
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Intbox_key(txtusrids, ControlContext.Resolve("nurid"), eventArgs)
        ' This uses the same order as the other count boxes: the integer step first, then
        ' chkRcstrswt_Click.
        chkRcstrswt_Click()
    End Sub
	Private Sub txtusrids_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtusrids.LostFocus
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Intbox_CheckandSet(txtusrids, ControlContext.Resolve("nurid"))
        chkRcstrswt_Click()
    End Sub
	Private Sub txtvoll_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtvoll.KeyPress
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_key(txtvoll, ControlContext.Resolve("Vl"), eventArgs, cbovolluom.Text)
	End Sub
	Private Sub txtvoll_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtvoll.LostFocus
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_CheckandSet(txtvoll, ControlContext.Resolve("Vl"), cbovolluom.Text)
	End Sub
	''' <summary>
	''' "Mm" here and "m" for the moles box are separate keys that differ by a letter and by case.
	''' Keep each one with its own box and unit combo.
	''' </summary>
	Private Sub txttmass_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txttmass.KeyPress
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_key(txttmass, ControlContext.Resolve("Mm"), eventArgs, cbotmassuom.Text)
	End Sub
	Private Sub txttmass_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txttmass.LostFocus
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_CheckandSet(txttmass, ControlContext.Resolve("Mm"), cbotmassuom.Text)
	End Sub
	''' <summary>
	''' The key is "m", not the "Mm" used by the mass box. Both handlers for this box must use "m"
	''' with cbotmolesuom.
	''' </summary>
	Private Sub txttmoles_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txttmoles.KeyPress
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_key(txttmoles, ControlContext.Resolve("m"), eventArgs, cbotmolesuom.Text)
	End Sub
	Private Sub txttmoles_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txttmoles.LostFocus
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_CheckandSet(txttmoles, ControlContext.Resolve("m"), cbotmolesuom.Text)
	End Sub
	''' <summary>
	''' This field has no unit combo on the panel, so the fixed text "Current Units" takes the place
	''' of a combo's text. Keep it identical in the LostFocus handler below, or the two handlers
	''' would treat the entry differently.
	''' </summary>
	Private Sub txtad_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtad.KeyPress
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_key(txtad, ControlContext.Resolve("alpha_dash"), eventArgs, "Current Units")
	End Sub
	Private Sub txtad_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtad.LostFocus
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_CheckandSet(txtad, ControlContext.Resolve("alpha_dash"), "Current Units")
	End Sub
	''' <summary>
	''' "T_med" has its own unit combo, separate from cbotempuom, so the medium temperature and the
	''' reactor temperature can be entered in different units.
	''' </summary>
	Private Sub txtTmed_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTmed.KeyPress
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_key(txtTmed, ControlContext.Resolve("T_med"), eventArgs, cboTmeduom.Text)
	End Sub
	Private Sub txtTmed_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTmed.LostFocus
		'UPGRADE_WARNING: Couldn't resolve default property of object ControlContext.Resolve(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		Utils.Numbox_CheckandSet(txtTmed, ControlContext.Resolve("T_med"), cboTmeduom.Text)
	End Sub
End Class
