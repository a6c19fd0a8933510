' Loads a block's stored variables from ControlContext into a configuration form's controls, and
' writes some check-box and flow-type choices back to them. init_form is the entry point. It
' raises boolInitForm, fills the unit and option combos, and sets the check boxes. It then calls
' Update_values, which formats each value in the unit currently shown in its paired combo, so the
' combos must be filled first. After that it builds the reaction-set lists and the
' composition-basis combos and lowers the flag. chkenvht_Click and cboFlowType_Click run both as
' event handlers and as direct calls from the loading code, so the dependent controls always end
' up matching the loaded state.
Imports DynamicsShared

Partial Class Flash2Conf
    Inherits DynamicsShared.UserControlBase


    ''' <summary>
    ''' Copies every displayed value from ControlContext into its text box. Where a value has a
    ''' unit, the paired combo's current text is passed as the unit, so the same variable can show
    ''' differently in two boxes with different unit combos (T appears in both txtProcessTemp and
    ''' txttemp).
    ''' </summary>
    Private Sub Update_values()
        '!!!!make sure the corresponding cbo text are same for all call for each value
        txtlength.Text = VBUtils_class.FormatAsString(ControlContext.L_Tank.value(cbolenguom.Text), Utils.numform)

        ' L_Tank is shown under either label; only the caption follows the vessel orientation.
        If cboVesTyp.Text.Equals("Horizontal") = True Then
            lbllength.Text = "Length:"
        Else
            lbllength.Text = "Height:"
        End If
        txtdiam.Text = VBUtils_class.FormatAsString(ControlContext.D_Tank.value(cbodiamuom.Text), Utils.numform)
        txtBedVoidage.Text = VBUtils_class.FormatAsString(ControlContext.BedVoidage.value, Utils.numform)
        txtdeaconst.Text = VBUtils_class.FormatAsString(ControlContext.Cat_deact.value, Utils.numform)
        txtconstk1.Text = VBUtils_class.FormatAsString(ControlContext.Cat_k1.value, Utils.numform)
        txtconstk2.Text = VBUtils_class.FormatAsString(ControlContext.Cat_k2.value, Utils.numform)
        txtconstk3.Text = VBUtils_class.FormatAsString(ControlContext.Cat_k3.value, Utils.numform)
        txtconstk4.Text = VBUtils_class.FormatAsString(ControlContext.Cat_k4.value, Utils.numform)
        txtconstn.Text = VBUtils_class.FormatAsString(ControlContext.Cat_n.value, Utils.numform)

        ' Any value other than exactly "No" checks the box, including an empty value.
        If ControlContext.disablereacs.value.Equals("No") = True Then
            RcStrSwitchCheck.Checked = False
        Else
            RcStrSwitchCheck.Checked = True
        End If
        ' Both routines are called directly, so the dependent controls follow the loaded state
        ' even when setting Checked did not change it and so raised no event.
        RCSTRext_update()
        chkRcstrswt_Click()

        ' The comparison is exact, so "yes" or an empty value leaves the box unchecked.
        If ControlContext.LiquidHead.value.Equals("Yes") Then
            chkLiqHead.Checked = True
        Else
            chkLiqHead.Checked = False
        End If

        If ControlContext.WallWetHtc.value = "Yes" Then
            WetPointCheckBox.Checked = True
        Else
            WetPointCheckBox.Checked = False
        End If

        If ControlContext.EnvHtTrans.value.Equals("Yes") = True Then
            chkenvht.Checked = True
        Else
            chkenvht.Checked = False
        End If
        ' Called directly because CheckStateChanged fires only on a change. The handler also
        ' writes EnvHtTrans back, so a stored value other than "Yes" is normalized to "No" here.
        chkenvht_Click()

        ' Int rounds down, so 2.7 shows as 2 and -0.5 as -1; the edit button below is enabled only
        ' when this count is at least 1.
        txtusrids.Text = Int(ControlContext.nurid.value) 'number of kinetic reactions
        cmdEditUReactions.Enabled = If(Int(ControlContext.nurid.value) > 0, True, False)
        cmdEditRxn.Enabled = If(Int(ControlContext.NRxnCfg.value) > 0, True, False)

        'outlet2 var
        If outphase.Equals("None") = False Then
            ' The outlet-flow frame is enabled and refilled only when an outlet phase is chosen;
            ' with "None" the frame's fields keep whatever they held before.
            FrmPortFlow.Enabled = True
            ShowOutletFlow()
        Else
            FrmPortFlow.Enabled = False
        End If

        txtC0.Text = VBUtils_class.FormatAsString(ControlContext.C0.value, Utils.numform)
        txtflm.Text = VBUtils_class.FormatAsString(ControlContext.fl_med.value(cboflmuom.Text), Utils.numform)
        txtQr.Text = VBUtils_class.FormatAsString(ControlContext.qr.value(cboQruom.Text), Utils.numform)
        txtProcessTemp.Text = VBUtils_class.FormatAsString(ControlContext.T.value(cboProcessTempuom.Text), Utils.numform)
        ' With the Dynamic or LMTD heating option, the medium box shows the outlet temperature
        ' T_med_out; with any other option it shows T_med. Both use cboTmeduom, which is filled
        ' through cbohtopt rather than InitCboUOM.
        If ControlContext.heatopt.value.Equals("Dynamic") Or ControlContext.heatopt.value.Equals("LMTD") Then
            txtTmed.Text = VBUtils_class.FormatAsString(ControlContext.T_med_out.value(cboTmeduom.Text), Utils.numform)
        Else
            txtTmed.Text = VBUtils_class.FormatAsString(ControlContext.T_med.value(cboTmeduom.Text), Utils.numform)
        End If
        txtTmedin.Text = VBUtils_class.FormatAsString(ControlContext.T_med_in.value(cboTmedinuom.Text), Utils.numform)
        txtheatcp.Text = VBUtils_class.FormatAsString(ControlContext.heatcp.value(cboheatcpuom.Text), Utils.numform)
        txtUA.Text = VBUtils_class.FormatAsString(ControlContext.UA.value(cboUAuom.Text), Utils.numform)
        txtL_UA_Top.Text = VBUtils_class.FormatAsString(ControlContext.L_UA_Top.value(cboL_UA_Topuom.Text), Utils.numform)
        txtL_UA_Bot.Text = VBUtils_class.FormatAsString(ControlContext.L_UA_Bot.value(cboL_UA_Botuom.Text), Utils.numform)
        txtlamda.Text = VBUtils_class.FormatAsString(ControlContext.lambda_heat.value(cbolamdauom.Text), Utils.numform)
        FmcoolTextBox.Text = VBUtils_class.FormatAsString(ControlContext.fmcool.value(FmcoolUnitCombo.Text), Utils.numform)
        QcoolRoomTextBox.Text = VBUtils_class.FormatAsString(ControlContext.Qcoolr.value(QcoolRoomUnitCombo.Text), Utils.numform)
        txtTcool.Text = VBUtils_class.FormatAsString(ControlContext.Tcool.value(cbotcooluom.Text), Utils.numform)
        txttcool_in.Text = VBUtils_class.FormatAsString(ControlContext.Tcool_in.value(cbotcool_inuom.Text), Utils.numform)
        CpcoolTextBox.Text = VBUtils_class.FormatAsString(ControlContext.cpcool.value(CpcoolUnitCombo.Text), Utils.numform)
        txtuacool.Text = VBUtils_class.FormatAsString(ControlContext.UAcool.value(cbouacooluom.Text), Utils.numform)
        txtL_UACool_Top.Text = VBUtils_class.FormatAsString(ControlContext.L_UACool_Top.value(cboL_UACool_Topuom.Text), Utils.numform)
        txtL_UACool_Bot.Text = VBUtils_class.FormatAsString(ControlContext.L_UACool_Bot.value(cboL_UACool_Botuom.Text), Utils.numform)
        txtTvent.Text = VBUtils_class.FormatAsString(ControlContext.tvent.value(cboTventuom.Text), Utils.numform)

        txtaint.Text = VBUtils_class.FormatAsString(ControlContext.A_int.value(cboaintuom.Text), Utils.numform)
        txtawall.Text = VBUtils_class.FormatAsString(ControlContext.Aenv.value(cboawalluom.Text), Utils.numform)
        txtcpint.Text = VBUtils_class.FormatAsString(ControlContext.Cp_int.value(cbocpintuom.Text), Utils.numform)
        CpwallTextBox.Text = VBUtils_class.FormatAsString(ControlContext.Cp_vessel.value(CpwallUnitCombo.Text), Utils.numform)

        txtmint.Text = VBUtils_class.FormatAsString(ControlContext.M_int.value(cbomintuom.Text), Utils.numform)
        MwallTextBox.Text = VBUtils_class.FormatAsString(ControlContext.M_Vessel.value(cbomwalluom.Text), Utils.numform)

        txtuamb.Text = VBUtils_class.FormatAsString(ControlContext.Uenv.value(cbouambuom.Text), Utils.numform)
        txtuint.Text = VBUtils_class.FormatAsString(ControlContext.U_int.value(cbouintuom.Text), Utils.numform)

        txtuvwall.Text = VBUtils_class.FormatAsString(ControlContext.uvwall.value(cbouvwalluom.Text), Utils.numform)
        txtulwall.Text = VBUtils_class.FormatAsString(ControlContext.ul_wall.value(cboulwalluom.Text), Utils.numform)
        txtuwall.Text = VBUtils_class.FormatAsString(ControlContext.uwall.value(cbouwalluom.Text), Utils.numform)

        txtpress.Text = VBUtils_class.FormatAsString(ControlContext.p.value(cbopressuom.Text), Utils.numform)
        ' Pressure counts as specified for either "Initial" or "Fixed", while the other variables
        ' below count only "Initial"; init_form later uses the spec to choose the pressure label.
        If ControlContext.p.spec.Equals("Initial") Or ControlContext.p.spec.Equals("Fixed") Then
            Chkpspec.Checked = True
        Else
            Chkpspec.Checked = False
        End If
        txttemp.Text = VBUtils_class.FormatAsString(ControlContext.T.value(cbotempuom.Text), Utils.numform)
        If ControlContext.T.spec.Equals("Initial") Then
            Chktspec.Checked = True
        Else
            Chktspec.Checked = False
        End If
        txttmass.Text = VBUtils_class.FormatAsString(ControlContext.Mm.value(cbotmassuom.Text), Utils.numform)
        If ControlContext.Mm.spec.Equals("Initial") Then
            Chktmass.Checked = True
        Else
            Chktmass.Checked = False
        End If
        txttmoles.Text = VBUtils_class.FormatAsString(ControlContext.m.value(cbotmolesuom.Text), Utils.numform)
        If ControlContext.m.spec.Equals("Initial") Then
            chktmoles.Checked = True
        Else
            chktmoles.Checked = False
        End If

        txtvoll.Text = VBUtils_class.FormatAsString(ControlContext.Vl.value(cbovolluom.Text), Utils.numform)
        If ControlContext.Vl.spec.Equals("Initial") Then
            Chkvlspec.Checked = True
        Else
            Chkvlspec.Checked = False
        End If

        ' alpha_dash has no unit combo, so it is formatted as stored.
        txtad.Text = VBUtils_class.FormatAsString(ControlContext.alpha_dash.value, Utils.numform)
        If ControlContext.alpha_dash.spec.Equals("Initial") Then
            chkadspec.Checked = True
        Else
            chkadspec.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' The flow fields of the outlet stream chosen (outphase and its variables).
    ''' </summary>
    Private Sub ShowOutletFlow()
        txtFlowLoc.Text = outphase
        Utils.InitCbo(cboFlowType, outphasevar)
        txtFTvf.Text = outphasevf.value
        txtFTbeta.Text = outphasebeta.value
        ' Called last so that it both writes the combo's text back to outphasevar and sets which
        ' of the vapor-fraction and beta boxes can be edited.
        cboFlowType_Click()
    End Sub

    ''' <summary>
    ''' The pad component is one of the block's components, or None.
    ''' </summary>
    Private Sub InitInertList()
        ' "None" is always the first entry, ahead of the components, so a block without a pad
        ' component still has a matching item.
        cboInert.Items.Clear()
        cboInert.Items.Add("None")
        For Each comp In Utils.compset
            cboInert.Items.Add(comp)
        Next
        ' Utils.compset must already hold the block's components; init_form sets it before calling
        ' this.
        Utils.SetCboText(cboInert, ControlContext.inert.value)
    End Sub

    ''' <summary>
    ''' The form's load: fills every combo from the block, loads the check boxes, shows the values,
    ''' the reaction-set lists and the activity grid, and picks the composition basis. Basis and
    ''' spec handlers do no work while boolInitForm is set.
    ''' </summary>
    Private Sub init_form()
        Dim initPhase As String
        ' Raised before any combo is filled, so the handlers fired by filling and selecting skip
        ' their work until the end of the load.
        boolInitForm = True
        ' Shared through Utils, and read later by InitInertList.
        Utils.compset = ControlContext.componentlist.components

        'unit combos (each handler shows its value in the unit)
        Utils.InitCboUOM(cbolenguom, ControlContext.L_Tank)
        ' Every unit combo is filled before Update_values, which reads their texts as the display
        ' units.
        Utils.InitCboUOM(cbodiamuom, ControlContext.D_Tank)
        Utils.InitCboUOM(cboDensUOM, ControlContext.CatDensity)
        Utils.InitCboUOM(cboflmuom, ControlContext.fl_med)
        Utils.InitCboUOM(cboQruom, ControlContext.qr)
        Utils.InitCboUOM(cboProcessTempuom, ControlContext.T)
        Utils.InitCboUOM(cboTmedinuom, ControlContext.T_med_in)
        Utils.InitCboUOM(cboheatcpuom, ControlContext.heatcp)
        Utils.InitCboUOM(cboUAuom, ControlContext.UA)
        Utils.InitCboUOM(cboL_UA_Topuom, ControlContext.L_UA_Top)
        Utils.InitCboUOM(cboL_UA_Botuom, ControlContext.L_UA_Bot)
        Utils.InitCboUOM(cbolamdauom, ControlContext.lambda_heat)
        Utils.InitCboUOM(cboMassMedUOM, ControlContext.Mass_med)
        Utils.InitCboUOM(FmcoolUnitCombo, ControlContext.fmcool)
        Utils.InitCboUOM(QcoolRoomUnitCombo, ControlContext.Qcoolr)
        Utils.InitCboUOM(cbotcooluom, ControlContext.Tcool)
        Utils.InitCboUOM(cbotcool_inuom, ControlContext.Tcool_in)
        Utils.InitCboUOM(CpcoolUnitCombo, ControlContext.cpcool)
        Utils.InitCboUOM(cbouacooluom, ControlContext.UAcool)
        Utils.InitCboUOM(cboL_UACool_Topuom, ControlContext.L_UACool_Top)
        Utils.InitCboUOM(cboL_UACool_Botuom, ControlContext.L_UACool_Bot)
        Utils.InitCboUOM(cboTventuom, ControlContext.tvent)
        Utils.InitCboUOM(cboaintuom, ControlContext.A_int)
        Utils.InitCboUOM(cboawalluom, ControlContext.Aenv)
        Utils.InitCboUOM(cbocpintuom, ControlContext.Cp_int)
        Utils.InitCboUOM(CpwallUnitCombo, ControlContext.Cp_Vessel)
        Utils.InitCboUOM(cbomintuom, ControlContext.M_int)
        Utils.InitCboUOM(cbomwalluom, ControlContext.M_Vessel)
        Utils.InitCboUOM(cbouambuom, ControlContext.Uenv)
        Utils.InitCboUOM(cbouintuom, ControlContext.U_int)
        Utils.InitCboUOM(cbouwalluom, ControlContext.uwall)
        Utils.InitCboUOM(cbouvwalluom, ControlContext.uvwall)
        Utils.InitCboUOM(cboulwalluom, ControlContext.ul_wall)
        Utils.InitCboUOM(cbopressuom, ControlContext.p)
        Utils.InitCboUOM(cbotempuom, ControlContext.T)
        Utils.InitCboUOM(cbotmassuom, ControlContext.Mm)
        Utils.InitCboUOM(cbotmolesuom, ControlContext.m)
        Utils.InitCboUOM(cbovolluom, ControlContext.Vl)

        'option combos (the heating and cooling options, after the phases, enable their level
        'fields; cbohtopt also fills the medium temperature unit)
        Utils.InitCbo(cboComponent, ControlContext.componentlist)
        Utils.InitCbo(cboValidPhase, ControlContext.ValidPhases)
        Utils.InitCbo(cbohtopt, ControlContext.heatopt)
        Utils.InitCbo(cbocoolopt, ControlContext.coolopt)
        Utils.InitCbo(cboVesTyp, ControlContext.Orientation)
        Utils.InitCbo(cboHeadTyp, ControlContext.HeadType)
        Utils.InitCbo(cboCatalyst, ControlContext.Cat_calc)
        Utils.InitCbo(cbodiseng, ControlContext.disengagement)
        Utils.InitCbo(cbocoup, ControlContext.coupling_calc)
        Utils.InitCbo(cboswell, ControlContext.alpha_calc)
        Utils.InitCbo(QcalCombo, ControlContext.IntHtOpt)
        Utils.InitCbo(cboStream, ControlContext.OutStream)
        ' Runs after compset was set above, so the list holds this block's components.
        InitInertList()

        'check boxes
        ChkDisengSwt.Checked = (ControlContext.disengswt.value = "Yes")
        ChkFireCalcs.Checked = (ControlContext.fireswt.value = "Yes")
        ' The catalyst box is derived from the deactivation constant: any nonzero value checks it,
        ' and zero leaves it clear.
        chkcat.Checked = (ControlContext.Cat_deact.value <> 0)
        chkIgnoreCatVol.Checked = (ControlContext.IgnoreCatVol.value = "Yes")
        RCSTRext_update()
        ' Called directly so the catalyst fields follow the box even when its state did not
        ' change.
        chkcat_Click()

        Update_values()
        ' The wet-wall box and the equipment option set the wall fields from the loaded boxes.
        chkwetp_Click()
        Utils.InitCbo(cboEqpOpt, ControlContext.EqHeatOpt)

        'reaction sets and activities
        RxnCfgInstances = New Collection
        RxnCfgContainers = New Collection
        GetARTRxnStructureInstances(RxnCfgContainers, RxnCfgInstances)
        InitRxnCfgListBox()
        InitCboRxn()
        UpdateButton()
        UpdateEditRxnButton()
        BuildTable2()

        'composition basis
        _cboinitbasis_0.Items.Clear()
        _cboinitbasis_0.Items.Add("Mole")
        _cboinitbasis_0.Items.Add("Mass")
        Utils.SetCboText(_cboinitbasis_0, "Mole")
        _cboinitbasis_1.Items.Clear()
        _cboinitbasis_1.Items.Add("Fraction")
        Utils.SetCboText(_cboinitbasis_1, "Fraction")
        SetBasisOptions()
        ' InitCompSpec adds the phases; a first "Total" stands for the grid's variables until it
        ' picks one (it picks none when the specs are inconsistent), and is dropped after.
        _cboinitbasis_2.Items.Clear()
        _cboinitbasis_2.Items.Add("Total")
        _cboinitbasis_2.SelectedIndex = 0
        InitCompSpec()
        ' The picked phase is saved before "Total" is removed. For example, if InitCompSpec picks
        ' "Liquid", dropping item 0 shifts the indexes, and the saved text selects "Liquid" again.
        initPhase = _cboinitbasis_2.Text
        _cboinitbasis_2.Items.RemoveAt(0)
        Utils.SetCboText(_cboinitbasis_2, initPhase)
        ' Specs that imply no basis leave the default one.
        If _cboinitbasis_0.Text = "" Then Utils.SetCboText(_cboinitbasis_0, "Mole")
        If _cboinitbasis_1.Text = "" Then Utils.SetCboText(_cboinitbasis_1, "Fraction")
        If _cboinitbasis_2.Text = "" Then Utils.SetCboText(_cboinitbasis_2, "Total")
        ' The spec and basis handlers skipped: the value boxes and lists are left as they leave them.
        lblpress.Text = If(ControlContext.p.spec = "Fixed", "Fixed value:", "Initial value:")
        ' Because the spec handlers did nothing during the load, the enabled state is set here
        ' from the loaded check boxes.
        txtpress.Enabled = Chkpspec.Checked
        lblpress.Enabled = Chkpspec.Checked
        cbopressuom.Enabled = Chkpspec.Checked
        txttemp.Enabled = Chktspec.Checked
        lbltemp.Enabled = Chktspec.Checked
        cbotempuom.Enabled = Chktspec.Checked
        ' Holdup is offered only for the Total phase. Conversely, when Holdup is the chosen basis,
        ' the phase list shrinks to the single entry "Total".
        If _cboinitbasis_2.Text <> "Total" Then _cboinitbasis_1.Items.Remove("Holdup")
        If _cboinitbasis_1.Text = "Holdup" Then
            _cboinitbasis_2.Items.Clear()
            _cboinitbasis_2.Items.Add("Total")
            Utils.SetCboText(_cboinitbasis_2, "Total")
        End If
        ' Runs while the flag is still raised, after every control holds its loaded value.
        Check_DOF()
        boolInitForm = False
    End Sub

    ''' <summary>
    ''' Stores the box's state as "Yes" or "No" in EnvHtTrans and enables the matching fields. The
    ''' ambient heat-transfer coefficient fields are usable only when the box is checked. The
    ''' wall-area fields are also usable when the box is unchecked, but only if the equipment option
    ''' is HeatTransferVarTemp and the heat calculation is "Internals &amp; Wall". For example, an
    ''' unchecked box with equipment option HeatTransferVarTemp and "Internals &amp; Wall" keeps the
    ''' area editable but disables the coefficient.
    ''' </summary>
    Private Sub chkenvht_Click() Handles chkenvht.CheckStateChanged
        If chkenvht.Checked = True Then
            ControlContext.EnvHtTrans.value = "Yes"
            lblawall.Enabled = True
            txtawall.Enabled = True
            cboawalluom.Enabled = True
            lbluamb.Enabled = True
            txtuamb.Enabled = True
            cbouambuom.Enabled = True
        Else
            ControlContext.EnvHtTrans.value = "No"
            If (cboEqpOpt.Text = "HeatTransferVarTemp") And (QcalCombo.Text = "Internals & Wall") Then
                lblawall.Enabled = True
                txtawall.Enabled = True
                cboawalluom.Enabled = True
            Else
                lblawall.Enabled = False
                txtawall.Enabled = False
                cboawalluom.Enabled = False
            End If
            lbluamb.Enabled = False
            txtuamb.Enabled = False
            cbouambuom.Enabled = False
        End If
    End Sub

    Private Sub cboFlowType_Click() Handles cboFlowType.SelectedIndexChanged
        ' The selection is written back before the enabled state is set, so the block holds the
        ' flow type even while the form is loading.
        outphasevar.value = cboFlowType.Text
        ' A user flow type takes the outlet vapor fraction, and the beta fraction where two liquid
        ' phases may leave (the same Tag test as cboValidPhase_Click).
        txtFTvf.Enabled = cboFlowType.Text.StartsWith("User")
        lblFTvf.Enabled = txtFTvf.Enabled
        ' Beta is editable only for a user flow type, and only when the valid-phase Tag is "vld"
        ' or "vfr".
        txtFTbeta.Enabled = txtFTvf.Enabled And (cboValidPhase.Tag = "vld" Or cboValidPhase.Tag = "vfr")
        lblFTbeta.Enabled = txtFTbeta.Enabled
    End Sub
End Class
