' InitCompSpec counts how many components carry the "Initial" spec for each composition property.
' It then judges whether those counts form a set it can use. If they do not, it sets the three
' initial-basis combos to match the first property that has any such specs. If they do, it resets
' the mass specs and runs again, to at most three full passes. The rest of the file is unit-combo
' handlers: each writes the chosen unit into a ControlContext property and shows that property's
' value again in the text box beside it.
Imports System.Runtime.InteropServices

Partial Public Class RCSTR3Conf
    Inherits DynamicsShared.UserControlBase

    Private Sub InitCompSpec(Optional ByVal recCount As Integer = 0)

        ' Guards the self-call made near the end. Calls with recCount 0, 1 and 2 run in full, and
        ' the call with 3 returns at once. Each full pass also runs the tail of this method, so
        ' BuildTable can run up to three times.
        If recCount > 2 Then Exit Sub

        Dim initDefault As String = String.Empty
        Dim initBasis As String = String.Empty
        Dim initPhase As String = String.Empty
        Dim phase As String = cboValidPhase.Text

        Dim xsc, ysc As Short

        Dim xsm, ysm As Short

        Dim zvc, zvm, xvc, yvc, xvm, yvm As Short
        Dim xl1c, xl2c, xl1m, xl2m As Short

        Dim canbuild As Boolean = False

        ' Any inert choice other than "None" lowers the count of Initial specs each property
        ' needs, in the test below.
        Dim inert As Boolean = cboInert.Text <> "None"

        Dim comcount As Short = Utils.compset.count


        For Each comp In Utils.compset

            ' The four total counters (mole and mass holdup, then mole and mass fraction) are
            ' counted for every phase option.
            If ControlContext.mc(comp).spec = "Initial" Then xsc += 1
            If ControlContext.mmc(comp).spec = "Initial" Then xsm += 1
            If ControlContext.z(comp).spec = "Initial" Then ysc += 1
            If ControlContext.zm(comp).spec = "Initial" Then ysm += 1

            ' Vapor and liquid counters are counted only for the three vapor-liquid phase options.
            ' For other phases they stay zero, so they can never set canbuild.
            If phase = "Vapor-Liquid" Or phase = "Vapor-Liquid-Liquid" Or phase = "Vapor-Liquid-FreeWater" Then
                If ControlContext.Y(comp).spec = "Initial" Then zvc += 1
                If ControlContext.ym(comp).spec = "Initial" Then zvm += 1
                If ControlContext.X(comp).spec = "Initial" Then xvc += 1
                If ControlContext.xm(comp).spec = "Initial" Then xvm += 1
            End If

            ' The Liquid1 and Liquid2 counters are counted only for the two three-phase options.
            If phase = "Vapor-Liquid-Liquid" Or phase = "Vapor-Liquid-FreeWater" Then
                If ControlContext.X1(comp).spec = "Initial" Then xl1c += 1
                If ControlContext.xm1(comp).spec = "Initial" Then xl1m += 1
                If ControlContext.X2(comp).spec = "Initial" Then xl2c += 1
                If ControlContext.xm2(comp).spec = "Initial" Then xl2m += 1
            End If

        Next

        ' canbuild becomes True when any counter is non-zero yet off its target. Without inert,
        ' holdup counters must equal comcount and fraction counters comcount-1. With inert, holdup
        ' counters below comcount-1 and fraction counters below comcount-2 trip it. Example with
        ' four components and no inert: xsc=2 gives 2<>4, so True. ysc=3 gives 3<>3, so not True.
        ' With inert, ysc=2 gives 2<2, so False.
        If (xsc > 0 And ((inert And xsc < comcount - 1) Or (Not inert And xsc <> comcount))) _
        Or (xsm > 0 And ((inert And xsm < comcount - 1) Or (Not inert And xsm <> comcount))) _
        Or (ysc > 0 And ((inert And ysc < comcount - 2) Or (Not inert And ysc <> comcount - 1))) _
        Or (ysm > 0 And ((inert And ysm < comcount - 2) Or (Not inert And ysm <> comcount - 1))) _
        Or (zvc > 0 And ((inert And zvc < comcount - 2) Or (Not inert And zvc <> comcount - 1))) _
        Or (zvm > 0 And ((inert And zvm < comcount - 2) Or (Not inert And zvm <> comcount - 1))) _
        Or (xvc > 0 And ((inert And xvc < comcount - 2) Or (Not inert And xvc <> comcount - 1))) _
        Or (xvm > 0 And ((inert And xvm < comcount - 2) Or (Not inert And xvm <> comcount - 1))) _
        Or (xl1c > 0 And ((inert And xl1c < comcount - 2) Or (Not inert And xl1c <> comcount - 1))) _
        Or (xl1m > 0 And ((inert And xl1m < comcount - 2) Or (Not inert And xl1m <> comcount - 1))) _
        Or (xl2c > 0 And ((inert And xl2c < comcount - 2) Or (Not inert And xl2c <> comcount - 1))) _
        Or (xl2m > 0 And ((inert And xl2m < comcount - 2) Or (Not inert And xl2m <> comcount - 1))) Then canbuild = True

        ' Reached when every non-zero counter meets its target, or when all counters are zero. In
        ' the all-zero case, the three strings below stay String.Empty.
        If Not canbuild Then


            'Change look of spec selection

            If xsc > 0 Then
                initDefault = "Mole" : initBasis = "Holdup" : initPhase = "Total"
            ElseIf xsm > 0 Then
                initDefault = "Mass" : initBasis = "Holdup" : initPhase = "Total"
            ElseIf ysc > 0 Then
                initDefault = "Mole" : initBasis = "Fraction" : initPhase = "Total"
            ElseIf ysm > 0 Then
                initDefault = "Mass" : initBasis = "Fraction" : initPhase = "Total"
            ElseIf zvc > 0 Then
                initDefault = "Mole" : initBasis = "Fraction" : initPhase = "Vapor"
            ElseIf zvm > 0 Then
                initDefault = "Mass" : initBasis = "Fraction" : initPhase = "Vapor"
            ElseIf xvc > 0 Then
                initDefault = "Mole" : initBasis = "Fraction"
                ' Under Vapor-Liquid there is only one liquid. Both three-phase options label the
                ' overall liquid "Liquid (mixed)" instead.
                If phase = "Vapor-Liquid" Then
                    initPhase = "Liquid"
                Else
                    initPhase = "Liquid (mixed)"
                End If
            ElseIf xvm > 0 Then
                initDefault = "Mass" : initBasis = "Fraction"
                If phase = "Vapor-Liquid" Then
                    initPhase = "Liquid"
                Else
                    initPhase = "Liquid (mixed)"
                End If
            ElseIf xl1c > 0 Then
                initDefault = "Mole" : initBasis = "Fraction" : initPhase = "Liquid1"
            ElseIf xl1m > 0 Then
                initDefault = "Mass" : initBasis = "Fraction" : initPhase = "Liquid1"
            ElseIf xl2c > 0 Then
                initDefault = "Mole" : initBasis = "Fraction" : initPhase = "Liquid2"
            ElseIf xl2m > 0 Then
                initDefault = "Mass" : initBasis = "Fraction" : initPhase = "Liquid2"
            End If

            ' The combos are set in order: amount type, then basis, then Populatecboinitbasis2,
            ' then phase. The phase text is applied only after that call has run for the new
            ' basis.
            Utils.SetCboText(_cboinitbasis_0, initDefault)
            Utils.SetCboText(_cboinitbasis_1, initBasis)
            Populatecboinitbasis2()
            Utils.SetCboText(_cboinitbasis_2, initPhase)

        End If

        ' In a single-line If, both statements after the colon run only when canbuild is True.
        ' After the recursive call returns, this pass carries on with the unit combo and table
        ' below.
        If canbuild Then mass_spec_reset() : InitCompSpec(recCount + 1)

        ' Holds the first component name in the chosen component list. It stays empty if the list
        ' has no components or the lookup fails.
        Dim soliduom As String = String.Empty

        Try
            ' Only the first member is taken, because of Exit For. A COMException from the
            ' component-list lookup is swallowed, which leaves soliduom empty and hides
            ' cbocompuom.
            For Each componentName As String In DirectCast(Simulation.Properties.ComponentList(cboComponent.Text).Components, System.Collections.IEnumerable)
                soliduom = componentName
                Exit For
            Next

        Catch myException As COMException

        End Try


        If Not String.IsNullOrEmpty(soliduom) Then
            ' The unit choices for the composition column come from GetIniVar for that first
            ' component.
            Utils.InitCboUOM(cbocompuom, GetIniVar(soliduom))
            cbocompuom.Visible = True
        Else
            cbocompuom.Visible = False
        End If


        ' Normalize is enabled for every basis except "Holdup".
        If _cboinitbasis_1.Text = "Holdup" Then cmdNormalize.Enabled = False Else cmdNormalize.Enabled = True

        ' chkspec_enable runs before BuildTable on every full pass, including passes reached by
        ' recursion.
        chkspec_enable() : BuildTable()


    End Sub

    ''' <summary>
    ''' Each handler below follows the same two steps. Units is set first, and only then is the
    ''' value read with "CurrentUnits". This way the text box shows the stored quantity in the newly
    ''' chosen unit, formatted with Utils.numform. Swapping the two lines would show the value in
    ''' the old unit.
    ''' </summary>
    Private Sub cbolamdauom_Click() Handles cbolamdauom.SelectedIndexChanged


        ControlContext.lambdaheat.Units = cbolamdauom.Text
        txtlamda.Text = Utils.FormatAsString(ControlContext.lambdaheat.value("CurrentUnits"), Utils.numform)


    End Sub

    ''' <summary>
    ''' Same pattern for Mass_med, shown in txtMassMed.
    ''' </summary>
    Private Sub cbomassmeduom_Click() Handles cboMassMedUOM.SelectedIndexChanged

        ControlContext.Mass_med.Units = cboMassMedUOM.Text
        txtMassMed.Text = Utils.FormatAsString(ControlContext.Mass_med.value("CurrentUnits"), Utils.numform)


    End Sub

    Private Sub cbolenguom_Click() Handles cbolenguom.SelectedIndexChanged

        ControlContext.l.Units = cbolenguom.Text
        txtlength.Text = Utils.FormatAsString(ControlContext.l.value("CurrentUnits"), Utils.numform)

    End Sub

    Private Sub cbomintuom_Click() Handles cbomintuom.SelectedIndexChanged

        ControlContext.M_int.Units = cbomintuom.Text
        txtmint.Text = Utils.FormatAsString(ControlContext.M_int.value("CurrentUnits"), Utils.numform)

    End Sub

    ''' <summary>
    ''' The displayed value for M_Vessel goes to MWallTextBox, not to a txt-prefixed box.
    ''' </summary>
    Private Sub cbomwalluom_Click() Handles cbomwalluom.SelectedIndexChanged

        ControlContext.M_Vessel.Units = cbomwalluom.Text
        MWallTextBox.Text = Utils.FormatAsString(ControlContext.M_Vessel.value("CurrentUnits"), Utils.numform)


    End Sub

    ''' <summary>
    ''' Same pattern for p, shown in txtpress.
    ''' </summary>
    Private Sub cbopressuom_Click() Handles cbopressuom.SelectedIndexChanged

        ControlContext.p.Units = cbopressuom.Text
        txtpress.Text = Utils.FormatAsString(ControlContext.p.value("CurrentUnits"), Utils.numform)

    End Sub

    Private Sub cboQruom_Click() Handles cboQruom.SelectedIndexChanged

        ControlContext.qr.Units = cboQruom.Text
        txtQr.Text = Utils.FormatAsString(ControlContext.qr.value("CurrentUnits"), Utils.numform)

    End Sub

    ''' <summary>
    ''' The top and bottom UA handlers each touch only their own property and text box. Changing one
    ''' unit leaves the paired value's unit alone.
    ''' </summary>
    Private Sub cboL_UA_Topuom_Click() Handles cboL_UA_Topuom.SelectedIndexChanged

        ControlContext.L_UA_Top.Units = cboL_UA_Topuom.Text
        txtL_UA_Top.Text = Utils.FormatAsString(ControlContext.L_UA_Top.value("CurrentUnits"), Utils.numform)

    End Sub

    Private Sub cboL_UA_Botuom_Click() Handles cboL_UA_Botuom.SelectedIndexChanged

        ControlContext.L_UA_Bot.Units = cboL_UA_Botuom.Text
        txtL_UA_Bot.Text = Utils.FormatAsString(ControlContext.L_UA_Bot.value("CurrentUnits"), Utils.numform)

    End Sub

    ''' <summary>
    ''' The cooling top and bottom handlers work the same way, each updating a single ControlContext
    ''' property.
    ''' </summary>
    Private Sub cboL_UACool_Topuom_Click() Handles cboL_UACool_Topuom.SelectedIndexChanged

        ControlContext.L_UACool_Top.Units = cboL_UACool_Topuom.Text
        txtL_UACool_Top.Text = Utils.FormatAsString(ControlContext.L_UACool_Top.value("CurrentUnits"), Utils.numform)

    End Sub

    Private Sub cboL_UACool_Botuom_Click() Handles cboL_UACool_Botuom.SelectedIndexChanged

        ControlContext.L_UACool_Bot.Units = cboL_UACool_Botuom.Text
        txtL_UACool_Bot.Text = Utils.FormatAsString(ControlContext.L_UACool_Bot.value("CurrentUnits"), Utils.numform)

    End Sub

    ''' <summary>
    ''' Same pattern for Tmed_in, separate from the Tmed_out/T_med box handled by cboTmeduom.
    ''' </summary>
    Private Sub cboTmedinuom_Click() Handles cboTmedinuom.SelectedIndexChanged

        ControlContext.Tmed_in.Units = cboTmedinuom.Text
        txtTmedin.Text = Utils.FormatAsString(ControlContext.Tmed_in.value("CurrentUnits"), Utils.numform)

    End Sub

    Private Sub cboUAuom_Click() Handles cboUAuom.SelectedIndexChanged

        ControlContext.UA.Units = cboUAuom.Text
        txtUA.Text = Utils.FormatAsString(ControlContext.UA.value("CurrentUnits"), Utils.numform)

    End Sub

    Private Sub cboTventuom_Click() Handles cboTventuom.SelectedIndexChanged

        ControlContext.tvent.Units = cboTventuom.Text
        txtTvent.Text = Utils.FormatAsString(ControlContext.tvent.value("CurrentUnits"), Utils.numform)

    End Sub

    ''' <summary>
    ''' Tcool_in and Tcool each have their own combo, so the two temperatures can be shown in
    ''' different units.
    ''' </summary>
    Private Sub cbotcool_inuom_Click() Handles cbotcool_inuom.SelectedIndexChanged

        ControlContext.Tcool_in.Units = cbotcool_inuom.Text
        txttcool_in.Text = Utils.FormatAsString(ControlContext.Tcool_in.value("CurrentUnits"), Utils.numform)

    End Sub

    Private Sub cbotcooluom_Click() Handles cbotcooluom.SelectedIndexChanged

        ControlContext.Tcool.Units = cbotcooluom.Text
        txtTcool.Text = Utils.FormatAsString(ControlContext.Tcool.value("CurrentUnits"), Utils.numform)

    End Sub

    Private Sub cbouacooluom_Click() Handles cbouacooluom.SelectedIndexChanged

        ControlContext.UAcool.Units = cbouacooluom.Text
        txtuacool.Text = Utils.FormatAsString(ControlContext.UAcool.value("CurrentUnits"), Utils.numform)

    End Sub

    ''' <summary>
    ''' The handler's name differs from its control. It is wired to QCoolrUomComboBox and writes to
    ''' QCoolrTextBox.
    ''' </summary>
    Private Sub cboQcoolruom_Click() Handles QCoolrUomComboBox.SelectedIndexChanged

        ControlContext.Qcoolr.Units = QCoolrUomComboBox.Text
        QCoolrTextBox.Text = Utils.FormatAsString(ControlContext.Qcoolr.value("CurrentUnits"), Utils.numform)

    End Sub

    ''' <summary>
    ''' Same pattern for T, shown in txttemp.
    ''' </summary>
    Private Sub cbotempuom_Click() Handles cbotempuom.SelectedIndexChanged

        ControlContext.T.Units = cbotempuom.Text
        txttemp.Text = Utils.FormatAsString(ControlContext.T.value("CurrentUnits"), Utils.numform)

    End Sub

    ''' <summary>
    ''' Mm is driven by cbotmassuom and m by cbotmolesuom. They are separate properties with
    ''' separate unit settings.
    ''' </summary>
    Private Sub cbotmassuom_Click() Handles cbotmassuom.SelectedIndexChanged

        ControlContext.Mm.Units = cbotmassuom.Text
        txttmass.Text = Utils.FormatAsString(ControlContext.Mm.value("CurrentUnits"), Utils.numform)

    End Sub

    Private Sub cbotmolesuom_Click() Handles cbotmolesuom.SelectedIndexChanged

        ControlContext.m.Units = cbotmolesuom.Text
        txttmoles.Text = Utils.FormatAsString(ControlContext.m.value("CurrentUnits"), Utils.numform)

    End Sub

    ''' <summary>
    ''' Same pattern for Vl, shown in txtvoll.
    ''' </summary>
    Private Sub cbovolluom_Click() Handles cbovolluom.SelectedIndexChanged

        ControlContext.Vl.Units = cbovolluom.Text
        txtvoll.Text = Utils.FormatAsString(ControlContext.Vl.value("CurrentUnits"), Utils.numform)

    End Sub

    Private Sub cbouambuom_Click() Handles cbouambuom.SelectedIndexChanged

        ControlContext.Uenv.Units = cbouambuom.Text
        txtuamb.Text = Utils.FormatAsString(ControlContext.Uenv.value("CurrentUnits"), Utils.numform)

    End Sub

    Private Sub cbouintuom_Click() Handles cbouintuom.SelectedIndexChanged

        ControlContext.U_int.Units = cbouintuom.Text
        txtuint.Text = Utils.FormatAsString(ControlContext.U_int.value("CurrentUnits"), Utils.numform)

    End Sub

    ''' <summary>
    ''' The three wall handlers below each set the units of only their own property: ul_wall,
    ''' uv_wall or u_wall.
    ''' </summary>
    Private Sub cboulwalluom_Click() Handles cboulwalluom.SelectedIndexChanged

        ControlContext.ul_wall.Units = cboulwalluom.Text
        txtulwall.Text = Utils.FormatAsString(ControlContext.ul_wall.value("CurrentUnits"), Utils.numform)

    End Sub

    Private Sub cbouvwalluom_Click() Handles cbouvwalluom.SelectedIndexChanged

        ControlContext.uv_wall.Units = cbouvwalluom.Text
        txtuvwall.Text = Utils.FormatAsString(ControlContext.uv_wall.value("CurrentUnits"), Utils.numform)

    End Sub

    Private Sub cbouwalluom_Click() Handles cbouwalluom.SelectedIndexChanged

        ControlContext.u_wall.Units = cbouwalluom.Text
        txtuwall.Text = Utils.FormatAsString(ControlContext.u_wall.value("CurrentUnits"), Utils.numform)

    End Sub

    ''' <summary>
    ''' The same box shows Tmed_out under the Dynamic or LMTD heating option and T_med under any
    ''' other, as in txtTmed_LostFocus.
    ''' </summary>
    Private Sub cboTmeduom_Click() Handles cboTmeduom.SelectedIndexChanged

        ' heatopt is checked on every unit change. If the heating option changes later, the unit
        ' that was set stays on whichever property was chosen at that time.
        If ControlContext.heatopt.value = "Dynamic" Or ControlContext.heatopt.value = "LMTD" Then
            ControlContext.Tmed_out.Units = cboTmeduom.Text
            txtTmed.Text = Utils.FormatAsString(ControlContext.Tmed_out.value("CurrentUnits"), Utils.numform)
        Else
            ControlContext.T_med.Units = cboTmeduom.Text
            txtTmed.Text = Utils.FormatAsString(ControlContext.T_med.value("CurrentUnits"), Utils.numform)
        End If

    End Sub

    ''' <summary>
    ''' The grid is built again in the unit chosen; edits are stored in it (Table1_ValidateEdit).
    ''' </summary>
    Private Sub cbocompuom_Click() Handles cbocompuom.SelectedIndexChanged

        ' This is the same BuildTable that InitCompSpec calls at its end. The grid reflects the
        ' current initial-basis combos as well as the new unit.
        BuildTable()

    End Sub

End Class
