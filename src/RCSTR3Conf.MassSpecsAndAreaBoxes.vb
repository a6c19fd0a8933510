' Sets up the reactor's mass specification. Each component's mc spec becomes Free. Each non-inert
' component's initial value is fixed; the inert component from cboInert is left free. When the
' basis is Fraction, the largest non-inert component is freed again, and one total is fixed in its
' place. Spec changes happen between DisableIncrementalUpdate and EnableIncrementalUpdate, and
' then Check_DOF reports the new degrees of freedom. The text box handlers pass key presses and
' focus loss to the Utils numeric helpers, along with a resolved variable and a unit.
Option Strict Off
Option Explicit On

Partial Public Class RCSTR3Conf
	Inherits DynamicsShared.UserControlBase

	Private Sub mass_spec()
		Dim MaxAbs As Double
		Dim maxcomp As String
		Dim compvalue As Double
		' Updates are paused so that all spec changes apply as one batch. They resume before
		' Check_DOF reads the simulation's degrees.
		ControlContext.DisableIncrementalUpdate()
		
		MaxAbs = 0
		For	Each comp In Utils.compset
			acompobj = GetIniVar(CStr(comp))
			If comp <> cboInert.Text Then
				ControlContext.mc(comp).spec = "Free"
				acompobj.spec = "Initial"
			Else
				ControlContext.mc(comp).spec = "Free"
				acompobj.spec = "Free"
			End If

			compvalue = acompobj.value
			' The maxcomp Is Nothing test makes the first non-inert component the candidate, even
			' when its value is zero. For values A=2, B=5 and inert C=9, Dcompobj ends as B
			' because C is skipped.
			If (compvalue > MaxAbs Or maxcomp Is Nothing) And comp <> cboInert.Text Then
				Dcompobj = acompobj
				MaxAbs = compvalue
				maxcomp = comp
			End If
		Next comp
		
		' On a fraction basis, the largest component is released and one total is fixed instead.
		' The four check boxes are tested in order, so only the first checked one counts. If none
		' is checked, the component is only released.
		If _cboinitbasis_1.Text = ("Fraction") Then
			Dcompobj.spec = "Free"
			If Chktmass.Checked Then
				ControlContext.Mm.spec = "Initial"
			ElseIf chktmoles.Checked Then 
				ControlContext.m.spec = "Initial"
			ElseIf VolumeSpecCheck.Checked Then 
				ControlContext.Vl.spec = "Initial"
			ElseIf chkadspec.Checked Then 
				ControlContext.alpha_dash.spec = "Initial"
			End If
		End If
		ControlContext.EnableIncrementalUpdate()
		
		Check_DOF()
	End Sub
	
	Private Sub Check_DOF()
		' A positive degree count is shown as underspecified, a negative one as overspecified, and
		' zero as OK.
		If ControlContext.Application.Simulation.degrees > 0 Then
			lblDOF.ForeColor = System.Drawing.Color.Red
			lblDOF.Text = ("Underspecified")
		ElseIf ControlContext.Application.Simulation.degrees < 0 Then 
			lblDOF.ForeColor = System.Drawing.Color.Red
			lblDOF.Text = ("Overspecified")
		Else
			lblDOF.ForeColor = System.Drawing.Color.Black
			lblDOF.Text = ("OK")
		End If
	End Sub
	
	''' <summary>
	''' Clears the spec of the twelve per-component variables and the four totals. Unlike mass_spec,
	''' it does not call Check_DOF afterwards.
	''' </summary>
	Private Sub mass_spec_reset()
		ControlContext.DisableIncrementalUpdate()
		For	Each comp In Utils.compset
			ControlContext.mc(comp).Reset("spec")
			ControlContext.zm(comp).Reset("spec")
			ControlContext.ym(comp).Reset("spec")
			ControlContext.xm(comp).Reset("spec")
			ControlContext.xm1(comp).Reset("spec")
			ControlContext.xm2(comp).Reset("spec")
			ControlContext.mmc(comp).Reset("spec")
			ControlContext.z(comp).Reset("spec")
			ControlContext.Y(comp).Reset("spec")
			ControlContext.X(comp).Reset("spec")
			ControlContext.X1(comp).Reset("spec")
			ControlContext.X2(comp).Reset("spec")
		Next comp
		
		
		ControlContext.Mm.Reset("spec")
		ControlContext.m.Reset("spec")
		ControlContext.Vl.Reset("spec")
		ControlContext.alpha_dash.Reset("spec")
		
		
		ControlContext.EnableIncrementalUpdate()
		
	End Sub
	
	
	Private Sub lblrunstat_Click() Handles lblrunstat.Click
		
		Update_values()
	End Sub
	
	Private Sub txtaint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtaint.KeyPress
		' The key press is checked against A_int in the unit chosen in cboaintuom. The LostFocus
		' handler then validates the text and stores it with the same unit.
		Utils.Numbox_key(txtaint, ControlContext.Resolve("A_int"), e, cboaintuom.Text)
	End Sub
	
	Private Sub txtaint_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtaint.LostFocus
		Utils.Numbox_CheckandSet(txtaint, ControlContext.Resolve("A_int"), cboaintuom.Text)
	End Sub
	
	Private Sub txtawall_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtawall.KeyPress
		Utils.Numbox_key(txtawall, ControlContext.Resolve("Aenv"), e, cboawalluom.Text)
	End Sub
	
	Private Sub txtawall_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtawall.LostFocus
		Utils.Numbox_CheckandSet(txtawall, ControlContext.Resolve("Aenv"), cboawalluom.Text)
	End Sub
	
	Private Sub txtBedVoidage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBedVoidage.KeyPress
		' "Current Units" is used where the control has no unit combo box.
		Utils.Numbox_key(txtBedVoidage, ControlContext.Resolve("BedVoidage"), e, "Current Units")
	End Sub
	
	Private Sub txtBedVoidage_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBedVoidage.LostFocus
		Utils.Numbox_CheckandSet(txtBedVoidage, ControlContext.Resolve("BedVoidage"), "Current Units")
	End Sub
	
	Private Sub txtC0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtC0.KeyPress
		Utils.Numbox_key(txtC0, ControlContext.Resolve("C0"), e, "Current Units")
	End Sub
	
	Private Sub txtC0_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtC0.LostFocus
		Utils.Numbox_CheckandSet(txtC0, ControlContext.Resolve("C0"), "Current Units")
	End Sub
	
	Private Sub txtCatDens_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCatDens.KeyPress
		Utils.Numbox_key(txtCatDens, ControlContext.Resolve("CatDensity"), e, cboDensUOM.Text)
	End Sub
End Class
