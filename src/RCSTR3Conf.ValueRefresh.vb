' Copies the reactor configuration held in ControlContext onto the form: numbers go into text
' boxes, Yes/No and spec flags go into check boxes, and counts decide which controls are enabled.
' Each quantity with units is formatted with Utils.numform in the unit named by its companion
' combo box. Handlers such as chkRcstrswt_Click, chkenvht_Click and cboFlowType_Click are called
' directly, each after the check box or combo box it follows has been set. The port-flow group is
' driven by the class-level outphase fields rather than by ControlContext.
Option Strict Off
Option Explicit On

Imports DynamicsShared.VBUtils_class

Partial Public Class RCSTR3Conf
    Inherits DynamicsShared.UserControlBase

    ''' <summary>
    ''' Each unit-bearing value is read in the unit whose name the matching combo box currently
    ''' shows. Changing a unit selection and then calling this again redisplays the same stored
    ''' quantity in the new unit.
    ''' </summary>
    Private Sub Update_values()
        txtlength.Text = FormatAsString(ControlContext.l.value(cbolenguom.Text), Utils.numform)
        ' Only the exact text "Horizontal" gives the "Length:" label. Any other vessel type,
        ' including an empty one, shows "Height:" for the same l value.
        If cboVesTyp.Text = "Horizontal" Then
            lbllength.Text = "Length:"
        Else
            lbllength.Text = "Height:"
        End If
        txtdiam.Text = FormatAsString(ControlContext.diam.value(cbodiamuom.Text), Utils.numform)
        ' These values take no unit argument, so they are formatted exactly as stored.
        txtBedVoidage.Text = FormatAsString(ControlContext.BedVoidage.value, Utils.numform)
        txtdeaconst.Text = FormatAsString(ControlContext.Cat_deact.value, Utils.numform)
        txtconstk1.Text = FormatAsString(ControlContext.Cat_k1.value, Utils.numform)
        txtconstk2.Text = FormatAsString(ControlContext.Cat_k2.value, Utils.numform)
        txtconstk3.Text = FormatAsString(ControlContext.Cat_k3.value, Utils.numform)
        txtconstk4.Text = FormatAsString(ControlContext.Cat_k4.value, Utils.numform)
        txtconstn.Text = FormatAsString(ControlContext.Cat_n.value, Utils.numform)
        ' Only the exact text "No" leaves the switch unchecked. Any other value, including an
        ' empty string, checks it.
        If ControlContext.disablereacs.value = "No" Then
            chkRcstrswt.Checked = False
        Else
            chkRcstrswt.Checked = True
        End If

        ' Runs after chkRcstrswt has its refreshed state and before chkRcstrswt_Click, so both
        ' routines work from the loaded configuration.
        RCSTRext_update()

        chkRcstrswt_Click()

        ' Only an exact "Yes" ticks these three boxes. Any other text clears them, which is the
        ' reverse of the default used for disablereacs.
        If ControlContext.LiquidHead.value = "Yes" Then
            chkLiqHead.Checked = True
        Else
            chkLiqHead.Checked = False
        End If

        If ControlContext.WallWetHtc.value = "Yes" Then
            WetCheckBox.Checked = True
        Else
            WetCheckBox.Checked = False
        End If

        If ControlContext.EnvHtTrans.value = "Yes" Then
            chkenvht.Checked = True
        Else
            chkenvht.Checked = False
        End If

        ' Called after chkenvht is set, so the controls it governs follow the loaded EnvHtTrans
        ' flag.
        chkenvht_Click()

        ' Int rounds down, so a stored count of 2.7 shows as 2 and still enables the button below.
        ' Under Option Strict Off the numeric result is converted to text implicitly.
        txtusrids.Text = Int(ControlContext.nurid.value)
        ' if the number of user reactions is greater than 0, enable, otherwise disable
        cmdEditUReactions.Enabled = (Int(ControlContext.nurid.value) > 0)


        ' if the number of (not necessarily user) reactions is greater than 0, enable, otherwise disable
        cmdEditRxn.Enabled = (Int(ControlContext.NRxnCfg.value) > 0)

        ' An outphase of exactly "None" disables the whole port-flow group. Any other value fills
        ' and enables it.
        If outphase <> "None" Then
            FrmPortFlow.Enabled = True
            txtFlowLoc.Text = outphase

            ' cboFlowType is initialised from outphasevar before cboFlowType_Click runs at the end
            ' of this branch, so the handler sees the refreshed list.
            Utils.InitCbo(Me.cboFlowType, outphasevar)

            ' Unlike the other numeric fields, these two values are assigned without
            ' FormatAsString, so they appear in their default string form.
            txtFTvf.Text = outphasevf.value
            txtFTbeta.Text = outphasebeta.value

            lblStream.Enabled = True
            cboStream.Enabled = True
            lblPrtFlowType.Enabled = True
            cboFlowType.Enabled = True
            lblFlowLoc.Enabled = True
            txtFlowLoc.Enabled = True
            lblFTvf.Enabled = True
            txtFTvf.Enabled = True
            lblFTbeta.Enabled = True
            txtFTbeta.Enabled = True

            cboFlowType_Click()
        Else
            FrmPortFlow.Enabled = False
            lblStream.Enabled = False
            cboStream.Enabled = False
            lblPrtFlowType.Enabled = False
            cboFlowType.Enabled = False
            lblFlowLoc.Enabled = False
            txtFlowLoc.Enabled = False
            lblFTvf.Enabled = False
            txtFTvf.Enabled = False
            lblFTbeta.Enabled = False
            txtFTbeta.Enabled = False
        End If

        txtC0.Text = FormatAsString(ControlContext.C0.value, Utils.numform)

        txtflm.Text = FormatAsString(ControlContext.fl_med.value(cboflmuom.Text), Utils.numform)

        txtQr.Text = FormatAsString(ControlContext.qr.value(cboQruom.Text), Utils.numform)


        ' For a heat option of "Dynamic" or "LMTD" the box shows the outlet medium temperature
        ' Tmed_out. For any other option it shows T_med, in the same cboTmeduom unit either way.
        If ControlContext.heatopt.value = "Dynamic" Or ControlContext.heatopt.value = "LMTD" Then
            txtTmed.Text = FormatAsString(ControlContext.Tmed_out.value(cboTmeduom.Text), Utils.numform)
        Else
            txtTmed.Text = FormatAsString(ControlContext.T_med.value(cboTmeduom.Text), Utils.numform)
        End If

        txtTmedin.Text = FormatAsString(ControlContext.Tmed_in.value(cboTmedinuom.Text), Utils.numform)

        txtheatcp.Text = FormatAsString(ControlContext.heatcp.value(cboheatcpuom.Text), Utils.numform)

        txtUA.Text = FormatAsString(ControlContext.UA.value(cboUAuom.Text), Utils.numform)

        txtL_UA_Top.Text = FormatAsString(ControlContext.L_UA_Top.value(cboL_UA_Topuom.Text), Utils.numform)

        txtL_UA_Bot.Text = FormatAsString(ControlContext.L_UA_Bot.value(cboL_UA_Botuom.Text), Utils.numform)

        txtlamda.Text = FormatAsString(ControlContext.lambdaheat.value(cbolamdauom.Text), Utils.numform)

        FmCoolTextBox.Text = FormatAsString(ControlContext.fmcool.value(FmCoolUomComboBox.Text), Utils.numform)

        QCoolrTextBox.Text = FormatAsString(ControlContext.Qcoolr.value(QCoolrUomComboBox.Text), Utils.numform)

        txtTcool.Text = FormatAsString(ControlContext.Tcool.value(cbotcooluom.Text), Utils.numform)

        txttcool_in.Text = FormatAsString(ControlContext.Tcool_in.value(cbotcool_inuom.Text), Utils.numform)

        CpCoolTextBox.Text = FormatAsString(ControlContext.cpcool.value(CpCoolUomComboBox.Text), Utils.numform)

        txtuacool.Text = FormatAsString(ControlContext.UAcool.value(cbouacooluom.Text), Utils.numform)

        txtL_UACool_Top.Text = FormatAsString(ControlContext.L_UACool_Top.value(cboL_UACool_Topuom.Text), Utils.numform)

        txtL_UACool_Bot.Text = FormatAsString(ControlContext.L_UACool_Bot.value(cboL_UACool_Botuom.Text), Utils.numform)

        txtTvent.Text = FormatAsString(ControlContext.tvent.value(cboTventuom.Text), Utils.numform)

        txtaint.Text = FormatAsString(ControlContext.A_int.value(cboaintuom.Text), Utils.numform)

        txtawall.Text = FormatAsString(ControlContext.Aenv.value(cboawalluom.Text), Utils.numform)

        txtcpint.Text = FormatAsString(ControlContext.Cp_int.value(cbocpintuom.Text), Utils.numform)

        CpWallTextBox.Text = FormatAsString(ControlContext.Cp_Vessel.value(CpWallUomComboBox.Text), Utils.numform)

        txtmint.Text = FormatAsString(ControlContext.M_int.value(cbomintuom.Text), Utils.numform)

        MWallTextBox.Text = FormatAsString(ControlContext.M_Vessel.value(cbomwalluom.Text), Utils.numform)

        txtuamb.Text = FormatAsString(ControlContext.Uenv.value(cbouambuom.Text), Utils.numform)

        txtuint.Text = FormatAsString(ControlContext.U_int.value(cbouintuom.Text), Utils.numform)

        txtuvwall.Text = FormatAsString(ControlContext.uv_wall.value(cbouvwalluom.Text), Utils.numform)

        txtulwall.Text = FormatAsString(ControlContext.ul_wall.value(cboulwalluom.Text), Utils.numform)

        txtuwall.Text = FormatAsString(ControlContext.u_wall.value(cbouwalluom.Text), Utils.numform)


        txtpress.Text = FormatAsString(ControlContext.p.value(cbopressuom.Text), Utils.numform)

        ' Pressure counts as specified when its spec is "Initial" or "Fixed". Temperature, masses,
        ' moles, volume and alpha_dash below are ticked only for "Initial".
        If ControlContext.p.spec = "Initial" Or ControlContext.p.spec = "Fixed" Then Chkpspec.Checked = True Else Chkpspec.Checked = False

        txttemp.Text = FormatAsString(ControlContext.T.value(cbotempuom.Text), Utils.numform)

        If ControlContext.T.spec = "Initial" Then Chktspec.Checked = True Else Chktspec.Checked = False


        txttmass.Text = FormatAsString(ControlContext.Mm.value(cbotmassuom.Text), Utils.numform)

        If ControlContext.Mm.spec = "Initial" Then
            Chktmass.Checked = True
        Else
            Chktmass.Checked = False
        End If

        txttmoles.Text = FormatAsString(ControlContext.m.value(cbotmolesuom.Text), Utils.numform)

        If ControlContext.m.spec = "Initial" Then chktmoles.Checked = True Else chktmoles.Checked = False

        txtvoll.Text = FormatAsString(ControlContext.Vl.value(cbovolluom.Text), Utils.numform)
        If ControlContext.Vl.spec = "Initial" Then VolumeSpecCheck.Checked = True Else VolumeSpecCheck.Checked = False

        ' alpha_dash has no unit argument, so it is formatted as stored. Its check box follows the
        ' same "Initial"-only rule.
        txtad.Text = FormatAsString(ControlContext.alpha_dash.value, Utils.numform)
        If ControlContext.alpha_dash.spec = "Initial" Then chkadspec.Checked = True Else chkadspec.Checked = False

    End Sub

End Class
