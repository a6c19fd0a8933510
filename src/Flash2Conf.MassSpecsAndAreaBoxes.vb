' Sets which solver variables are fixed, freed or used as initial values for a flash
' configuration, and connects text boxes to model variables. mass_spec frees each component's flow
' and picks the largest non-inert component as the reference. In the Fraction basis it frees that
' reference and fixes one total chosen by the checkboxes. mass_spec_reset calls Reset("spec") on
' every per-component and total variable that mass_spec touches. Both routines make their changes
' between DisableIncrementalUpdate and EnableIncrementalUpdate, and mass_spec then refreshes the
' degrees-of-freedom label.
Option Strict Off
Option Explicit On

Imports DynamicsShared
Partial Public Class Flash2Conf
    Inherits DynamicsShared.UserControlBase

    Private Sub mass_spec()

        ControlContext.DisableIncrementalUpdate()

        '##### This routine sets the free variable to the mass flow rate of one of the streams
        Dim i As Double
        Dim name As String
        Dim compValue As Double

        i = 0
        For Each comp In Utils.compset

            'Get handle for component stream specification
            acompobj = GetIniVar(CStr(comp))
            ' The inert component's initial variable is set to Free, while every other component's
            ' initial variable is set to Initial.
            If comp <> cboInert.Text Then
                ControlContext.mc(comp).spec = "Free"
                acompobj.spec = "Initial"
            Else
                ControlContext.mc(comp).spec = "Free"
                acompobj.spec = "Free"
            End If

            compValue = acompobj.value
            ' The first non-inert component is the reference until a larger value follows. The test
            ' is strict, so on a tie the first component in compset order stays the reference.
            If ((compValue > i Or name Is Nothing) And comp <> cboInert.Text) Then
                Dcompobj = acompobj
                ' Example: with non-inert values A=2, B=5 and C=5, A is taken first, B replaces it
                ' with 5, and C stays out because 5 > 5 is false.
                i = compValue
                name = comp
            End If
        Next comp

        ' Only the Fraction basis changes the spec further: the reference's initial value is
        ' freed, and one total is set Initial in its place.
        If _cboinitbasis_1.Text = "Fraction" Then
            Dcompobj.spec = "Free"
            ' The checkboxes are tested in priority order: mass, then moles, then Vl, then
            ' alpha_dash; if none is checked, no total is set.
            If Chktmass.Checked = True Then
                ControlContext.Mm.spec = "Initial"
            Else
                If chktmoles.Checked = True Then
                    ControlContext.m.spec = "Initial"
                Else
                    If Chkvlspec.Checked = True Then
                        ControlContext.Vl.spec = "Initial"
                    Else
                        If chkadspec.Checked = True Then
                            ControlContext.alpha_dash.spec = "Initial"
                        End If
                    End If
                End If
            End If
        End If

        ControlContext.EnableIncrementalUpdate()
        ' Degrees of freedom are read only after updates are re-enabled, so the label reflects the
        ' new specs.
        Check_DOF()

    End Sub

    Private Sub Check_DOF()
        ' Positive degrees show Underspecified and negative show Overspecified, both in red; zero
        ' shows OK in black.
        If ControlContext.Application.Simulation.degrees > 0 Then
            lblDOF.ForeColor = System.Drawing.Color.Red
            lblDOF.Text = "Underspecified"
        ElseIf ControlContext.Application.Simulation.degrees < 0 Then
            lblDOF.ForeColor = System.Drawing.Color.Red
            lblDOF.Text = "Overspecified"
        Else
            lblDOF.ForeColor = System.Drawing.Color.Black
            lblDOF.Text = "OK"
        End If
    End Sub

    Private Sub mass_spec_reset()

        ControlContext.DisableIncrementalUpdate()

        '### Resets free and feed stream variables to free
        For Each comp In Utils.compset
            ' The same call is made on each of the twelve per-component variable families, for
            ' every component in compset.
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
        ' These are the four totals that mass_spec may set to Initial.
        ControlContext.Mm.Reset("spec")
        ControlContext.m.Reset("spec")
        ControlContext.Vl.Reset("spec")
        ControlContext.alpha_dash.Reset("spec")

        ControlContext.EnableIncrementalUpdate()

    End Sub

    Private Sub lblrunstat_Click() Handles lblrunstat.Click
        Update_values()
    End Sub

    Private Sub SSTab1_DblClick()
    End Sub

    Private Sub txtaint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtaint.KeyPress
        ' Numbox_key receives the keystroke together with the variable resolved by name and the
        ' unit chosen in the matching combo box; the LostFocus handler passes the same variable
        ' and unit to Numbox_CheckandSet.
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
        ' BedVoidage and C0 have no unit combo box, so the fixed text "Current Units" is passed
        ' instead.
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
        ' Catalyst density takes its unit from cboDensUOM, the same way the area boxes use their
        ' own combo boxes.
        Utils.Numbox_key(txtCatDens, ControlContext.Resolve("CatDensity"), e, cboDensUOM.Text)
    End Sub

End Class
