' Fills the reactor block's form from its ControlContext and refreshes the values shown. init_form
' runs when the form loads. It points the shared Utils.compset at the block's components and
' stores the outlet port's location, flow type, FlowVF and FlowBeta in class fields. It then fills
' the unit combos, option combos and check boxes in an order that lets each combo's handler find
' what it reads, and ends with Update_values. Update_values converts every quantity into the unit
' its combo shows, syncs the check boxes with the block's "Yes"/"No" and spec values, and calls
' the click handlers that enable the dependent controls.
Imports DynamicsShared

Partial Public Class RCSTRConf
    Inherits DynamicsShared.UserControlBase

#Region "RC Form_load"
    ''' <summary>
    ''' Loads every control from ControlContext: the component set and the outlet port first, then
    ''' the unit combos, the option combos and the check boxes, and last Update_values. The combo
    ''' handlers run as each combo is filled, so the order follows what each one reads.
    ''' </summary>
    Private Sub init_form()
        ' Leaves before any control is touched, so Update_values never runs without a context.
        If ControlContext Is Nothing Then Exit Sub

        ' Set before any combo is filled, so every handler that later reads Utils.compset sees
        ' this block's component set.
        Utils.compset = ControlContext.componentlist.components
        ' The outlet port of the stream chosen in the block.
        outphase = ControlContext.FlowLoc(ControlContext.OutStream.Value).Value
        ' All four port values are looked up by the same OutStream value, and Update_values shows
        ' them only when outphase is not "None".
        outphasevar = ControlContext.FlowType(ControlContext.OutStream.Value)
        outphasevf = ControlContext.FlowVF(ControlContext.OutStream.Value)
        outphasebeta = ControlContext.FlowBeta(ControlContext.OutStream.Value)

        ' The specs of the check boxes as the block holds them. The combo handlers below reset
        ' the specs and put back those of the checked boxes, so the inert and the boxes are
        ' loaded first, from these.
        Dim pspec, tspec, mmspec, mspec, vlspec, adspec As String
        pspec = ControlContext.p.spec
        tspec = ControlContext.T.spec
        mmspec = ControlContext.Mm.spec
        mspec = ControlContext.m.spec
        vlspec = ControlContext.Vl.spec
        adspec = ControlContext.alpha_dash.spec
        Utils.InitCbo(cboInert, ControlContext.inert)
        ' Only "Initial" checks a box here; any other spec leaves the box as it stands, and
        ' Update_values later sets each box both ways from the block.
        If pspec = "Initial" Then Chkpspec.Checked = True
        If tspec = "Initial" Then Chktspec.Checked = True
        If mmspec = "Initial" Then Chktmass.Checked = True
        If mspec = "Initial" Then chktmoles.Checked = True
        If vlspec = "Initial" Then Chkvlspec.Checked = True
        If adspec = "Initial" Then chkadspec.Checked = True

        ' Unit combos, read by Update_values.
        Utils.InitCboUOM(cbolenguom, ControlContext.l)
        Utils.InitCboUOM(cbodiamuom, ControlContext.diam)
        Utils.InitCboUOM(cboQruom, ControlContext.qr)
        Utils.InitCboUOM(cboTmeduom, ControlContext.T_med)
        Utils.InitCboUOM(cboTmedinuom, ControlContext.Tmed_in)
        Utils.InitCboUOM(cboflmuom, ControlContext.fl_med)
        Utils.InitCboUOM(cboheatcpuom, ControlContext.heatcp)
        Utils.InitCboUOM(cboUAuom, ControlContext.UA)
        Utils.InitCboUOM(cbolamdauom, ControlContext.lambdaheat)
        Utils.InitCboUOM(cboQcoolruom, ControlContext.Qcoolr)
        Utils.InitCboUOM(cbotcooluom, ControlContext.Tcool)
        Utils.InitCboUOM(cbotcool_inuom, ControlContext.Tcool_in)
        Utils.InitCboUOM(cbofmcooluom, ControlContext.fmcool)
        Utils.InitCboUOM(cbocpcooluom, ControlContext.cpcool)
        Utils.InitCboUOM(cbouacooluom, ControlContext.UAcool)
        Utils.InitCboUOM(cboTventuom, ControlContext.tvent)
        Utils.InitCboUOM(cbomwalluom, ControlContext.EquipMass)
        Utils.InitCboUOM(cbocpwalluom, ControlContext.EquipCp)
        Utils.InitCboUOM(cboawalluom, ControlContext.Aenv)
        Utils.InitCboUOM(cbouambuom, ControlContext.Uenv)
        Utils.InitCboUOM(cboaintuom, ControlContext.A_int)
        Utils.InitCboUOM(cbomintuom, ControlContext.M_int)
        Utils.InitCboUOM(cbocpintuom, ControlContext.Cp_int)
        Utils.InitCboUOM(cbouintuom, ControlContext.U_int)
        Utils.InitCboUOM(cbouwalluom, ControlContext.u_wall)
        Utils.InitCboUOM(cbouvwalluom, ControlContext.uv_wall)
        Utils.InitCboUOM(cboulwalluom, ControlContext.ul_wall)
        ' These last five unit combos belong to the spec check boxes set above; Update_values
        ' shows each value next to its spec mark.
        Utils.InitCboUOM(cbopressuom, ControlContext.p)
        Utils.InitCboUOM(cbotempuom, ControlContext.T)
        Utils.InitCboUOM(cbotmassuom, ControlContext.Mm)
        Utils.InitCboUOM(cbotmolesuom, ControlContext.m)
        Utils.InitCboUOM(cbovolluom, ControlContext.Vl)

        ' Option combos. The wall and environment boxes come before cboEqpOpt, whose handler
        ' reads them, and cboqcal after it, since its handler reruns cboEqpOpt_Click.
        Utils.InitCbo(cboVesTyp, ControlContext.VsType)
        Utils.InitCbo(cboHeadTyp, ControlContext.HeadType)
        Utils.InitCbo(cboCatalyst, ControlContext.Cat_calc)
        Utils.InitCbo(cbodiseng, ControlContext.disengagement)
        Utils.InitCbo(cbocoup, ControlContext.coupling_calc)
        Utils.InitCbo(cboswell, ControlContext.alpha_calc)
        Utils.InitCbo(cboStream, ControlContext.OutStream)
        Utils.InitCbo(cbohtopt, ControlContext.heatopt)
        Utils.InitCbo(cbocoolopt, ControlContext.coolopt)
        ' Only "Yes" checks each box, and any other value clears it; Update_values sets both boxes
        ' again from the same values.
        If ControlContext.WallWetHtc.Value = "Yes" Then chkwetp.Checked = True Else chkwetp.Checked = False
        If ControlContext.EnvHtTrans.Value = "Yes" Then chkenvht.Checked = True Else chkenvht.Checked = False
        Utils.InitCbo(cboEqpOpt, ControlContext.EqHeatOpt)
        Utils.InitCbo(cboqcal, ControlContext.IntHtOpt)

        ' The component list, then the valid phases (they give the phase basis list), then the
        ' basis lists: every one of these handlers rebuilds the grid from the ones before.
        Utils.InitCbo(cboComponent, ControlContext.componentlist)
        Utils.InitCbo(cboValidPhase, ControlContext.ValidPhases)
        _cboinitbasis_0.Items.Clear()
        _cboinitbasis_0.Items.Add("Mole")
        _cboinitbasis_0.Items.Add("Mass")
        _cboinitbasis_1.Items.Clear()
        _cboinitbasis_1.Items.Add("Fraction")
        _cboinitbasis_1.Items.Add("Holdup")
        ' The text is set only after both lists hold their items, so each load starts the basis at
        ' Mole and Fraction whatever was chosen before.
        Utils.SetCboText(_cboinitbasis_0, "Mole")
        Utils.SetCboText(_cboinitbasis_1, "Fraction")

        ' Check boxes and the tabs they show. A deactivation constant other than 0 means the
        ' catalyst is modelled.
        If ControlContext.Cat_deact.Value <> 0 Then chkcat.Checked = True Else chkcat.Checked = False
        ' Called directly, so the tabs follow the box state set on the line above.
        chkcat_Click()
        If ControlContext.disengswt.Value = "Yes" Then ChkDisengSwt.Checked = True Else ChkDisengSwt.Checked = False

        ' Runs last because it reads the Text of every unit combo to convert each value, so all of
        ' them must already hold a unit.
        Update_values()
    End Sub

#End Region

#Region "Update values in RC forms"
    ''' <summary>
    ''' Shows each block value in the unit currently selected in its combo, for example
    ''' ControlContext.l.Value(cbolenguom.Text), formatted with Utils.numform. Values read with
    ''' Value() and no unit, such as the catalyst constants, C0 and alpha_dash, are shown as stored.
    ''' It also syncs the check boxes and calls their click handlers so the dependent controls
    ''' follow the block's state.
    ''' </summary>
    Private Sub Update_values()
        txtlength.Text = VBUtils_class.FormatAsString(ControlContext.l.Value(cbolenguom.Text), Utils.numform)
        ' Only the exact text "Horizontal" gives "Length:", and every other vessel type gives
        ' "Height:".
        If cboVesTyp.Text = "Horizontal" Then lbllength.Text = "Length:" Else lbllength.Text = "Height:"
        txtdiam.Text = VBUtils_class.FormatAsString(ControlContext.diam.Value(cbodiamuom.Text), Utils.numform)
        txtdeaconst.Text = VBUtils_class.FormatAsString(ControlContext.Cat_deact.Value(), Utils.numform)
        txtconstk1.Text = VBUtils_class.FormatAsString(ControlContext.Cat_k1.Value(), Utils.numform)
        txtconstk2.Text = VBUtils_class.FormatAsString(ControlContext.Cat_k2.Value(), Utils.numform)
        txtconstk3.Text = VBUtils_class.FormatAsString(ControlContext.Cat_k3.Value(), Utils.numform)
        txtconstk4.Text = VBUtils_class.FormatAsString(ControlContext.Cat_k4.Value(), Utils.numform)
        txtconstn.Text = VBUtils_class.FormatAsString(ControlContext.Cat_n.Value(), Utils.numform)
        ' The switch comes from ReacObject, not ControlContext: only "No" clears the box, and any
        ' other value checks it. RCSTRext_update and chkRcstrswt_Click then run in that order.
        If ReacObject.Value = "No" Then
            chkRcstrswt.Checked = False
        Else
            chkRcstrswt.Checked = True
        End If
        RCSTRext_update()
        chkRcstrswt_Click()

        If ControlContext.LiquidHead.Value = "Yes" Then chkLiqHead.Checked = True Else chkLiqHead.Checked = False
        ' These are set again here so that a refresh without init_form also syncs them, and
        ' chkenvht_Click then applies the environment box's state.
        If ControlContext.WallWetHtc.Value = "Yes" Then chkwetp.Checked = True Else chkwetp.Checked = False
        If ControlContext.EnvHtTrans.Value = "Yes" Then chkenvht.Checked = True Else chkenvht.Checked = False
        chkenvht_Click()
        ' Int rounds down to the next whole number, so a count of 2.7 shows as 2 and -0.5 shows as
        ' -1.
        txtpowids.Text = Int(ControlContext.nprid.Value)
        txtlhhwids.Text = Int(ControlContext.nlrid.Value)
        txtusrids.Text = Int(ControlContext.nurid.Value)
        ' Each edit button is enabled only when its rounded count is above zero, so nprid = 0.9
        ' gives Int 0 and a disabled button.
        _cmdEditReactions_0.Enabled = Int(ControlContext.nprid.Value) > 0
        _cmdEditReactions_1.Enabled = Int(ControlContext.nlrid.Value) > 0
        _cmdEditReactions_2.Enabled = Int(ControlContext.nurid.Value) > 0
        ' With outphase "None" the port frame is only disabled, and its earlier contents stay in
        ' the boxes.
        If outphase <> "None" Then
            FrmPortFlow.Enabled = True
            txtFlowLoc.Text = outphase
            ' The flow type list and the two values are filled before cboFlowType_Click runs, so
            ' the handler sees this port's data.
            Utils.InitCbo(cboFlowType, outphasevar)
            txtFTvf.Text = outphasevf.Value
            txtFTbeta.Text = outphasebeta.Value
            cboFlowType_Click()
        Else
            FrmPortFlow.Enabled = False
        End If

        txtC0.Text = VBUtils_class.FormatAsString(ControlContext.C0.Value, Utils.numform)
        txtflm.Text = VBUtils_class.FormatAsString(ControlContext.fl_med.Value(cboflmuom.Text), Utils.numform)
        txtQr.Text = VBUtils_class.FormatAsString(ControlContext.qr.Value(cboQruom.Text), Utils.numform)
        txtTmed.Text = VBUtils_class.FormatAsString(ControlContext.T_med.Value(cboTmeduom.Text), Utils.numform)
        txtTmedin.Text = VBUtils_class.FormatAsString(ControlContext.Tmed_in.Value(cboTmedinuom.Text), Utils.numform)
        txtheatcp.Text = VBUtils_class.FormatAsString(ControlContext.heatcp.Value(cboheatcpuom.Text), Utils.numform)
        txtUA.Text = VBUtils_class.FormatAsString(ControlContext.UA.Value(cboUAuom.Text), Utils.numform)
        txtlamda.Text = VBUtils_class.FormatAsString(ControlContext.lambdaheat.Value(cbolamdauom.Text), Utils.numform)
        txtfmcool.Text = VBUtils_class.FormatAsString(ControlContext.fmcool.Value(cbofmcooluom.Text), Utils.numform)
        txtQcoolr.Text = VBUtils_class.FormatAsString(ControlContext.Qcoolr.Value(cboQcoolruom.Text), Utils.numform)
        txtTcool.Text = VBUtils_class.FormatAsString(ControlContext.Tcool.Value(cbotcooluom.Text), Utils.numform)
        txttcool_in.Text = VBUtils_class.FormatAsString(ControlContext.Tcool_in.Value(cbotcool_inuom.Text), Utils.numform)
        txtcpcool.Text = VBUtils_class.FormatAsString(ControlContext.cpcool.Value(cbocpcooluom.Text), Utils.numform)
        txtuacool.Text = VBUtils_class.FormatAsString(ControlContext.UAcool.Value(cbouacooluom.Text), Utils.numform)
        txtTvent.Text = VBUtils_class.FormatAsString(ControlContext.tvent.Value(cboTventuom.Text), Utils.numform)
        txtaint.Text = VBUtils_class.FormatAsString(ControlContext.A_int.Value(cboaintuom.Text), Utils.numform)
        txtawall.Text = VBUtils_class.FormatAsString(ControlContext.Aenv.Value(cboawalluom.Text), Utils.numform)
        txtcpint.Text = VBUtils_class.FormatAsString(ControlContext.Cp_int.Value(cbocpintuom.Text), Utils.numform)
        txtcpwall.Text = VBUtils_class.FormatAsString(ControlContext.EquipCp.Value(cbocpwalluom.Text), Utils.numform)
        txtmint.Text = VBUtils_class.FormatAsString(ControlContext.M_int.Value(cbomintuom.Text), Utils.numform)
        txtmwall.Text = VBUtils_class.FormatAsString(ControlContext.EquipMass.Value(cbomwalluom.Text), Utils.numform)
        txtuamb.Text = VBUtils_class.FormatAsString(ControlContext.Uenv.Value(cbouambuom.Text), Utils.numform)
        txtuint.Text = VBUtils_class.FormatAsString(ControlContext.U_int.Value(cbouintuom.Text), Utils.numform)
        txtuvwall.Text = VBUtils_class.FormatAsString(ControlContext.uv_wall.Value(cbouvwalluom.Text), Utils.numform)
        txtulwall.Text = VBUtils_class.FormatAsString(ControlContext.ul_wall.Value(cboulwalluom.Text), Utils.numform)
        txtuwall.Text = VBUtils_class.FormatAsString(ControlContext.u_wall.Value(cbouwalluom.Text), Utils.numform)
        txtpress.Text = VBUtils_class.FormatAsString(ControlContext.p.Value(cbopressuom.Text), Utils.numform)
        ' Unlike init_form, each spec box here is both checked and cleared, so its state follows
        ' the block's current spec.
        If ControlContext.p.spec = "Initial" Then Chkpspec.Checked = True Else Chkpspec.Checked = False
        txttemp.Text = VBUtils_class.FormatAsString(ControlContext.T.Value(cbotempuom.Text), Utils.numform)
        If ControlContext.T.spec = "Initial" Then Chktspec.Checked = True Else Chktspec.Checked = False
        txttmass.Text = VBUtils_class.FormatAsString(ControlContext.Mm.Value(cbotmassuom.Text), Utils.numform)
        If ControlContext.Mm.spec = "Initial" Then Chktmass.Checked = True Else Chktmass.Checked = False
        txttmoles.Text = VBUtils_class.FormatAsString(ControlContext.m.Value(cbotmolesuom.Text), Utils.numform)
        If ControlContext.m.spec = "Initial" Then chktmoles.Checked = True Else chktmoles.Checked = False
        txtvoll.Text = VBUtils_class.FormatAsString(ControlContext.Vl.Value(cbovolluom.Text), Utils.numform)
        If ControlContext.Vl.spec = "Initial" Then Chkvlspec.Checked = True Else Chkvlspec.Checked = False

        txtad.Text = VBUtils_class.FormatAsString(ControlContext.alpha_dash.Value(), Utils.numform)
        If ControlContext.alpha_dash.spec = "Initial" Then chkadspec.Checked = True Else chkadspec.Checked = False
    End Sub

#End Region

End Class
