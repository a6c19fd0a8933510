' Sets up the initial-specification part of the block form and keeps unit-of-measure combos and
' their value boxes in step. InitCompSpec first fills the phase combo with the phases allowed by
' cboValidPhase. It then counts, for each ControlContext collection, how many components have spec
' "Initial", and checks each count against the number the inert option allows. If every count
' fits, it picks the first nonzero count in a fixed order and writes matching Mole/Mass,
' Holdup/Fraction and phase texts into the three _cboinitbasis combos; if not, it warns and hides
' the holdups tab. Each remaining handler sets the Units of one ControlContext variable from its
' combo and rewrites the paired text box from that variable.
Imports system.math
Imports DynamicsShared
Partial Public Class Flash2Conf
    Inherits UserControlBase

    ''' <summary>
    ''' Because the phase text chosen below is set with SetCboText on _cboinitbasis_2, the items
    ''' must be added first, and the phase names added here must match those strings exactly.
    ''' </summary>
    Private Sub InitCompSpec()

        ' add in the initspec combo box
        Select Case cboValidPhase.Text
            ' A single-phase block offers only "Total", since no phase split exists to specify
            ' against.
            Case "Vapor-Only"
                _cboinitbasis_2.Items.Add("Total")
            Case "Liquid-Only"
                _cboinitbasis_2.Items.Add("Total")
            Case "Vapor-Liquid"
                _cboinitbasis_2.Items.Add("Total")
                _cboinitbasis_2.Items.Add("Liquid")
                _cboinitbasis_2.Items.Add("Vapor")
            Case "Vapor-Liquid-Liquid"
                _cboinitbasis_2.Items.Add("Total")
                _cboinitbasis_2.Items.Add("Liquid (mixed)")
                _cboinitbasis_2.Items.Add("Liquid1")
                _cboinitbasis_2.Items.Add("Liquid2")
                _cboinitbasis_2.Items.Add("Vapor")
        End Select

        ' These three strings are written to the three basis combos only when no count fails its
        ' check.
        Dim initDefault As String = String.Empty
        Dim initBasis As String = String.Empty
        Dim initPhase As String = String.Empty
        ' validPhase is captured once so the counting loop and the liquid-phase choice further
        ' down both use the same phase setting.
        Dim validPhase As String = cboValidPhase.Text

        Dim inertFlag As Boolean

        ' Each counter tallies components whose spec is "Initial" in one ControlContext
        ' collection, and each counter later maps to one Mole/Mass, Holdup/Fraction and phase
        ' combination.
        Dim TotCompSpecs As Short = 0
        Dim TotCompSpecsM As Short = 0
        Dim TotCompSpeczm As Short = 0
        Dim TotCompSpecfm As Short = 0

        ' These counters are only filled when the valid phase includes vapor and liquid, so in
        ' single-phase cases they stay zero and their checks below never fail.
        Dim TotCompSpecVf As Short = 0
        Dim TotCompSpecyf As Short = 0
        Dim TotCompSpecxf As Short = 0
        Dim TotCompSpecxfm As Short = 0

        ' These four are only filled for "Vapor-Liquid-Liquid".
        Dim TotCompSpecX1f As Short = 0
        Dim TotCompSpecx1fm As Short = 0
        Dim TotCompSpecX2f As Short = 0
        Dim TotCompSpecx2fm As Short = 0

        Dim badSpec As Boolean = False

        ' Any inert choice other than "None" lowers by one the number of components that may carry
        ' an "Initial" spec.
        inertFlag = (cboInert.Text <> "None")

        Dim TotalNumComps As Short
        ' TotalNumComps is the reference for every count check below.
        TotalNumComps = Utils.compset.count

        ' check the number of new specifications in each phase
        For Each comp In Utils.compset

            ' A component may add to several counters if it is marked "Initial" in more than one
            ' collection; each collection is judged on its own.
            If ControlContext.mc(comp).spec = "Initial" Then TotCompSpecs = TotCompSpecs + 1
            If ControlContext.mmc(comp).spec = "Initial" Then TotCompSpecsM = TotCompSpecsM + 1
            If ControlContext.z(comp).spec = "Initial" Then TotCompSpeczm = TotCompSpeczm + 1
            If ControlContext.zm(comp).spec = "Initial" Then TotCompSpecfm = TotCompSpecfm + 1

            ' Phase-specific collections are only read when the phase setting has a vapor and a
            ' liquid, so single-phase blocks never read them.
            If validPhase = "Vapor-Liquid" Or validPhase = "Vapor-Liquid-Liquid" Then
                If ControlContext.Y(comp).spec = "Initial" Then TotCompSpecVf = TotCompSpecVf + 1
                If ControlContext.ym(comp).spec = "Initial" Then TotCompSpecyf = TotCompSpecyf + 1
                If ControlContext.X(comp).spec = "Initial" Then TotCompSpecxf = TotCompSpecxf + 1
                If ControlContext.xm(comp).spec = "Initial" Then TotCompSpecxfm = TotCompSpecxfm + 1
                ' The two separate liquid collections exist only for the three-phase setting.
                If validPhase = "Vapor-Liquid-Liquid" Then
                    If ControlContext.X1(comp).spec = "Initial" Then TotCompSpecX1f = TotCompSpecX1f + 1
                    If ControlContext.xm1(comp).spec = "Initial" Then TotCompSpecx1fm = TotCompSpecx1fm + 1
                    If ControlContext.X2(comp).spec = "Initial" Then TotCompSpecX2f = TotCompSpecX2f + 1
                    If ControlContext.xm2(comp).spec = "Initial" Then TotCompSpecx2fm = TotCompSpecx2fm + 1
                End If

            End If
        Next

        ' check to see if the number of new specifications is unreasonable
        If TotCompSpecs > 0 And (inertFlag And TotCompSpecs < TotalNumComps - 1 Or Not inertFlag And Not TotCompSpecs = TotalNumComps) Then
            ' The first two counts map to a Holdup default. A nonzero count must equal the
            ' component count without inerts, or be at least one less with inerts. With 4
            ' components and no inert, counts of 1 to 3 set badSpec and only 4 passes; with an
            ' inert, 3 or 4 pass and 1 or 2 fail. A zero count always passes.
            badSpec = True
        End If

        If TotCompSpecsM > 0 And (inertFlag And TotCompSpecsM < TotalNumComps - 1 Or Not inertFlag And Not TotCompSpecsM = TotalNumComps) Then
            badSpec = True
        End If

        ' The Fraction counts allow one fewer than the Holdup counts. With 4 components and no
        ' inert, the count must be exactly 3; with an inert, 2 or more passes. Every check from
        ' here down uses this same rule.
        If TotCompSpeczm > 0 And (inertFlag And TotCompSpeczm < TotalNumComps - 2 Or Not inertFlag And Not TotCompSpeczm = TotalNumComps - 1) Then
            badSpec = True
        End If

        If TotCompSpecfm > 0 And (inertFlag And TotCompSpecfm < TotalNumComps - 2 Or Not inertFlag And Not TotCompSpecfm = TotalNumComps - 1) Then
            badSpec = True
        End If

        ' The same Fraction rule applies to each phase counter, so each phase is judged on its
        ' own.
        If TotCompSpecVf > 0 And (inertFlag And TotCompSpecVf < TotalNumComps - 2 Or Not inertFlag And Not TotCompSpecVf = TotalNumComps - 1) Then
            badSpec = True
        End If

        If TotCompSpecyf > 0 And (inertFlag And TotCompSpecyf < TotalNumComps - 2 Or Not inertFlag And Not TotCompSpecyf = TotalNumComps - 1) Then
            badSpec = True
        End If

        If TotCompSpecxf > 0 And (inertFlag And TotCompSpecxf < TotalNumComps - 2 Or Not inertFlag And Not TotCompSpecxf = TotalNumComps - 1) Then
            badSpec = True
        End If

        If TotCompSpecxfm > 0 And (inertFlag And TotCompSpecxfm < TotalNumComps - 2 Or Not inertFlag And Not TotCompSpecxfm = TotalNumComps - 1) Then
            badSpec = True
        End If

        ' These checks only matter for the three-phase setting, since otherwise the counters stay
        ' zero.
        If TotCompSpecX1f > 0 And (inertFlag And TotCompSpecX1f < TotalNumComps - 2 Or Not inertFlag And Not TotCompSpecX1f = TotalNumComps - 1) Then
            badSpec = True
        End If

        If TotCompSpecx1fm > 0 And (inertFlag And TotCompSpecx1fm < TotalNumComps - 2 Or Not inertFlag And Not TotCompSpecx1fm = TotalNumComps - 1) Then
            badSpec = True
        End If

        If TotCompSpecX2f > 0 And (inertFlag And TotCompSpecX2f < TotalNumComps - 2 Or Not inertFlag And Not TotCompSpecX2f = TotalNumComps - 1) Then
            badSpec = True
        End If

        If TotCompSpecx2fm > 0 And (inertFlag And TotCompSpecx2fm < TotalNumComps - 2 Or Not inertFlag And Not TotCompSpecx2fm = TotalNumComps - 1) Then
            badSpec = True
        End If

        ' The ElseIf chain sets priority: the first nonzero counter in the order Holdup before
        ' Fraction, Total before Vapor before Liquid before Liquid1 before Liquid2, and Mole
        ' before Mass, picks the defaults. Later nonzero counters are ignored.
        If Not badSpec Then
            ' select the initspec combo box based on the spec information in ADSPEX
            'set logic for default initial specification
            If TotCompSpecs > 0 Then
                initDefault = "Mole"
                initBasis = "Holdup"
                initPhase = "Total"
            ElseIf TotCompSpecsM > 0 Then
                initDefault = "Mass"
                initBasis = "Holdup"
                initPhase = "Total"
            ElseIf TotCompSpeczm > 0 Then
                initDefault = "Mole"
                initBasis = "Fraction"
                initPhase = "Total"
            ElseIf TotCompSpecfm > 0 Then
                initDefault = "Mass"
                initBasis = "Fraction"
                initPhase = "Total"
            ElseIf TotCompSpecVf > 0 Then
                initDefault = "Mole"
                initBasis = "Fraction"
                initPhase = "Vapor"
            ElseIf TotCompSpecyf > 0 Then
                initDefault = "Mass"
                initBasis = "Fraction"
                initPhase = "Vapor"
            ElseIf TotCompSpecxf > 0 Then
                initDefault = "Mole"
                initBasis = "Fraction"
                ' The liquid phase name depends on the phase setting, so it matches the "Liquid"
                ' or "Liquid (mixed)" item added for that setting at the top.
                If validPhase = "Vapor-Liquid" Then
                    initPhase = "Liquid"
                Else
                    initPhase = "Liquid (mixed)"
                End If
            ElseIf TotCompSpecxfm > 0 Then
                initDefault = "Mass"
                initBasis = "Fraction"
                If validPhase = "Vapor-Liquid" Then
                    initPhase = "Liquid"
                Else
                    initPhase = "Liquid (mixed)"
                End If
            ElseIf TotCompSpecX1f > 0 Then
                initDefault = "Mole"
                initBasis = "Fraction"
                initPhase = "Liquid1"
            ElseIf TotCompSpecx1fm > 0 Then
                initDefault = "Mass"
                initBasis = "Fraction"
                initPhase = "Liquid1"
            ElseIf TotCompSpecX2f > 0 Then
                initDefault = "Mole"
                initBasis = "Fraction"
                initPhase = "Liquid2"
            ElseIf TotCompSpecx2fm > 0 Then
                initDefault = "Mass"
                initBasis = "Fraction"
                initPhase = "Liquid2"
            End If
            ' Order matches the combos: index 0 gets Mole/Mass, 1 gets Holdup/Fraction, 2 gets the
            ' phase.
            Utils.SetCboText(_cboinitbasis_0, initDefault)
            Utils.SetCboText(_cboinitbasis_1, initBasis)
            Utils.SetCboText(_cboinitbasis_2, initPhase)
        End If


        ' When a count fails, the basis combos are left as they were, and the holdups tab is
        ' hidden after the user is told.
        If badSpec = True Then
            ' FrmMain is hidden while the message shows and the tab is removed, then made visible
            ' again.
            FrmMain.Visible = False
            VBUtils_class.ADMsgBox("The initial specifications for this block have been modified manually." + vbCrLf _
                     + "The Holdups form will be inactive until you restore manually to the default specifications." + vbCrLf _
                     + " ", MsgBoxStyle.Exclamation, "Specification change detected")
            HideTab(SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage4")
            FrmMain.Visible = True
        End If

        ' Guarding on the count keeps Utils.compset(1) from being read when there are no
        ' components; with none, the component unit combo is hidden.
        If Utils.compset.count > 0 Then
            ' IniVar comes from the first component's string form and seeds the unit list for
            ' cbocompuom.
            IniVar = GetIniVar(Utils.compset(1).ToString)
            Utils.InitCboUOM(cbocompuom, IniVar)
            cbocompuom.Visible = True
        Else
            cbocompuom.Visible = False
        End If
        'if the default is holdup, do not allow normalization
        If _cboinitbasis_1.Text = "Holdup" Then
            cmdNormalize.Enabled = False
        Else
            cmdNormalize.Enabled = True
        End If
        ' chkspec_enable runs last so it sees the final combo texts and button state.
        chkspec_enable()

    End Sub

    ''' <summary>
    ''' Each unit handler follows one pattern. It assigns the chosen unit text to the variable's
    ''' Units, then refreshes the text box from value("CurrentUnits") formatted with Utils.numform.
    ''' Unit changes therefore go into ControlContext, not only the form.
    ''' </summary>
    Private Sub cbolamdauom_Click() Handles cbolamdauom.SelectedIndexChanged
        ControlContext.lambda_heat.Units = cbolamdauom.Text
        txtlamda.Text = VBUtils_class.FormatAsString(ControlContext.lambda_heat.value("CurrentUnits"), Utils.numform)

    End Sub

    ''' <summary>
    ''' Same pattern for Mass_med and txtMassMed.
    ''' </summary>
    Private Sub cbomassmeduom_Click() Handles cboMassMedUOM.SelectedIndexChanged
        ControlContext.Mass_med.Units = cboMassMedUOM.Text
        txtMassMed.Text = VBUtils_class.FormatAsString(ControlContext.Mass_med.value("CurrentUnits"), Utils.numform)
    End Sub


    ''' <summary>
    ''' Same pattern for L_Tank and txtlength.
    ''' </summary>
    Private Sub cbolenguom_Click() Handles cbolenguom.SelectedIndexChanged
        ControlContext.L_Tank.Units = cbolenguom.Text
        txtlength.Text = VBUtils_class.FormatAsString(ControlContext.L_Tank.value("CurrentUnits"), Utils.numform)

    End Sub

    ''' <summary>
    ''' Same pattern for M_int and txtmint.
    ''' </summary>
    Private Sub cbomintuom_Click() Handles cbomintuom.SelectedIndexChanged
        ControlContext.M_int.Units = cbomintuom.Text
        txtmint.Text = VBUtils_class.FormatAsString(ControlContext.M_int.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for M_Vessel; the value lands in MwallTextBox.
    ''' </summary>
    Private Sub cbomwalluom_Click() Handles cbomwalluom.SelectedIndexChanged
        ControlContext.M_Vessel.Units = cbomwalluom.Text
        MwallTextBox.Text = VBUtils_class.FormatAsString(ControlContext.M_Vessel.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for p and txtpress.
    ''' </summary>
    Private Sub cbopressuom_Click() Handles cbopressuom.SelectedIndexChanged
        ControlContext.p.Units = cbopressuom.Text
        txtpress.Text = VBUtils_class.FormatAsString(ControlContext.p.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for qr and txtQr.
    ''' </summary>
    Private Sub cboQruom_Click() Handles cboQruom.SelectedIndexChanged
        ControlContext.qr.Units = cboQruom.Text
        txtQr.Text = VBUtils_class.FormatAsString(ControlContext.qr.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' This handler and cbotempuom_Click both set ControlContext.T.Units. A change here alters T's
    ''' units for both, but only txtProcessTemp is refreshed.
    ''' </summary>
    Private Sub cboProcessTempuom_Click() Handles cboProcessTempuom.SelectedIndexChanged
        ControlContext.T.Units = cboProcessTempuom.Text
        txtProcessTemp.Text = VBUtils_class.FormatAsString(ControlContext.T.value("CurrentUnits"), Utils.numform)
    End Sub

    Private Sub cboTmeduom_Click() Handles cboTmeduom.SelectedIndexChanged
        ' The medium temperature box shows the outlet temperature for the Dynamic and LMTD options.
        If ControlContext.heatopt.value = "Dynamic" Or ControlContext.heatopt.value = "LMTD" Then
            ' One combo and one text box serve two variables, so the heat option decides which one
            ' gets the new units.
            ControlContext.T_med_out.Units = cboTmeduom.Text
            txtTmed.Text = VBUtils_class.FormatAsString(ControlContext.T_med_out.value("CurrentUnits"), Utils.numform)
        Else
            ' For any heat option other than "Dynamic" or "LMTD", T_med is used instead.
            ControlContext.T_med.Units = cboTmeduom.Text
            txtTmed.Text = VBUtils_class.FormatAsString(ControlContext.T_med.value("CurrentUnits"), Utils.numform)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for T_med_in and txtTmedin.
    ''' </summary>
    Private Sub cboTmedinuom_Click() Handles cboTmedinuom.SelectedIndexChanged
        ControlContext.T_med_in.Units = cboTmedinuom.Text
        txtTmedin.Text = VBUtils_class.FormatAsString(ControlContext.T_med_in.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for UA and txtUA.
    ''' </summary>
    Private Sub cboUAuom_Click() Handles cboUAuom.SelectedIndexChanged
        ControlContext.UA.Units = cboUAuom.Text
        txtUA.Text = VBUtils_class.FormatAsString(ControlContext.UA.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for L_UA_Top and txtL_UA_Top.
    ''' </summary>
    Private Sub cboL_UA_Topuom_Click() Handles cboL_UA_Topuom.SelectedIndexChanged
        ControlContext.L_UA_Top.Units = cboL_UA_Topuom.Text
        txtL_UA_Top.Text = VBUtils_class.FormatAsString(ControlContext.L_UA_Top.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for L_UA_Bot and txtL_UA_Bot.
    ''' </summary>
    Private Sub cboL_UA_Botuom_Click() Handles cboL_UA_Botuom.SelectedIndexChanged
        ControlContext.L_UA_Bot.Units = cboL_UA_Botuom.Text
        txtL_UA_Bot.Text = VBUtils_class.FormatAsString(ControlContext.L_UA_Bot.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for UAcool and txtuacool.
    ''' </summary>
    Private Sub cbouacooluom_Click() Handles cbouacooluom.SelectedIndexChanged
        ControlContext.UAcool.Units = cbouacooluom.Text
        txtuacool.Text = VBUtils_class.FormatAsString(ControlContext.UAcool.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for L_UACool_Top and txtL_UACool_Top.
    ''' </summary>
    Private Sub cboL_UACool_Topuom_Click() Handles cboL_UACool_Topuom.SelectedIndexChanged
        ControlContext.L_UACool_Top.Units = cboL_UACool_Topuom.Text
        txtL_UACool_Top.Text = VBUtils_class.FormatAsString(ControlContext.L_UACool_Top.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for L_UACool_Bot and txtL_UACool_Bot.
    ''' </summary>
    Private Sub cboL_UACool_Botuom_Click() Handles cboL_UACool_Botuom.SelectedIndexChanged
        ControlContext.L_UACool_Bot.Units = cboL_UACool_Botuom.Text
        txtL_UACool_Bot.Text = VBUtils_class.FormatAsString(ControlContext.L_UACool_Bot.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for Qcoolr, using QcoolRoomUnitCombo and QcoolRoomTextBox.
    ''' </summary>
    Private Sub cboQcoolruom_Click() Handles QcoolRoomUnitCombo.SelectedIndexChanged
        ControlContext.Qcoolr.Units = QcoolRoomUnitCombo.Text
        QcoolRoomTextBox.Text = VBUtils_class.FormatAsString(ControlContext.Qcoolr.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for Tcool and txtTcool.
    ''' </summary>
    Private Sub cbotcooluom_Click() Handles cbotcooluom.SelectedIndexChanged
        ControlContext.Tcool.Units = cbotcooluom.Text
        txtTcool.Text = VBUtils_class.FormatAsString(ControlContext.Tcool.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for Tcool_in and txttcool_in.
    ''' </summary>
    Private Sub cbotcool_inuom_Click() Handles cbotcool_inuom.SelectedIndexChanged
        ControlContext.Tcool_in.Units = cbotcool_inuom.Text
        txttcool_in.Text = VBUtils_class.FormatAsString(ControlContext.Tcool_in.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for tvent and txtTvent.
    ''' </summary>
    Private Sub cboTventuom_Click() Handles cboTventuom.SelectedIndexChanged
        ControlContext.tvent.Units = cboTventuom.Text
        txtTvent.Text = VBUtils_class.FormatAsString(ControlContext.tvent.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for Uenv, shown in txtuamb.
    ''' </summary>
    Private Sub cbouambuom_Click() Handles cbouambuom.SelectedIndexChanged
        ControlContext.Uenv.Units = cbouambuom.Text
        txtuamb.Text = VBUtils_class.FormatAsString(ControlContext.Uenv.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for U_int and txtuint.
    ''' </summary>
    Private Sub cbouintuom_Click() Handles cbouintuom.SelectedIndexChanged
        ControlContext.U_int.Units = cbouintuom.Text
        txtuint.Text = VBUtils_class.FormatAsString(ControlContext.U_int.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for uwall and txtuwall.
    ''' </summary>
    Private Sub cbouwalluom_Click() Handles cbouwalluom.SelectedIndexChanged
        ControlContext.uwall.Units = cbouwalluom.Text
        txtuwall.Text = VBUtils_class.FormatAsString(ControlContext.uwall.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for uvwall and txtuvwall.
    ''' </summary>
    Private Sub cbouvwalluom_Click() Handles cbouvwalluom.SelectedIndexChanged
        ControlContext.uvwall.Units = cbouvwalluom.Text
        txtuvwall.Text = VBUtils_class.FormatAsString(ControlContext.uvwall.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for ul_wall and txtulwall.
    ''' </summary>
    Private Sub cboulwalluom_Click() Handles cboulwalluom.SelectedIndexChanged
        ControlContext.ul_wall.Units = cboulwalluom.Text
        txtulwall.Text = VBUtils_class.FormatAsString(ControlContext.ul_wall.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' This shares ControlContext.T with cboProcessTempuom_Click, but only refreshes txttemp.
    ''' </summary>
    Private Sub cbotempuom_Click() Handles cbotempuom.SelectedIndexChanged
        ControlContext.T.Units = cbotempuom.Text
        txttemp.Text = VBUtils_class.FormatAsString(ControlContext.T.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for Mm and txttmass.
    ''' </summary>
    Private Sub cbotmassuom_Click() Handles cbotmassuom.SelectedIndexChanged
        ControlContext.Mm.Units = cbotmassuom.Text
        txttmass.Text = VBUtils_class.FormatAsString(ControlContext.Mm.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for m and txttmoles.
    ''' </summary>
    Private Sub cbotmolesuom_Click() Handles cbotmolesuom.SelectedIndexChanged
        ControlContext.m.Units = cbotmolesuom.Text
        txttmoles.Text = VBUtils_class.FormatAsString(ControlContext.m.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Same pattern for Vl and txtvoll.
    ''' </summary>
    Private Sub cbovolluom_Click() Handles cbovolluom.SelectedIndexChanged
        ControlContext.Vl.Units = cbovolluom.Text
        txtvoll.Text = VBUtils_class.FormatAsString(ControlContext.Vl.value("CurrentUnits"), Utils.numform)
    End Sub
End Class
