' Routes keystrokes and focus loss in this control's numeric text boxes through the shared Utils
' helpers. Each box is tied to one parameter, fetched from ControlContext by a fixed string key,
' and each handler looks that key up again on every event instead of caching it. KeyPress handlers
' pass the key event to Numbox_key, and LostFocus handlers call Numbox_CheckandSet. Both handlers
' of a box get the same key and the same unit source. The unit argument is either the text of a
' companion unit combo box, read at the moment the event fires, or the literal "Current Units".
Partial Public Class Flash2Conf
	Inherits DynamicsShared.UserControlBase

	''' <summary>
	''' The density box is wired to LostFocus alone here. Its unit text comes from cboDensUOM at the
	''' instant focus leaves, so changing the combo afterwards has no effect until the box loses
	''' focus again.
	''' </summary>
	Private Sub txtCatDens_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCatDens.LostFocus
		Me.Utils.Numbox_CheckandSet(Me.txtCatDens, Me.ControlContext.Resolve("CatDensity"), Me.cboDensUOM.Text)
	End Sub
	''' <summary>
	''' The k1 to k4, n and deactivation boxes all pass the fixed string "Current Units" instead of
	''' a combo's text. A new box of this kind should copy that literal exactly in both of its
	''' handlers.
	''' </summary>
	Private Sub txtconstk1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtconstk1.KeyPress
		Me.Utils.Numbox_key(Me.txtconstk1, Me.ControlContext.Resolve("Cat_k1"), e, "Current Units")
	End Sub

	''' <summary>
	''' LostFocus reuses the "Cat_k1" key from the KeyPress handler above. If one key were edited
	''' without the other, keystrokes and the final check would act on different parameters.
	''' </summary>
	Private Sub txtconstk1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtconstk1.LostFocus
		Me.Utils.Numbox_CheckandSet(Me.txtconstk1, Me.ControlContext.Resolve("Cat_k1"), "Current Units")
	End Sub


	Private Sub txtconstk2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtconstk2.KeyPress
		Me.Utils.Numbox_key(Me.txtconstk2, Me.ControlContext.Resolve("Cat_k2"), e, "Current Units")
	End Sub

	Private Sub txtconstk2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtconstk2.LostFocus
		Me.Utils.Numbox_CheckandSet(Me.txtconstk2, Me.ControlContext.Resolve("Cat_k2"), "Current Units")
	End Sub


	Private Sub txtconstk3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtconstk3.KeyPress
		Me.Utils.Numbox_key(Me.txtconstk3, Me.ControlContext.Resolve("Cat_k3"), e, "Current Units")
	End Sub

	Private Sub txtconstk3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtconstk3.LostFocus
		Me.Utils.Numbox_CheckandSet(Me.txtconstk3, Me.ControlContext.Resolve("Cat_k3"), "Current Units")
	End Sub


	Private Sub txtconstk4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtconstk4.KeyPress
		Me.Utils.Numbox_key(Me.txtconstk4, Me.ControlContext.Resolve("Cat_k4"), e, "Current Units")
	End Sub

	Private Sub txtconstk4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtconstk4.LostFocus
		Me.Utils.Numbox_CheckandSet(Me.txtconstk4, Me.ControlContext.Resolve("Cat_k4"), "Current Units")
	End Sub


	Private Sub txtconstn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtconstn.KeyPress
		Me.Utils.Numbox_key(Me.txtconstn, Me.ControlContext.Resolve("Cat_n"), e, "Current Units")
	End Sub

	Private Sub txtconstn_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtconstn.LostFocus
		Me.Utils.Numbox_CheckandSet(Me.txtconstn, Me.ControlContext.Resolve("Cat_n"), "Current Units")
	End Sub


	''' <summary>
	''' The unit string is the live cbocpintuom text. If the user switches units between typing and
	''' leaving the box, the two helpers receive different unit labels.
	''' </summary>
	Private Sub txtcpint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcpint.KeyPress
		Me.Utils.Numbox_key(Me.txtcpint, Me.ControlContext.Resolve("Cp_int"), e, Me.cbocpintuom.Text)
	End Sub

	Private Sub txtcpint_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcpint.LostFocus
		Me.Utils.Numbox_CheckandSet(Me.txtcpint, Me.ControlContext.Resolve("Cp_int"), Me.cbocpintuom.Text)
	End Sub


	''' <summary>
	''' The Handles clause, not the method name, binds this handler to CpwallTextBox. Renaming the
	''' method is harmless, but renaming the control requires updating Handles here and below.
	''' </summary>
	Private Sub txtcpwall_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CpwallTextBox.KeyPress
		Me.Utils.Numbox_key(Me.CpwallTextBox, Me.ControlContext.Resolve("Cp_Vessel"), e, Me.CpwallUnitCombo.Text)
	End Sub

	Private Sub txtcpwall_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CpwallTextBox.LostFocus
		Me.Utils.Numbox_CheckandSet(Me.CpwallTextBox, Me.ControlContext.Resolve("Cp_Vessel"), Me.CpwallUnitCombo.Text)
	End Sub


	''' <summary>
	''' The "Cat_deact" key differs from the box name, so these two strings are the only link
	''' between the box and its parameter.
	''' </summary>
	Private Sub txtdeaconst_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdeaconst.KeyPress
		Me.Utils.Numbox_key(Me.txtdeaconst, Me.ControlContext.Resolve("Cat_deact"), e, "Current Units")
	End Sub

	Private Sub txtdeaconst_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdeaconst.LostFocus
		Me.Utils.Numbox_CheckandSet(Me.txtdeaconst, Me.ControlContext.Resolve("Cat_deact"), "Current Units")
	End Sub


	''' <summary>
	''' The diameter box maps to the "D_Tank" key. Its unit label comes from cbodiamuom each time
	''' the handler runs.
	''' </summary>
	Private Sub txtdiam_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdiam.KeyPress
		Me.Utils.Numbox_key(Me.txtdiam, Me.ControlContext.Resolve("D_Tank"), e, Me.cbodiamuom.Text)
	End Sub

	Private Sub txtdiam_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdiam.LostFocus
		Me.Utils.Numbox_CheckandSet(Me.txtdiam, Me.ControlContext.Resolve("D_Tank"), Me.cbodiamuom.Text)
	End Sub


	''' <summary>
	''' The txtflm box is bound to the "fl_med" key, with units taken from cboflmuom when the event
	''' fires.
	''' </summary>
	Private Sub txtflm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtflm.KeyPress
		Me.Utils.Numbox_key(Me.txtflm, Me.ControlContext.Resolve("fl_med"), e, Me.cboflmuom.Text)
	End Sub

	Private Sub txtflm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtflm.LostFocus
		Me.Utils.Numbox_CheckandSet(Me.txtflm, Me.ControlContext.Resolve("fl_med"), Me.cboflmuom.Text)
	End Sub


	''' <summary>
	''' The heatcp key and the cboheatcpuom text are passed identically in this handler and in the
	''' one below.
	''' </summary>
	Private Sub txtheatcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtheatcp.KeyPress
		Me.Utils.Numbox_key(Me.txtheatcp, Me.ControlContext.Resolve("heatcp"), e, Me.cboheatcpuom.Text)
	End Sub

	Private Sub txtheatcp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtheatcp.LostFocus
		Me.Utils.Numbox_CheckandSet(Me.txtheatcp, Me.ControlContext.Resolve("heatcp"), Me.cboheatcpuom.Text)
	End Sub


	''' <summary>
	''' This handler is bound by its Handles clause to FmcoolTextBox, and its method name is not
	''' used. The unit text is taken from FmcoolUnitCombo.
	''' </summary>
	Private Sub txtfmcool_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FmcoolTextBox.KeyPress
		Me.Utils.Numbox_key(Me.FmcoolTextBox, Me.ControlContext.Resolve("fmcool"), e, Me.FmcoolUnitCombo.Text)
	End Sub

	Private Sub txtfmcool_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FmcoolTextBox.LostFocus
		Me.Utils.Numbox_CheckandSet(Me.FmcoolTextBox, Me.ControlContext.Resolve("fmcool"), Me.FmcoolUnitCombo.Text)
	End Sub


	''' <summary>
	''' The same pattern applies to CpcoolTextBox, which pairs the "cpcool" key with
	''' CpcoolUnitCombo.
	''' </summary>
	Private Sub txtcpcool_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CpcoolTextBox.KeyPress
		Me.Utils.Numbox_key(Me.CpcoolTextBox, Me.ControlContext.Resolve("cpcool"), e, Me.CpcoolUnitCombo.Text)
	End Sub

	Private Sub txtcpcool_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CpcoolTextBox.LostFocus
		Me.Utils.Numbox_CheckandSet(Me.CpcoolTextBox, Me.ControlContext.Resolve("cpcool"), Me.CpcoolUnitCombo.Text)
	End Sub


	''' <summary>
	''' The key is spelled "lambda_heat", while the control and combo names use "lamda". Any lookup
	''' must use the key's spelling, not the control's.
	''' </summary>
	Private Sub txtlamda_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtlamda.KeyPress
		Me.Utils.Numbox_key(Me.txtlamda, Me.ControlContext.Resolve("lambda_heat"), e, Me.cbolamdauom.Text)
	End Sub

	''' <summary>
	''' The final check for this box resolves "lambda_heat" again and reads cbolamdauom at the
	''' moment focus leaves.
	''' </summary>
	Private Sub txtlamda_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtlamda.LostFocus
		Me.Utils.Numbox_CheckandSet(Me.txtlamda, Me.ControlContext.Resolve("lambda_heat"), Me.cbolamdauom.Text)
	End Sub

End Class
