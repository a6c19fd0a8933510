Partial Public Class RCSTR3Conf
    Inherits DynamicsShared.UserControlBase

#Region "GUI Events"

    ''' <summary>
    ''' Each keystroke goes to Utils.Numbox_key with the value resolved under "l" and the length
    ''' unit combo's Text as it reads at that moment. The LostFocus handler below must use the same
    ''' key and combo so both paths address one value.
    ''' </summary>
    Private Sub txtlength_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtlength.KeyPress
        Utils.Numbox_key(txtlength, Me.ControlContext.Resolve("l"), e, cbolenguom.Text)
    End Sub
    ''' <summary>
    ''' On leaving the box, Utils.Numbox_CheckandSet gets the same box, resolved value and unit text
    ''' as the KeyPress handler. Resolve is called again on every event, not cached in a field.
    ''' </summary>
    Private Sub txtlength_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtlength.LostFocus
        Utils.Numbox_CheckandSet(txtlength, Me.ControlContext.Resolve("l"), cbolenguom.Text)
    End Sub

    Private Sub txtMassMed_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMassMed.KeyPress
        Utils.Numbox_key(txtMassMed, Me.ControlContext.Resolve("Mass_med"), e, cboMassMedUOM.Text)
    End Sub
    Private Sub txtMassMed_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMassMed.LostFocus
        Utils.Numbox_CheckandSet(txtMassMed, Me.ControlContext.Resolve("Mass_med"), cboMassMedUOM.Text)
    End Sub

    Private Sub txtmint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmint.KeyPress
        Utils.Numbox_key(txtmint, Me.ControlContext.Resolve("M_int"), e, cbomintuom.Text)
    End Sub
    Private Sub txtmint_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtmint.LostFocus
        Utils.Numbox_CheckandSet(txtmint, Me.ControlContext.Resolve("M_int"), cbomintuom.Text)
    End Sub

    ''' <summary>
    ''' The Handles clause does the wiring, not the method name, so this handler serves MWallTextBox
    ''' even though it is named txtmwall. If the control is renamed, update the Handles clause and
    ''' the argument; the method name can stay.
    ''' </summary>
    Private Sub txtmwall_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MWallTextBox.KeyPress
        Utils.Numbox_key(MWallTextBox, Me.ControlContext.Resolve("M_Vessel"), e, cbomwalluom.Text)
    End Sub
    Private Sub txtmwall_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MWallTextBox.LostFocus
        Utils.Numbox_CheckandSet(MWallTextBox, Me.ControlContext.Resolve("M_Vessel"), cbomwalluom.Text)
    End Sub

    Private Sub txtpress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpress.KeyPress
        Utils.Numbox_key(txtpress, Me.ControlContext.Resolve("p"), e, cbopressuom.Text)
    End Sub
    Private Sub txtpress_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpress.LostFocus
        Utils.Numbox_CheckandSet(txtpress, Me.ControlContext.Resolve("p"), cbopressuom.Text)
    End Sub

    Private Sub txtQr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQr.KeyPress
        Utils.Numbox_key(txtQr, Me.ControlContext.Resolve("qr"), e, cboQruom.Text)
    End Sub
    Private Sub txtQr_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQr.LostFocus
        Utils.Numbox_CheckandSet(txtQr, Me.ControlContext.Resolve("qr"), cboQruom.Text)
    End Sub

    ''' <summary>
    ''' The same pattern applies to QCoolrTextBox, with its unit taken from QCoolrUomComboBox rather
    ''' than a cbo-named combo.
    ''' </summary>
    Private Sub txtQcoolr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles QCoolrTextBox.KeyPress
        Utils.Numbox_key(QCoolrTextBox, Me.ControlContext.Resolve("Qcoolr"), e, QCoolrUomComboBox.Text)
    End Sub
    Private Sub txtQcoolr_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles QCoolrTextBox.LostFocus
        Utils.Numbox_CheckandSet(QCoolrTextBox, Me.ControlContext.Resolve("Qcoolr"), QCoolrUomComboBox.Text)
    End Sub

    Private Sub txttemp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttemp.KeyPress
        Utils.Numbox_key(txttemp, Me.ControlContext.Resolve("T"), e, cbotempuom.Text)
    End Sub
    Private Sub txttemp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttemp.LostFocus
        Utils.Numbox_CheckandSet(txttemp, Me.ControlContext.Resolve("T"), cbotempuom.Text)
    End Sub

    Private Sub txtTvent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTvent.KeyPress
        Utils.Numbox_key(txtTvent, Me.ControlContext.Resolve("tvent"), e, cboTventuom.Text)
    End Sub
    Private Sub txtTvent_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTvent.LostFocus
        Utils.Numbox_CheckandSet(txtTvent, Me.ControlContext.Resolve("tvent"), cboTventuom.Text)
    End Sub

    Private Sub txtulwall_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtulwall.KeyPress
        Utils.Numbox_key(txtulwall, Me.ControlContext.Resolve("ul_wall"), e, cboulwalluom.Text)
    End Sub
    Private Sub txtulwall_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtulwall.LostFocus
        Utils.Numbox_CheckandSet(txtulwall, Me.ControlContext.Resolve("ul_wall"), cboulwalluom.Text)
    End Sub

    ''' <summary>
    ''' The count box uses Intbox_key, which takes no unit argument. It then calls chkRcstrswt_Click
    ''' on every keystroke, so whatever that method derives is refreshed while the user types.
    ''' </summary>
    Private Sub txtusrids_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtusrids.KeyPress
        Utils.Intbox_key(txtusrids, Me.ControlContext.Resolve("nurid"), e)
        ' This call comes after Intbox_key, so it sees whatever state that helper left for this
        ' key.
        chkRcstrswt_Click()
    End Sub
    Private Sub txtusrids_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtusrids.LostFocus
        Utils.Intbox_CheckandSet(txtusrids, Me.ControlContext.Resolve("nurid"))
        ' Repeated after Intbox_CheckandSet so the committed count is also reflected once focus
        ' leaves the box.
        chkRcstrswt_Click()
    End Sub
    Private Sub txtvoll_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtvoll.KeyPress
        Utils.Numbox_key(txtvoll, Me.ControlContext.Resolve("Vl"), e, cbovolluom.Text)
    End Sub
    Private Sub txtvoll_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtvoll.LostFocus
        Utils.Numbox_CheckandSet(txtvoll, Me.ControlContext.Resolve("Vl"), cbovolluom.Text)
    End Sub
    Private Sub txttmass_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttmass.KeyPress
        ' This key "Mm" and the moles box's key "m" differ only in letter case. Keep both exactly
        ' as written when editing either pair.
        Utils.Numbox_key(txttmass, Me.ControlContext.Resolve("Mm"), e, cbotmassuom.Text)
    End Sub
    Private Sub txttmass_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttmass.LostFocus
        Utils.Numbox_CheckandSet(txttmass, Me.ControlContext.Resolve("Mm"), cbotmassuom.Text)
    End Sub
    Private Sub txttmoles_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txttmoles.KeyPress
        Utils.Numbox_key(txttmoles, Me.ControlContext.Resolve("m"), e, cbotmolesuom.Text)
    End Sub
    Private Sub txttmoles_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttmoles.LostFocus
        Utils.Numbox_CheckandSet(txttmoles, Me.ControlContext.Resolve("m"), cbotmolesuom.Text)
    End Sub

#End Region

End Class
