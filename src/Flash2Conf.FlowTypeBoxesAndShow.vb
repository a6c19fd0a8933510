' Wires this configuration control's numeric text boxes and initial-composition display to the
' shared ControlContext and Utils helper. Each text box has a KeyPress handler and a LostFocus
' handler that both pass the same resolved variable and unit text to Utils, so typing and leaving
' the box act on one target. GetIniVar picks a composition array from ControlContext from three
' basis combo boxes, and sets ininumform as a side effect. UserControl_Show hands ControlContext
' to Utils, Form_User and FireConf1, then resets the tabs and runs init_form, BuildTable and
' chkspec_enable in that order.
Option Strict Off
Option Explicit On
Partial Public Class Flash2Conf
	Inherits DynamicsShared.UserControlBase

	Private Sub txtuint_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtuint.KeyPress

		'call numbox_key and turn code into null string that is not accepted
		Utils.Numbox_key(txtuint, ControlContext.Resolve("U_int"), e, cbouintuom.Text)
	End Sub

	Private Sub txtuint_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtuint.LostFocus
		' Uses the same resolved "U_int" variable and unit combo text as the KeyPress handler, so
		' a value typed in the box is checked against that same target when focus leaves.
		Utils.Numbox_CheckandSet(txtuint, ControlContext.Resolve("U_int"), cbouintuom.Text)
	End Sub

	Private Sub txtuvwall_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtuvwall.KeyPress

		'call numbox_key and turn code into null string that is not accepted
		Utils.Numbox_key(txtuvwall, ControlContext.Resolve("uvwall"), e, cbouvwalluom.Text)
	End Sub

	Private Sub txtuvwall_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtuvwall.LostFocus
		Utils.Numbox_CheckandSet(txtuvwall, ControlContext.Resolve("uvwall"), cbouvwalluom.Text)
	End Sub

	Private Sub txtuwall_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtuwall.KeyPress

		'call numbox_key and turn code into null string that is not accepted
		Utils.Numbox_key(txtuwall, ControlContext.Resolve("uwall"), e, cbouwalluom.Text)
	End Sub

	Private Sub txtuwall_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtuwall.LostFocus
		Utils.Numbox_CheckandSet(txtuwall, ControlContext.Resolve("uwall"), cbouwalluom.Text)
	End Sub

	Private Sub txtFTvf_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFTvf.KeyPress

		'call numbox_key and turn code into null string that is not accepted
		Utils.Numbox_key(txtFTvf, outphasevf, e, "Current Units")
	End Sub

	Private Sub txtFTvf_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFTvf.LostFocus
		Utils.Numbox_CheckandSet(txtFTvf, outphasevf, "Current Units")
	End Sub

	Private Sub txtFTbeta_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFTbeta.KeyPress

		'call numbox_key and turn code into null string that is not accepted
		Utils.Numbox_key(txtFTbeta, outphasebeta, e, "Current Units")
	End Sub

	Private Sub txtFTbeta_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFTbeta.LostFocus
		Utils.Numbox_CheckandSet(txtFTbeta, outphasebeta, "Current Units")
	End Sub

	'Called by init_form
	Private Function GetIniVar(ByRef comp As String) As Object

		' Stays Nothing when the phase combo text matches none of the Fraction cases.
		GetIniVar = Nothing
		' Any text other than "Mass" takes the molar branch; for example "Mole", "Fraction",
		' "Vapor" returns ControlContext.Y(comp).
		If _cboinitbasis_0.Text = "Mass" Then
			If _cboinitbasis_1.Text.Equals("Fraction") Then
				Select Case _cboinitbasis_2.Text
					Case "Total" : GetIniVar = ControlContext.zm(comp)
					Case "Vapor" : GetIniVar = ControlContext.ym(comp)
					Case "Liquid", "Liquid (mixed)" : GetIniVar = ControlContext.xm(comp)
					Case "Liquid1" : GetIniVar = ControlContext.xm1(comp)
					Case "Liquid2" : GetIniVar = ControlContext.xm2(comp)
				End Select
			Else
				' A non-Fraction basis ignores the phase combo entirely.
				GetIniVar = ControlContext.mmc(comp)
			End If
		Else
			If _cboinitbasis_1.Text.Equals("Fraction") Then
				Select Case _cboinitbasis_2.Text
					Case "Total" : GetIniVar = ControlContext.z(comp)
					Case "Vapor" : GetIniVar = ControlContext.Y(comp)
					Case "Liquid", "Liquid (mixed)" : GetIniVar = ControlContext.X(comp)
					Case "Liquid1" : GetIniVar = ControlContext.X1(comp)
					Case "Liquid2" : GetIniVar = ControlContext.X2(comp)
				End Select
			Else
				GetIniVar = ControlContext.mc(comp)
			End If
		End If


		' Runs on every call, even when the result is Nothing; fractions get five fixed decimals,
		' so 0.25 shows as "0.25000".
		If _cboinitbasis_1.Text.Equals("Fraction") = True Then
			ininumform = "0.00000"
		Else
			ininumform = "#0.000"
		End If

	End Function

	Private Sub UserControl_ReadProperties(ByRef PropBag As Object)
		m_controlcontext = PropBag.ReadProperty("ControlContext", Nothing)
	End Sub

	Protected Overrides Sub UserControl_Show()

		' Leaves before any wiring when there is no context or its path is empty, so Utils and the
		' child controls keep whatever they held before.
		If Me.ControlContext Is Nothing Then
			Exit Sub
		ElseIf ControlContext.GetPath = "" Then
			Exit Sub
		End If

		'Set common VBUtils class in class object
		Utils.ControlContext = ControlContext

		Form_User.ControlContext = ControlContext
		' Utils already holds ControlContext when it is handed to FireConf1.
		FireConf1.VBUtils = Utils

		FireConf1.ControlContext = ControlContext

		' blSized makes the window title get set only on the first Show of this instance.
		If blSized = False Then
			'title the window to avoid confusion
			DynamicsShared.VBConstants.SetWindowText(Utils.GetOCXWhWnd(Me.Handle), "Flash2 Configure : " + ControlContext.name)
			blSized = True
		End If
		Utils.MyTab = SSTabrcstrconfig
		Utils.MyTab.SelectedIndex = 0
		'placed to show visual setup in case variables are missing
		tabHeating.SelectedIndex = 0
		Utils.IsTabbed = True

		' Set before init_form, BuildTable and chkspec_enable so those calls see these values.
		Utils.Editing = False
		Utils.numform = "#0.0######"
		init_form()
		BuildTable()
		chkspec_enable()

	End Sub

End Class
