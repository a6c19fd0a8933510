' Sets which model variables are fixed as initial specifications for the chosen holdup basis, and
' ties numeric text boxes for areas and constants to model variables. The basis routine marks
' every non-inert component's value as "Initial" and leaves the inert one "Free". It then frees
' the component with the largest value so that a single total (mass, moles, liquid volume or
' alpha_dash) can be fixed in its place. The reset routine clears those specs and reapplies the
' pressure and temperature specs. Incremental updates are disabled around each batch of spec
' changes and re-enabled afterward.
Imports System.Math

Partial Public Class RCSTRConf
    Inherits DynamicsShared.UserControlBase

#Region "Menu Commands"

    Private Sub mass_spec()
        ' With no basis box ticked and an initial basis other than "Holdup", no spec is changed.
        If Chktmass.Checked = False And chktmoles.Checked = False And Chkvlspec.Checked = False And chkadspec.Checked = False And ChkCompSpec.Checked = False And Not _cboinitbasis_1.Text = "Holdup" Then Exit Sub
        ControlContext.DisableIncrementalUpdate()
        ' i holds the largest value seen so far, and Bcomp is the component that holds it.
        Dim i As Double
        Dim Bcomp As String
        i = 0
        For Each comp In Utils.compset
            ' With component spec ticked, the initial variable from GetIniVar is specified;
            ' otherwise the fraction z is.
            If ChkCompSpec.Checked Then
                acompobj = GetIniVar(CStr(comp))
            Else
                acompobj = ControlContext.z(CStr(comp))
            End If
            If comp <> cboInert.Text Then
                ControlContext.mc(comp).spec = "Free"
                acompobj.spec = "Initial"
            Else
                ControlContext.mc(comp).spec = "Free"
                acompobj.spec = "Free"
            End If

            Dim cval As Double
            cval = acompobj.Value

            ' Bcomp Is Nothing makes the first non-inert component the choice even when its value
            ' is zero or negative; after that only a strictly larger value replaces it. With
            ' values A=0.2, B=0.5, C=0.5, B is chosen and keeps the tie.
            If ((cval > i Or Bcomp Is Nothing) And comp <> cboInert.Text) Then
                Dcompobj = acompobj
                i = cval
                Bcomp = comp
            End If
        Next

        ' Freeing the largest component opens one degree of freedom, which the first ticked total
        ' takes, in the order Mm, m, Vl, alpha_dash.
        If Not ChkCompSpec.Checked = True Or _cboinitbasis_1.Text = "Fraction" Then

            Dcompobj.spec = "Free"
            If Chktmass.Checked = True Then
                ControlContext.Mm.spec = "Initial"
            ElseIf chktmoles.Checked = True Then
                ControlContext.m.spec = "Initial"
            ElseIf Chkvlspec.Checked = True Then
                ControlContext.Vl.spec = "Initial"
            ElseIf chkadspec.Checked = True Then
                ControlContext.alpha_dash.spec = "Initial"

            End If


        End If
        ControlContext.EnableIncrementalUpdate()
    End Sub
    ''' <summary>
    ''' Resets the spec of every per-component array and every total. The pressure and temperature
    ''' click handlers run after updates are re-enabled, so their specs are reapplied on top of the
    ''' reset.
    ''' </summary>
    Private Sub mass_spec_reset()
        ControlContext.DisableIncrementalUpdate()
        For Each comp In Utils.compset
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
        Next
        ControlContext.Mm.Reset("spec")
        ControlContext.m.Reset("spec")
        ControlContext.Vl.Reset("spec")
        ControlContext.alpha_dash.Reset("spec")
        ControlContext.EnableIncrementalUpdate()
        Chkpspec_Click()
        Chktspec_Click()
    End Sub
    ''' <summary>
    ''' Clicking the run status label refreshes the displayed values.
    ''' </summary>
    Private Sub lblrunstat_Click() Handles lblrunstat.Click
        Update_values()
    End Sub
#End Region
#Region "Text Change Events"

    ''' <summary>
    ''' The KeyPress handlers pass keystrokes to Numbox_key with the resolved variable and unit, and
    ''' the LostFocus handlers commit the text through Numbox_CheckandSet. The area boxes use their
    ''' unit combo boxes.
    ''' </summary>
    Private Sub txtaint_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtaint.KeyPress
        Utils.Numbox_key(txtaint, ControlContext.Resolve("A_int"), e, cboaintuom.Text)
    End Sub
    Private Sub txtaint_LostFocus(sender As Object, e As System.EventArgs) Handles txtaint.LostFocus
        Utils.Numbox_CheckandSet(txtaint, ControlContext.Resolve("A_int"), cboaintuom.Text)
    End Sub
    Private Sub txtawall_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtawall.KeyPress
        Utils.Numbox_key(txtawall, ControlContext.Resolve("Aenv"), e, cboawalluom.Text)
    End Sub
    Private Sub txtawall_LostFocus(sender As Object, e As System.EventArgs) Handles txtawall.LostFocus
        Utils.Numbox_CheckandSet(txtawall, ControlContext.Resolve("Aenv"), cboawalluom.Text)
    End Sub
    ''' <summary>
    ''' C0 and both constants are always read and written in "Current Units".
    ''' </summary>
    Private Sub txtC0_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtC0.KeyPress
        Utils.Numbox_key(txtC0, ControlContext.Resolve("C0"), e, "Current Units")
    End Sub
    Private Sub txtC0_LostFocus(sender As Object, e As System.EventArgs) Handles txtC0.LostFocus
        Utils.Numbox_CheckandSet(txtC0, ControlContext.Resolve("C0"), "Current Units")
    End Sub
    Private Sub txtconstk1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtconstk1.KeyPress
        Utils.Numbox_key(txtconstk1, ControlContext.Resolve("Cat_k1"), e, "Current Units")
    End Sub
    Private Sub txtconstk1_LostFocus(sender As Object, e As System.EventArgs) Handles txtconstk1.LostFocus
        Utils.Numbox_CheckandSet(txtconstk1, ControlContext.Resolve("Cat_k1"), "Current Units")
    End Sub
    Private Sub txtconstk2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtconstk2.KeyPress
        Utils.Numbox_key(txtconstk2, ControlContext.Resolve("Cat_k2"), e, "Current Units")
    End Sub
    Private Sub txtconstk2_LostFocus(sender As Object, e As System.EventArgs) Handles txtconstk2.LostFocus
        Utils.Numbox_CheckandSet(txtconstk2, ControlContext.Resolve("Cat_k2"), "Current Units")
    End Sub

#End Region


End Class
