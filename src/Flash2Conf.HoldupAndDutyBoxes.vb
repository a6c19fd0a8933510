' Wires the keyboard and focus events of this control's entry boxes to shared Utils helpers,
' pairing each text box with a parameter looked up by string key through ControlContext.Resolve.
' Each keystroke is handed to Utils.Numbox_key, or to Utils.Intbox_key for the one integer box,
' together with the event args. When a box loses focus, the matching CheckandSet helper is called
' with the same box and key. Each real-valued box also passes the Text of its unit combo, read at
' the moment the event fires, so the unit in force is whatever is selected then. The integer box
' takes no unit, and after both of its handlers it also reruns chkRcstrswt_Click.
Partial Public Class Flash2Conf
    Inherits DynamicsShared.UserControlBase

    ''' <summary>
    ''' The parameter is resolved again by the key "L_Tank" on every keystroke rather than held in a
    ''' field, so each call works with whatever ControlContext returns at that moment.
    ''' </summary>
    Private Sub txtlength_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtlength.KeyPress

        Utils.Numbox_key(txtlength, ControlContext.Resolve("L_Tank"), e, cbolenguom.Text)
    End Sub

    ''' <summary>
    ''' This pairs with the KeyPress handler above, using the same box, the same "L_Tank" key and
    ''' the same unit combo. It runs once, when focus leaves, with the box's full text in place.
    ''' </summary>
    Private Sub txtlength_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtlength.LostFocus

        Utils.Numbox_CheckandSet(txtlength, ControlContext.Resolve("L_Tank"), cbolenguom.Text)
    End Sub

    Private Sub txtMassMed_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMassMed.KeyPress
        Utils.Numbox_key(txtMassMed, ControlContext.Resolve("Mass_med"), e, cboMassMedUOM.Text)
    End Sub

    Private Sub txtMassMed_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMassMed.LostFocus
        Utils.Numbox_CheckandSet(txtMassMed, ControlContext.Resolve("Mass_med"), cboMassMedUOM.Text)
    End Sub

    Private Sub txtmint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmint.KeyPress
        Utils.Numbox_key(txtmint, ControlContext.Resolve("M_int"), e, cbomintuom.Text)
    End Sub

    Private Sub txtmint_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmint.LostFocus
        Utils.Numbox_CheckandSet(txtmint, ControlContext.Resolve("M_int"), cbomintuom.Text)
    End Sub

    ''' <summary>
    ''' The handler is named txtmwall, but the Handles clause binds it to MwallTextBox, and it
    ''' passes the key "M_Vessel" with the unit from cbomwalluom.
    ''' </summary>
    Private Sub txtmwall_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MwallTextBox.KeyPress
        Utils.Numbox_key(MwallTextBox, ControlContext.Resolve("M_Vessel"), e, cbomwalluom.Text)
    End Sub

    Private Sub txtmwall_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MwallTextBox.LostFocus
        Utils.Numbox_CheckandSet(MwallTextBox, ControlContext.Resolve("M_Vessel"), cbomwalluom.Text)
    End Sub

    Private Sub txtpress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpress.KeyPress
        Utils.Numbox_key(txtpress, ControlContext.Resolve("p"), e, cbopressuom.Text)
    End Sub

    Private Sub txtpress_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpress.LostFocus
        Utils.Numbox_CheckandSet(txtpress, ControlContext.Resolve("p"), cbopressuom.Text)
    End Sub

    Private Sub txtQr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQr.KeyPress
        Utils.Numbox_key(txtQr, ControlContext.Resolve("qr"), e, cboQruom.Text)
    End Sub

    Private Sub txtQr_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQr.LostFocus
        Utils.Numbox_CheckandSet(txtQr, ControlContext.Resolve("qr"), cboQruom.Text)
    End Sub

    ''' <summary>
    ''' As with the wall mass box, the Handles clause rather than the method name ties this handler
    ''' to QcoolRoomTextBox, and the unit comes from QcoolRoomUnitCombo.
    ''' </summary>
    Private Sub txtQcoolr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QcoolRoomTextBox.KeyPress
        Utils.Numbox_key(QcoolRoomTextBox, ControlContext.Resolve("Qcoolr"), e, QcoolRoomUnitCombo.Text)
    End Sub

    Private Sub txtQcoolr_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles QcoolRoomTextBox.LostFocus
        Utils.Numbox_CheckandSet(QcoolRoomTextBox, ControlContext.Resolve("Qcoolr"), QcoolRoomUnitCombo.Text)
    End Sub


    Private Sub txttemp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttemp.KeyPress
        Utils.Numbox_key(txttemp, ControlContext.Resolve("T"), e, cbotempuom.Text)
    End Sub

    Private Sub txttemp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttemp.LostFocus
        Utils.Numbox_CheckandSet(txttemp, ControlContext.Resolve("T"), cbotempuom.Text)
    End Sub

    ''' <summary>
    ''' This resolves the same "T" key as txttemp above but reads its own unit combo, so both boxes
    ''' are handed one parameter entry, each in the unit its own combo shows.
    ''' </summary>
    Private Sub txtProcessTemp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtProcessTemp.KeyPress
        Utils.Numbox_key(txtProcessTemp, ControlContext.Resolve("T"), e, cboProcessTempuom.Text)
    End Sub

    Private Sub txtProcessTemp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProcessTemp.LostFocus
        Utils.Numbox_CheckandSet(txtProcessTemp, ControlContext.Resolve("T"), cboProcessTempuom.Text)
    End Sub

    Private Sub txtTvent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTvent.KeyPress
        Utils.Numbox_key(txtTvent, ControlContext.Resolve("tvent"), e, cboTventuom.Text)


    End Sub

    Private Sub txtTvent_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTvent.LostFocus
        Utils.Numbox_CheckandSet(txtTvent, ControlContext.Resolve("tvent"), cboTventuom.Text)


    End Sub

    Private Sub txtulwall_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtulwall.KeyPress
        Utils.Numbox_key(txtulwall, ControlContext.Resolve("ul_wall"), e, cboulwalluom.Text)
    End Sub

    Private Sub txtulwall_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtulwall.LostFocus
        Utils.Numbox_CheckandSet(txtulwall, ControlContext.Resolve("ul_wall"), cboulwalluom.Text)
    End Sub

    ''' <summary>
    ''' Only this box uses the integer helpers, which take no unit argument. In Windows Forms,
    ''' KeyPress fires before the typed character enters Text, so chkRcstrswt_Click here sees the
    ''' box as it was before this key.
    ''' </summary>
    Private Sub txtusrids_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtusrids.KeyPress
        Utils.Intbox_key(txtusrids, ControlContext.Resolve("nurid"), e)
        chkRcstrswt_Click()
    End Sub
    ''' <summary>
    ''' After the integer check on leaving the box, chkRcstrswt_Click runs again, this time with the
    ''' box holding its completed text.
    ''' </summary>
    Private Sub txtusrids_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtusrids.LostFocus
        Utils.Intbox_CheckandSet(txtusrids, ControlContext.Resolve("nurid"))
        chkRcstrswt_Click()
    End Sub

    Private Sub txtvoll_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtvoll.KeyPress
        Utils.Numbox_key(txtvoll, ControlContext.Resolve("Vl"), e, cbovolluom.Text)
    End Sub

    Private Sub txtvoll_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtvoll.LostFocus
        Utils.Numbox_CheckandSet(txtvoll, ControlContext.Resolve("Vl"), cbovolluom.Text)
    End Sub
    ''' <summary>
    ''' This box passes "Mm" while the moles box below passes "m". The two strings differ only in
    ''' letter case and are handed to ControlContext.Resolve exactly as written.
    ''' </summary>
    Private Sub txttmass_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttmass.KeyPress
        Utils.Numbox_key(txttmass, ControlContext.Resolve("Mm"), e, cbotmassuom.Text)
    End Sub

    Private Sub txttmass_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttmass.LostFocus
        Utils.Numbox_CheckandSet(txttmass, ControlContext.Resolve("Mm"), cbotmassuom.Text)
    End Sub

    ''' <summary>
    ''' The unit for this parameter is read from cbotmolesuom at each keystroke and again on leaving
    ''' the box.
    ''' </summary>
    Private Sub txttmoles_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttmoles.KeyPress
        Utils.Numbox_key(txttmoles, ControlContext.Resolve("m"), e, cbotmolesuom.Text)
    End Sub

    Private Sub txttmoles_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttmoles.LostFocus
        Utils.Numbox_CheckandSet(txttmoles, ControlContext.Resolve("m"), cbotmolesuom.Text)
    End Sub

End Class
