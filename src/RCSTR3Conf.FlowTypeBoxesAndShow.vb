' Handles numeric entry for three wall and internal text boxes and two flow-type boxes, chooses
' which composition array seeds a component, and prepares the configure view when it is shown.
' Each numeric box pairs a KeyPress handler, which passes keystrokes to Utils.Numbox_key, with a
' LostFocus handler, which calls Utils.Numbox_CheckandSet. Both handlers of a box get the same
' variable and unit text. UserControl_Show hands the shared context to Utils, Form_User and
' FireConf1, then runs init_form, BuildTable and Check_DOF, and titles the host window.
Option Explicit On
Imports DynamicsShared

Partial Public Class RCSTR3Conf
	Inherits DynamicsShared.UserControlBase

	Private Sub txtuint_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtuint.KeyPress
		' The variable is looked up by name in the context on every keystroke, and its units come
		' from the paired unit combo's current text.
		Utils.Numbox_key(txtuint, Me.ControlContext.Resolve("U_int"), e, cbouintuom.Text)
	End Sub

	Private Sub txtuint_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtuint.LostFocus
		Utils.Numbox_CheckandSet(txtuint, Me.ControlContext.Resolve("U_int"), cbouintuom.Text)
	End Sub

	Private Sub txtuvwall_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtuvwall.KeyPress
		Utils.Numbox_key(txtuvwall, Me.ControlContext.Resolve("uv_wall"), e, cbouvwalluom.Text)
	End Sub

	Private Sub txtuvwall_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtuvwall.LostFocus
		Utils.Numbox_CheckandSet(txtuvwall, Me.ControlContext.Resolve("uv_wall"), cbouvwalluom.Text)
	End Sub

	Private Sub txtuwall_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtuwall.KeyPress
		Utils.Numbox_key(txtuwall, Me.ControlContext.Resolve("u_wall"), e, cbouwalluom.Text)
	End Sub

	Private Sub txtuwall_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtuwall.LostFocus
		Utils.Numbox_CheckandSet(txtuwall, Me.ControlContext.Resolve("u_wall"), cbouwalluom.Text)
	End Sub

	Private Sub txtFTvf_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtFTvf.KeyPress
		' The flow-type boxes pass a field directly instead of a context lookup, and use the fixed
		' unit label "Current Units".
		Utils.Numbox_key(txtFTvf, outphasevf, e, "Current Units")
	End Sub
	Private Sub txtFTvf_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtFTvf.LostFocus
		Utils.Numbox_CheckandSet(txtFTvf, outphasevf, "Current Units")
	End Sub

	Private Sub txtFTbeta_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtFTbeta.KeyPress
		Utils.Numbox_key(txtFTbeta, outphasebeta, e, "Current Units")
	End Sub
	Private Sub txtFTbeta_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtFTbeta.LostFocus
		Utils.Numbox_CheckandSet(txtFTbeta, outphasebeta, "Current Units")
	End Sub

	''' <summary>
	''' The first basis combo picks mass or mole arrays, the second picks fractions or amounts, and
	''' the third picks the phase. For example, Mass, Fraction and Vapor returns ym(comp). Amounts
	''' ignore the phase combo, and an unmatched phase returns Nothing.
	''' </summary>
	Private Function GetIniVar(ByRef comp As String) As Object
		GetIniVar = Nothing
		If _cboinitbasis_0.Text = "Mass" Then
			If _cboinitbasis_1.Text = "Fraction" Then
				Select Case _cboinitbasis_2.Text
					Case "Total"
						GetIniVar = Me.ControlContext.zm(comp)
					Case "Vapor"
						GetIniVar = Me.ControlContext.ym(comp)
					Case "Liquid", "Liquid (mixed)"
						GetIniVar = Me.ControlContext.xm(comp)
					Case "Liquid1"
						GetIniVar = Me.ControlContext.xm1(comp)
					Case "Liquid2"
						GetIniVar = Me.ControlContext.xm2(comp)
				End Select
			Else
				GetIniVar = Me.ControlContext.mmc(comp)
			End If
		Else
			If _cboinitbasis_1.Text = "Fraction" Then
				Select Case _cboinitbasis_2.Text
					Case "Total"
						GetIniVar = Me.ControlContext.z(comp)
					Case "Vapor"
						GetIniVar = Me.ControlContext.Y(comp)
					Case "Liquid", "Liquid (mixed)"
						GetIniVar = Me.ControlContext.X(comp)
					Case "Liquid1"
						GetIniVar = Me.ControlContext.X1(comp)
					Case "Liquid2"
						GetIniVar = Me.ControlContext.X2(comp)
				End Select
			Else
				GetIniVar = Me.ControlContext.mc(comp)
			End If
		End If

		' The display format is set as a side effect on every call: five decimals for fractions
		' and three for amounts.
		If _cboinitbasis_1.Text = "Fraction" Then
			ininumform = "0.00000"
		Else
			ininumform = "#0.000"
		End If

	End Function

	Private Sub UserControl_ReadProperties(ByRef PropBag As Object)
		m_controlcontext = PropBag.ReadProperty("ControlContext", Nothing)
	End Sub

	Protected Overrides Sub UserControl_Show()

		' Without a context or a path, nothing is wired and the form is left uninitialised.
		If Me.ControlContext Is Nothing Then Exit Sub
		If Me.ControlContext.GetPath = "" Then Exit Sub

		' The context is handed out first so that the setup calls later in this method run against
		' this control's context.
		Utils.ControlContext = Me.ControlContext
		Form_User.ControlContext = Me.ControlContext

		FireConf1.VBUtils = Utils
		FireConf1.ControlContext = Me.ControlContext

		If Not blSized Then
			blSized = True
		End If

		' Each show resets both tab strips to their first page and leaves editing mode off.
		Utils.MyTab = SSTabrcstrconfig
		Utils.MyTab.SelectedIndex = 0
		tabHeating.SelectedIndex = 0
		Utils.IsTabbed = True
		Utils.Editing = False
		Utils.numform = "#0.0######"

		init_form()
		BuildTable()
		Check_DOF()

		Dim retval As Integer
		Dim t As String
		' The host window is located from this control's handle, and its caption is set to include
		' the unit's name.
		retval = Utils.GetOCXWhWnd(CInt(Me.Handle))
		t = "RCSTR Configure : " + Me.ControlContext.name
		VBConstants.SetWindowText(retval, t)

	End Sub

End Class
