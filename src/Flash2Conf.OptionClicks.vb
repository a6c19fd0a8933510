' Event handlers behind a configuration control: check boxes and combo boxes write their state
' into ControlContext variables, either as "Yes"/"No" text or as the chosen item's text, and then
' enable, show or hide the inputs that depend on it. Reaction set names move between List1, the
' pool, and List2, the chosen sets. After every move the handlers call UpdateButton,
' UpdateEditRxnButton, InitCboRxn and UpdateRxnCfg in that order. The pressure, temperature and
' total-amount boxes change variable specs ("Initial", "Free" or reset) between
' DisableIncrementalUpdate and EnableIncrementalUpdate. Most of these handlers return early while
' boolInitForm is set, so loading the form does not rewrite specs.
Partial Public Class Flash2Conf
    Inherits DynamicsShared.UserControlBase

    ''' <summary>
    ''' Runs on every check-state change, including ones made from code, so the stored flag always
    ''' follows the box.
    ''' </summary>
    Private Sub chkLiqHead_Click() Handles chkLiqHead.CheckStateChanged
        If chkLiqHead.Checked = False Then
            ControlContext.LiquidHead.value = "No"
        Else
            ControlContext.LiquidHead.value = "Yes"
        End If

    End Sub

    Private Sub cmdEditRxn_Click() Handles cmdEditRxn.Click

        ' With no chosen reaction sets the button does nothing.
        Dim RxnCnt As Short = List2.Items.Count()
        If RxnCnt > 0 Then
            Dim slctitem As String
            ' When no set is highlighted, the first chosen set is edited.
            If List2.SelectedIndex <> -1 Then
                slctitem = List2.SelectedItem.ToString
            Else
                slctitem = List2.Items.Item(0).ToString
            End If

            ' The form is addressed by name, so a set called "R1" opens "Reactions.R1.Configure".
            Dim formname As String = "Reactions." & slctitem & ".Configure"
            ControlContext.Application.activedocument.LaunchFormView(formname)
        End If

    End Sub

    Private Sub cmdNewRxn_Click() Handles NewReactionButton.Click
        Dim i As Short
        ' The pattern is anchored only at the start, so a name must begin with a letter; for
        ' example "Rx 2" passes and "2Rx" is rejected.
        Dim pat As New System.Text.RegularExpressions.Regex("^[A-Za-z]+\d*")
        Dim answer As MsgBoxResult
        Dim SS As String
        SS = InputBox("Please enter the reaction set name.", "Reactions")
        ' An empty result, from Cancel or a blank entry, leaves everything unchanged.
        If SS = "" Then Exit Sub
        If Not pat.IsMatch(SS) Then
            answer = DynamicsShared.VBUtils_class.ADMsgBox("Please enter valid reaction set name.", MsgBoxStyle.OkOnly, "Reactions")
            Exit Sub
        End If

        ' Duplicates are checked case-insensitively (CompareMethod.Text) against both lists, so
        ' "rxn" clashes with an existing "RXN" in either one.
        For i = 0 To List1.Items.Count - 1
            If StrComp(List1.Items.Item(i), SS, CompareMethod.Text) = 0 Then
                answer = DynamicsShared.VBUtils_class.ADMsgBox("Reaction set name: " & SS & " already exists.", MsgBoxStyle.OkOnly, "Reactions")
                Exit Sub
            End If
        Next i

        For i = 0 To List2.Items.Count - 1
            If StrComp(List2.Items.Item(i), SS, CompareMethod.Text) = 0 Then
                answer = DynamicsShared.VBUtils_class.ADMsgBox("Reaction set name: " & SS & " already exists.", MsgBoxStyle.OkOnly, "Reactions")
                Exit Sub
            End If
        Next i
        ' A new set is created, placed in the pool list rather than the chosen list, and its
        ' configuration form is opened straight away.
        AddStructure(SS)
        List1.Items.Add(SS)
        UpdateButton()
        UpdateEditRxnButton()

        Dim formname As String = "Reactions." & SS & ".Configure"
        ControlContext.Application.activedocument.LaunchFormView(formname)

    End Sub

    Private Sub chkwetp_Click() Handles WetPointCheckBox.Click

        ' The pair of uvwall/ulwall coefficient fields and the single uwall field are never
        ' enabled at the same time; the check decides which group is active.
        If WetPointCheckBox.Checked = True Then
            ControlContext.WallWetHtc.value = "Yes"
            Me.lbluvwall.Enabled = True
            Me.txtuvwall.Enabled = True
            Me.cbouvwalluom.Enabled = True
            Me.lblulwall.Enabled = True
            Me.txtulwall.Enabled = True
            Me.cboulwalluom.Enabled = True
            Me.lbluwall.Enabled = False
            Me.txtuwall.Enabled = False
            Me.cbouwalluom.Enabled = False
        Else
            ControlContext.WallWetHtc.value = "No"
            Me.lbluvwall.Enabled = False
            Me.txtuvwall.Enabled = False
            Me.cbouvwalluom.Enabled = False
            Me.lblulwall.Enabled = False
            Me.txtulwall.Enabled = False
            Me.cboulwalluom.Enabled = False
            Me.lbluwall.Enabled = True
            Me.txtuwall.Enabled = True
            Me.cbouwalluom.Enabled = True
        End If

    End Sub

    Private Sub cmdEditUReactions_Click() Handles cmdEditUReactions.Click
        Dim MyDocOption As String
        MyDocOption = "User"

        ' Any error raised while the Form_User dialog is open is reported with its description and
        ' number. The Exit Sub keeps the normal path out of the handler.
        On Error GoTo RxnError
        Form_User.ShowDialog()
        Exit Sub
RxnError:
        DynamicsShared.VBUtils_class.ADMsgBox("Error occured during  reaction definition" & vbCrLf & Err.Description & vbCrLf & "Number: " & CStr(Err.Number), MsgBoxStyle.Critical, Nothing)
    End Sub

    Private Sub cmdHelp_Click() Handles HelpButton.Click
        OpenHelp()
    End Sub

    Private Sub cmdNormalize_Click() Handles cmdNormalize.Click
        ' Normalizing applies only when the initial basis shows "Fraction"; on any other basis the
        ' button does nothing.
        If Me._cboinitbasis_1.Text = "Fraction" Then
            Dim sum As Double = 0
            Dim oldvalue As Double

            'first get the sum
            For Each comp In Utils.compset
                ' GetIniVar returns the initial-value variable for each component, and these
                ' values are summed in the first pass.
                acompobj = GetIniVar(comp)
                oldvalue = acompobj.value
                sum = sum + oldvalue
            Next comp

            ' Values are rescaled only if the sum is more than 1e-4 away from 1. For example, 0.2,
            ' 0.3 and 0.7 sum to 1.2 and become 0.1667, 0.25 and 0.5833. A zero sum is left alone
            ' so that nothing is divided by zero.
            If (sum > 1.0001 Or sum < 0.9999) And sum <> 0 Then    'bad initialization, then modify it
                For Each comp In Utils.compset
                    acompobj = GetIniVar(comp)
                    oldvalue = acompobj.value
                    acompobj.value = oldvalue / sum
                Next comp

                'Finally, we need to reload the cell values in the grid
                Call BuildTable()
            End If
        End If
    End Sub

    Private Sub cmdSel_Click() Handles cmdSel.Click

        ' Only the highlighted pool item moves. It is added to List2 before removal because Index
        ' refers to its position in List1.
        If Me.List1.Items.Count <> 0 Then
            Dim Index As Short
            Index = List1.SelectedIndex
            If Index >= 0 Then
                'select it only if the Item exists; >=0 since Index is zero for the very first Item
                Dim pc As String
                pc = List1.Items.Item(Index).ToString
                List2.Items.Add(pc)
                List1.Items.RemoveAt(Index)
            End If
        End If
        ' The four refresh calls run even when nothing moved.
        UpdateButton()
        UpdateEditRxnButton()
        InitCboRxn()
        UpdateRxnCfg()

    End Sub

    ''' <summary>
    ''' Every pool item is appended after the existing chosen sets, keeping its order, and then the
    ''' pool is cleared.
    ''' </summary>
    Private Sub cmdSelAll_Click() Handles cmdSelAll.Click
        Dim i As Short
        If List1.Items.Count() <> 0 Then
            For i = 0 To List1.Items.Count() - 1
                List2.Items.Add(List1.Items.Item(i))
            Next
            List1.Items.Clear()
        End If
        UpdateButton()
        UpdateEditRxnButton()
        InitCboRxn()
        UpdateRxnCfg()

    End Sub

    Private Sub cmdUnsel_Click() Handles cmdUnsel.Click

        ' Moves the highlighted chosen set back to the end of the pool; nothing moves if no item
        ' is highlighted.
        If Me.List2.Items.Count <> 0 Then
            Dim Index As Short
            Index = Me.List2.SelectedIndex
            If Index >= 0 Then    'select it only if the Item exists
                List1.Items.Add(List2.Items.Item(Index))
                List2.Items.RemoveAt(Index)
            End If
        End If
        UpdateButton()
        UpdateEditRxnButton()
        InitCboRxn()
        UpdateRxnCfg()

    End Sub

    Private Sub cmdUnselAll_Click() Handles cmdUnselAll.Click
        Dim i As Short
        ' Appends every chosen set to the pool in order and then empties the chosen list.
        If Me.List2.Items.Count() <> 0 Then
            For i = 0 To List2.Items.Count() - 1
                List1.Items.Add(Me.List2.Items.Item(i))
            Next
            List2.Items.Clear()
        End If
        UpdateButton()
        UpdateEditRxnButton()
        InitCboRxn()
        UpdateRxnCfg()

    End Sub

    Private Sub FrmFireParams_DragDrop(ByRef Source As Control, ByRef X As Single, ByRef Y As Single)


    End Sub

    ''' <summary>
    ''' Double-clicking the main frame runs init_form again, reloading the form.
    ''' </summary>
    Private Sub FrmMain_DblClick() Handles FrmMain.DoubleClick
        Me.init_form()
    End Sub


    Private Sub RCSTRext_update()

        ' The tab pages are hidden and shown by name; ShowTab is given 2 and 6 for the two pages.
        If Me.ChkDisengSwt.Checked = False Then
            Me.HideTab(Me.SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage2")
        Else
            Me.ShowTab(Me.SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage2", 2)
        End If

        If Me.ChkFireCalcs.Checked = False Then
            Me.HideTab(Me.SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage6")
        Else
            Me.ShowTab(Me.SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage6", 6)
        End If

    End Sub
    Private Sub cboswell_Click() Handles cboswell.SelectedIndexChanged
        ' The combo text itself is stored in alpha_calc.
        ControlContext.alpha_calc.value = cboswell.Text


    End Sub

    Private Sub cboValidPhase_Click() Handles cboValidPhase.SelectedIndexChanged
        ControlContext.ValidPhases.value = cboValidPhase.Text
        ' The Tag is built from the lowercased first, fourteenth and last characters. A
        ' 19-character text such as "Vapor-Liquid-Liquid" would give "vld". Texts shorter than 14
        ' characters get an empty Tag, which matches neither tag tested below.
        If cboValidPhase.Text.Length >= 14 Then
            cboValidPhase.Tag = LCase(cboValidPhase.Text.Substring(0, 1)) _
                                                & LCase(cboValidPhase.Text.Substring(13, 1)) _
                                                & LCase(cboValidPhase.Text.Substring(cboValidPhase.Text.Length - 1, 1))
        Else
            cboValidPhase.Tag = ""
        End If

        ' Everything from here on applies only when the mode variable reads "Dynamic"; in other
        ' modes only the phase and the Tag are updated.
        If ControlContext.mode.value = "Dynamic" Then
            If cboFlowType.Text.Length >= 4 Then
                ' The beta fields are enabled only for a flow type beginning with "User" and a
                ' phase tag of "vld" or "vfr". For other flow types they keep their current state.
                If cboFlowType.Text.Substring(0, 4) = "User" Then
                    If cboValidPhase.Tag = "vld" Or cboValidPhase.Tag = "vfr" Then
                        Me.txtFTbeta.Enabled = True
                        Me.lblFTbeta.Enabled = True
                    Else
                        Me.txtFTbeta.Enabled = False
                        Me.lblFTbeta.Enabled = False
                    End If
                End If
            End If
            ' The vent temperature fields are used only for "Liquid-Only".
            If cboValidPhase.Text = "Liquid-Only" Then
                Me.txtTvent.Enabled = True
                Me.cboTventuom.Enabled = True
                Me.lbltvent.Enabled = True
            Else
                Me.txtTvent.Enabled = False
                Me.cboTventuom.Enabled = False
                Me.lbltvent.Enabled = False
            End If

            ' String.Equals compares ordinally and case-sensitively, so only the exact text
            ' "Vapor-Only" grays out the liquid UA fields.
            Dim isVaporOnly As Boolean = String.Equals(cboValidPhase.Text, "Vapor-Only")
            Utils.GrayOut(Me.lblL_UA_Top, isVaporOnly)
            Utils.GrayOut(Me.txtL_UA_Top, isVaporOnly)
            Utils.GrayOut(Me.cboL_UA_Topuom, isVaporOnly)
            Utils.GrayOut(Me.lblL_UA_Bot, isVaporOnly)
            Utils.GrayOut(Me.txtL_UA_Bot, isVaporOnly)
            Utils.GrayOut(Me.cboL_UA_Botuom, isVaporOnly)

            Utils.GrayOut(Me.lblL_UACool_Top, isVaporOnly)
            Utils.GrayOut(Me.txtL_UACool_Top, isVaporOnly)
            Utils.GrayOut(Me.cboL_UACool_Topuom, isVaporOnly)
            Utils.GrayOut(Me.lblL_UACool_Bot, isVaporOnly)
            Utils.GrayOut(Me.txtL_UACool_Bot, isVaporOnly)
            Utils.GrayOut(Me.cboL_UACool_Botuom, isVaporOnly)


            ' Re-runs the initial-basis handler for index 1 so that the fields depending on it
            ' follow the new phase.
            Call cboinitbasis_Click(1)

        End If

    End Sub



    Private Sub cboVesTyp_Click() Handles cboVesTyp.SelectedIndexChanged
        ' A spherical vessel has no length: orientation is stored as "Horizontal", and both the
        ' variable and the box are set to zero and locked. Str(0) gives " 0" with a leading space.
        If cboVesTyp.Text = "Spherical" Then
            ControlContext.Orientation.value = "Horizontal"
            ControlContext.L_Tank.value = 0
            txtlength.Text = Str(0)
            txtlength.Enabled = False
            cbolenguom.Enabled = False
        Else
            ControlContext.Orientation.value = cboVesTyp.Text
            txtlength.Enabled = True
            cbolenguom.Enabled = True
        End If
        ' Only "Horizontal" is labelled "Length:"; every other type, including "Spherical", shows
        ' "Height:".
        If cboVesTyp.Text = "Horizontal" Then
            lbllength.Text = "Length:"
        Else
            lbllength.Text = "Height:"
        End If


    End Sub


    Private Sub chkRcstrswt_Click() Handles RcStrSwitchCheck.CheckStateChanged
        If RcStrSwitchCheck.Checked = True Then
            ControlContext.disablereacs.value = "Yes"
        Else
            ControlContext.disablereacs.value = "No"
        End If
        ' The edit button follows nurid, not the check box: it is enabled only when nurid's
        ' integer part is above zero.
        Me.cmdEditUReactions.Enabled = Int(ControlContext.nurid.value) > 0

    End Sub

    Private Sub ChkDisengSwt_Click() Handles ChkDisengSwt.CheckStateChanged
        If ChkDisengSwt.Checked = True Then
            ControlContext.disengswt.value = "Yes"
        Else
            ControlContext.disengswt.value = "No"
        End If
        ' Storing the flag first matters only to the variable; the tab refresh reads the check box
        ' itself.
        RCSTRext_update()
    End Sub

    Private Sub ChkFireCalcs_Click() Handles ChkFireCalcs.CheckStateChanged
        If ChkFireCalcs.Checked = True Then
            ControlContext.fireswt.value = "Yes"
        Else
            ControlContext.fireswt.value = "No"
        End If
        ' The fire tab appears or disappears through the same refresh as the disengagement tab.
        RCSTRext_update()
    End Sub

    Private Sub chkcat_Click() Handles chkcat.CheckStateChanged
        ' A deactivation constant other than 0 means deactivation is modelled (as RCSTRConf's);
        ' its settings apply only then.
        If chkcat.Checked = True Then
            ' Only non-empty text is stored; when the box is unchecked the variable's value is
            ' reset.
            If txtdeaconst.Text.Equals("") = False Then ControlContext.Cat_deact.value = txtdeaconst.Text
        Else
            ControlContext.Cat_deact.reset("value")
        End If
        ' The catalyst dimension frame follows the check box, and with it every control inside.
        Frmcatdim.Enabled = chkcat.Checked
    End Sub

    Private Sub chkIgnoreCatVol_Click() Handles chkIgnoreCatVol.CheckStateChanged
        If chkIgnoreCatVol.Checked = True Then
            ControlContext.IgnoreCatVol.value = "Yes"
        Else
            ControlContext.IgnoreCatVol.value = "No"
        End If
    End Sub

    Private Sub cboHeadTyp_Click() Handles cboHeadTyp.SelectedIndexChanged
        ControlContext.HeadType.value = cboHeadTyp.Text
    End Sub

    Private Sub cboqcal_Click() Handles QcalCombo.SelectedIndexChanged
        ControlContext.IntHtOpt.value = QcalCombo.Text
        ' The wall coefficient fields depend on the internal option.
        If Not boolInitForm Then cboEqpOpt_Click()
    End Sub

    Private Sub cbohtopt_Click() Handles cbohtopt.SelectedIndexChanged
        Dim opt As String = cbohtopt.Text
        ' For example, "LMTD" sets ua, medium and flowing: UA is shown and enabled, and inlet
        ' temperature and Cp are enabled. "Specified Duty" shows Qr in UA's place and leaves every
        ' flag but duty False. "Condensing" sets ua and flowing but not medium, so latent heat
        ' replaces the inlet temperature fields.
        Dim ua, medium, flowing, duty, settemp, condensing As Boolean
        ControlContext.heatopt.value = opt
        ' Duty, process temperature and UA share one place on the frame: the option shows the one it uses.
        ' (Visible is set from flags: it reads False while the tab is hidden.)
        ua = opt = "Constant Temperature" Or opt = "LMTD" Or opt = "Dynamic" Or opt = "Condensing"
        medium = opt = "LMTD" Or opt = "Dynamic"
        flowing = medium Or opt = "Condensing"
        duty = opt = "Specified Duty"
        settemp = opt = "Specified Temperature"
        condensing = opt = "Condensing"
        lblQr.Visible = duty
        txtQr.Visible = duty
        cboQruom.Visible = duty
        lblProcessTemp.Visible = settemp
        txtProcessTemp.Visible = settemp
        cboProcessTempuom.Visible = settemp
        lblUA.Visible = Not (duty Or settemp)
        txtUA.Visible = Not (duty Or settemp)
        cboUAuom.Visible = Not (duty Or settemp)
        lblUA.Enabled = ua
        txtUA.Enabled = ua
        cboUAuom.Enabled = ua
        ' The five controls below copy the label's Enabled. In Windows Forms this also reads False
        ' while a parent container is disabled.
        lblL_UA_Top.Enabled = ua And cboValidPhase.Text <> "Vapor-Only"
        txtL_UA_Top.Enabled = lblL_UA_Top.Enabled
        cboL_UA_Topuom.Enabled = lblL_UA_Top.Enabled
        lblL_UA_Bot.Enabled = lblL_UA_Top.Enabled
        txtL_UA_Bot.Enabled = lblL_UA_Top.Enabled
        cboL_UA_Botuom.Enabled = lblL_UA_Top.Enabled
        lblTmed.Enabled = ua
        txtTmed.Enabled = ua
        cboTmeduom.Enabled = ua
        lblflm.Enabled = flowing
        txtflm.Enabled = flowing
        cboflmuom.Enabled = flowing
        ' A condensing medium takes a latent heat in place of an inlet temperature.
        lbllamda.Visible = condensing
        txtlamda.Visible = condensing
        cbolamdauom.Visible = condensing
        lblTmedin.Visible = Not condensing
        txtTmedin.Visible = Not condensing
        cboTmedinuom.Visible = Not condensing
        lblTmedin.Enabled = medium
        txtTmedin.Enabled = medium
        cboTmedinuom.Enabled = medium
        lblheatcp.Enabled = medium
        txtheatcp.Enabled = medium
        cboheatcpuom.Enabled = medium
        ' The medium mass fields are used only by the "Dynamic" option.
        lblMassMed.Enabled = (opt = "Dynamic")
        txtMassMed.Enabled = lblMassMed.Enabled
        cboMassMedUOM.Enabled = lblMassMed.Enabled
        ' The medium temperature box changes variable with the option.
        If medium Then
            ' The unit combo is rebound to T_med_out for LMTD and Dynamic and to T_med otherwise;
            ' cboTmeduom_Click then refreshes the box for the bound variable.
            Utils.InitCboUOM(cboTmeduom, ControlContext.T_med_out)
        Else
            Utils.InitCboUOM(cboTmeduom, ControlContext.T_med)
        End If
        cboTmeduom_Click()
    End Sub

    Private Sub cbocoolopt_Click() Handles cbocoolopt.SelectedIndexChanged
        Dim opt As String = cbocoolopt.Text
        ' For example, "LMTD" shows the medium flow in place of the cooling temperature and
        ' enables Cp and inlet temperature. "Constant Temperature" shows and enables the
        ' temperature. "Specified Duty" shows the duty in UA's place and disables the rest.
        Dim ua As Boolean = opt = "Constant Temperature" Or opt = "LMTD"
        Dim duty As Boolean = opt = "Specified Duty"
        Dim lmtd As Boolean = opt = "LMTD"
        ControlContext.coolopt.value = opt
        ' Duty and UA share one place, as do the medium temperature and the medium flow.
        QcoolRoomLabel.Visible = duty
        QcoolRoomTextBox.Visible = duty
        QcoolRoomUnitCombo.Visible = duty
        lbluacool.Visible = Not duty
        txtuacool.Visible = Not duty
        cbouacooluom.Visible = Not duty
        lbluacool.Enabled = ua
        txtuacool.Enabled = ua
        cbouacooluom.Enabled = ua
        lblL_UACool_Top.Enabled = ua And cboValidPhase.Text <> "Vapor-Only"
        txtL_UACool_Top.Enabled = lblL_UACool_Top.Enabled
        cboL_UACool_Topuom.Enabled = lblL_UACool_Top.Enabled
        lblL_UACool_Bot.Enabled = lblL_UACool_Top.Enabled
        txtL_UACool_Bot.Enabled = lblL_UACool_Top.Enabled
        cboL_UACool_Botuom.Enabled = lblL_UACool_Top.Enabled
        lblfmcool.Visible = lmtd
        FmcoolTextBox.Visible = lmtd
        FmcoolUnitCombo.Visible = lmtd
        lbltcool.Visible = Not lmtd
        txtTcool.Visible = Not lmtd
        cbotcooluom.Visible = Not lmtd
        lbltcool.Enabled = (opt = "Constant Temperature")
        txtTcool.Enabled = lbltcool.Enabled
        cbotcooluom.Enabled = lbltcool.Enabled
        CpcoolLabel.Enabled = (opt = "LMTD")
        CpcoolTextBox.Enabled = CpcoolLabel.Enabled
        CpcoolUnitCombo.Enabled = CpcoolLabel.Enabled
        lbltcool_in.Enabled = (opt = "LMTD")
        txttcool_in.Enabled = lbltcool_in.Enabled
        cbotcool_inuom.Enabled = lbltcool_in.Enabled
    End Sub

    Private Sub cboStream_Click() Handles cboStream.SelectedIndexChanged
        ' The flow-type fields belong to the outlet stream chosen here; "None" as its location
        ' means the block has no such outlet. Only those fields are refreshed, as RCSTRConf does.
        ControlContext.OutStream.value = cboStream.Text
        ' outphase, outphasevar, outphasevf and outphasebeta are class fields taken from the
        ' per-stream variables keyed by the chosen stream name. They are captured even during
        ' initialization; only the display refresh is skipped.
        outphase = ControlContext.FlowLoc(cboStream.Text).value
        outphasevar = ControlContext.FlowType(cboStream.Text)
        outphasevf = ControlContext.FlowVF(cboStream.Text)
        outphasebeta = ControlContext.FlowBeta(cboStream.Text)
        If boolInitForm Then Exit Sub
        ShowOutletFlow()
    End Sub

    Private Sub cboinert_Click() Handles cboInert.SelectedIndexChanged
        If boolInitForm Then Exit Sub
        ' Without an inert, pressure and temperature cannot both be start specs, because each one
        ' frees either energy or the inert component. Unchecking temperature here also fires
        ' Chktspec_Click through its event.
        If Chkpspec.Checked And Chktspec.Checked And cboInert.Text = "None" Then
            Chktspec.Checked = False
        End If
        ControlContext.inert.value = cboInert.Text

        ' Both spec handlers run again so that the freed variable follows the new inert; then the
        ' total specs are cleared and reapplied.
        Chkpspec_Click()
        Chktspec_Click()
        mass_spec_reset()
        mass_spec()
    End Sub

    Private Sub Chkpspec_Click() Handles Chkpspec.CheckStateChanged
        If boolInitForm Then Exit Sub
        ' A Fixed pressure keeps the box checked and leaves every spec untouched.
        If ControlContext.p.spec = "Fixed" Then
            lblpress.Text = "Fixed value:"
            txtpress.Enabled = True
            lblpress.Enabled = True
            cbopressuom.Enabled = True
            ' If the box was unchecked, setting Checked raises the event again; that call takes
            ' this Fixed branch too, so nothing else changes.
            Chkpspec.Checked = True
        Else
            lblpress.Text = "Initial value:"
            ' Spec changes are grouped between DisableIncrementalUpdate and
            ' EnableIncrementalUpdate; the Fixed branch never enters this pair.
            ControlContext.DisableIncrementalUpdate()
            If Chkpspec.Checked Then
                txtpress.Enabled = True
                lblpress.Enabled = True
                cbopressuom.Enabled = True
                ' With no inert, checking pressure clears temperature. Its handler is called
                ' directly so that temperature's specs are undone before pressure frees energy.
                If Chktspec.Checked And cboInert.Text = "None" Then
                    Chktspec.Checked = False
                    Chktspec_Click()
                End If
                ' Making pressure an initial spec frees energy when temperature is unchecked,
                ' otherwise the inert component.
                If Chktspec.Checked = False Then
                    ControlContext.E.spec = "Free"
                Else
                    ControlContext.mc(cboInert.Text).spec = "Free"
                End If
                ControlContext.p.spec = "Initial"
            Else
                txtpress.Enabled = False
                lblpress.Enabled = False
                cbopressuom.Enabled = False
                ' Reset undoes what checking freed: energy when temperature is unchecked or there
                ' is no inert name, otherwise the inert component's spec.
                If Chktspec.Checked = False Or cboInert.Text = "None" Or cboInert.Text = "" Then
                    ControlContext.E.Reset("spec")
                Else
                    ControlContext.mc(cboInert.Text).Reset("spec")
                End If
                ControlContext.p.Reset("spec")
            End If
            chkspec_enable()
            ControlContext.EnableIncrementalUpdate()
        End If
    End Sub

    Private Sub Chktspec_Click() Handles Chktspec.CheckStateChanged
        If boolInitForm Then Exit Sub
        ControlContext.DisableIncrementalUpdate()
        If Chktspec.Checked = True Then
            txttemp.Enabled = True
            lbltemp.Enabled = True
            cbotempuom.Enabled = True
            ' The same mutual exclusion from the temperature side, except that a Fixed pressure is
            ' never unchecked here.
            If (Chkpspec.Checked And cboInert.Text = "None") And ControlContext.p.spec <> "Fixed" Then
                Chkpspec.Checked = False
                Chkpspec_Click()
            End If
            ' A Fixed pressure counts as unchecked here, so energy is freed. For example, with an
            ' Initial pressure and inert "N2", mc("N2") is freed instead.
            If Chkpspec.Checked = False Or ControlContext.p.spec = "Fixed" Then
                ControlContext.E.spec = "Free"
            Else
                ControlContext.mc(cboInert.Text).spec = "Free"
            End If
            ControlContext.T.spec = "Initial"
        Else
            txttemp.Enabled = False
            lbltemp.Enabled = False
            cbotempuom.Enabled = False
            ' Undoes what the checked branch freed: energy, unless an initial pressure holds it.
            If Chkpspec.Checked = False Or ControlContext.p.spec = "Fixed" Then
                ControlContext.E.Reset("spec")
            ElseIf cboInert.Text <> "None" And cboInert.Text <> "" Then
                ControlContext.mc(cboInert.Text).Reset("spec")
            End If
            ControlContext.T.Reset("spec")
        End If
        chkspec_enable()
        ControlContext.EnableIncrementalUpdate()
    End Sub

    Private Sub chkspec_enable()
        Dim mflg, enable_flg As Boolean
        ' Totals are offered on a Fraction basis only (as cboinitbasis_Click leaves them), when the
        ' inert is "None" and pressure or temperature is checked, or when both are checked; once
        ' one is checked only that one stays enabled.
        enable_flg = _cboinitbasis_1.Text <> "Holdup" And ((cboInert.Text = "None" And (Chkpspec.Checked Or Chktspec.Checked)) Or (Chkpspec.Checked And Chktspec.Checked))
        ' mflg is True while no total box is checked; every box then stays available.
        mflg = Not (Chktmass.Checked Or chktmoles.Checked Or Chkvlspec.Checked Or chkadspec.Checked)
        Chktmass.Enabled = enable_flg And (mflg Or Chktmass.Checked)
        chktmoles.Enabled = enable_flg And (mflg Or chktmoles.Checked)
        ' The liquid volume needs a liquid phase and the vapor fraction both phases.
        Chkvlspec.Enabled = enable_flg And (mflg Or Chkvlspec.Checked) And cboValidPhase.Text <> "Vapor-Only"
        chkadspec.Enabled = enable_flg And (mflg Or chkadspec.Checked) And cboValidPhase.Text <> "Vapor-Only" And cboValidPhase.Text <> "Liquid-Only"

        ' A field is enabled only when its box is both enabled and checked, so a checked box that
        ' enable_flg turns off leaves its field off as well.
        txttmass.Enabled = Chktmass.Enabled And Chktmass.Checked
        lbltmass.Enabled = txttmass.Enabled
        cbotmassuom.Enabled = txttmass.Enabled
        txttmoles.Enabled = chktmoles.Enabled And chktmoles.Checked
        lbltmoles.Enabled = txttmoles.Enabled
        cbotmolesuom.Enabled = txttmoles.Enabled
        txtvoll.Enabled = Chkvlspec.Enabled And Chkvlspec.Checked
        lblvoll.Enabled = txtvoll.Enabled
        cbovolluom.Enabled = txtvoll.Enabled
        ' The ad spec has no unit combo, so only its text box and label follow.
        txtad.Enabled = chkadspec.Enabled And chkadspec.Checked
        lblad.Enabled = txtad.Enabled
    End Sub

    ' Each total spec box: the boxes follow, then the component specs are reset and, for a
    ' checked box, set again with that total; the degrees label follows either way.
    Private Sub Chktmass_Click() Handles Chktmass.CheckStateChanged
        TotalSpec_Click(Chktmass)
    End Sub

    Private Sub Chktmoles_Click() Handles chktmoles.CheckStateChanged
        TotalSpec_Click(chktmoles)
    End Sub

    Private Sub Chkvlspec_Click() Handles Chkvlspec.CheckStateChanged
        TotalSpec_Click(Chkvlspec)
    End Sub

    Private Sub Chkadspec_Click() Handles chkadspec.CheckStateChanged
        TotalSpec_Click(chkadspec)
    End Sub

    Private Sub TotalSpec_Click(ByVal chk As CheckBox)
        ' During initialization the boxes are only loaded; specs and degrees of freedom are left
        ' as they are.
        If boolInitForm Then Exit Sub
        chkspec_enable()
        mass_spec_reset()
        ' Unchecking only recounts the degrees of freedom with Check_DOF, since mass_spec_reset
        ' has already cleared the component specs.
        If chk.Checked = True Then mass_spec() Else Check_DOF()
    End Sub

    Private Sub CboRxn_Click() Handles CboRxn.SelectedIndexChanged
        ' Rebuilds the second table for the newly chosen entry.
        BuildTable2()
    End Sub

    ' Initialize applies the start specs the boxes call for; mass_spec shows the degrees of
    ' freedom left.
    Private Sub cmdRun_Click() Handles cmdRun.Click
        ' The same reset-then-apply pair used by cboinert_Click and TotalSpec_Click, so specs from
        ' an earlier state never pile up.
        mass_spec_reset()
        mass_spec()
    End Sub
End Class
