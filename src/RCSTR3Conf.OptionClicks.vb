' These are the event handlers of a partial user control that configures a reactor block. They
' write each checkbox or combo choice into a ControlContext property, either as "Yes"/"No" or as
' the combo text, and then enable, gray out or hide the input controls that depend on it. Reaction
' sets move between List1 (available) and List2 (selected), and every move ends with the same four
' refresh calls in the same order. The pressure, temperature and total-spec boxes trade spec
' states ("Initial", "Free", reset) among p, T, E and the inert component's mc entry, and then
' call Check_DOF or mass_spec. Several handlers return early while boolInitForm is set, so values
' loaded during form setup do not alter any specs.
Option Strict Off
Option Explicit On
Imports System.Text.RegularExpressions
Imports DynamicsShared

Partial Public Class RCSTR3Conf
#Disable Warning IDE1006 ' Naming Styles
    Inherits UserControlBase
#Enable Warning IDE1006 ' Naming Styles

	''' <summary>
	''' Launch the Configure view of the selected reaction set,
	''' or of the first one when none is selected.
	''' </summary>	
	Private Sub cmdEditRxn_Click() Handles cmdEditRxn.Click
        Dim total As Short
        Dim scfgname As String

        total = List2.Items.Count
        If total > 0 Then
            ' With a selection, that set is used; with none, the first entry of List2 is used. An
            ' empty List2 does nothing. Example: List2 = {R1, R2} with nothing selected launches
            ' "Reactions.R1.Configure".
            If List2.SelectedIndex <> -1 Then
                scfgname = List2.Items(List2.SelectedIndex)
            Else
                scfgname = List2.Items(0)
            End If

            ' The form view path has the fixed shape Reactions.<set>.Configure, and the same shape
            ' is used when a new set is created in cmdNewRxn_Click.
            scfgname = "Reactions." & scfgname & ".Configure"
            ControlContext.Application.activedocument.LaunchFormView(scfgname)
        End If

    End Sub


    ''' <summary>
    ''' Add new reaction-set to the list, then immediately launch Configure view to add
    ''' Reaction to the reation-set.
    ''' </summary>    
    Private Sub cmdNewRxn_Click() Handles cmdNewRxn.Click
        Dim sRxnSetname As String
        Dim index As Short
        Dim sCfgName As String
        Dim ret As MsgBoxResult
        ' The pattern is anchored only at the start, so any name that begins with a letter passes.
        ' "Rx1" and "Rx1-a" both match, but "1Rx" is rejected. A rejected or blank name ends the
        ' handler with no message.
        Dim Rgx As Regex = New Regex("^[A-Za-z]+\d*")
        sRxnSetname = InputBox("Please enter the reaction set name.", "Reactions")

        If sRxnSetname = "" Then Return
        If Not Rgx.IsMatch(sRxnSetname) Then Return

        ' Names are compared case-insensitively against both lists, so "rxn1" is refused when
        ' "RXN1" is already available or already selected.
        For index = 0 To List1.Items.Count - 1
            If StrComp(List1.Items(index), sRxnSetname, CompareMethod.Text) = 0 Then
                ret = VBUtils_class.ADMsgBox("Reaction set name: " & sRxnSetname & " already exists.", vbOKOnly, "Reactions")
                Return
            End If
        Next

        For index = 0 To List2.Items.Count - 1
            If StrComp(List2.Items(index), sRxnSetname, CompareMethod.Text) = 0 Then
                ret = VBUtils_class.ADMsgBox("Reaction set name: " & sRxnSetname & " already exists.", vbOKOnly, "Reactions")
                Return
            End If
        Next

        ' The extra parentheses turn the argument into an expression, so AddStructure cannot
        ' change sRxnSetname even if its parameter is ByRef. The same name is then used for the
        ' list entry and the view path.
        AddStructure((sRxnSetname))
        ' The new set goes into List1, the available list. It takes part in the selection only
        ' after it is moved to List2 with the select buttons.
        List1.Items.Add(sRxnSetname)

        ' The buttons are refreshed before the view opens, so the new entry already counts toward
        ' their state.
        UpdateButton()
        UpdateEditRxnButton()

        sCfgName = "Reactions." & sRxnSetname & ".Configure"
        ControlContext.Application.activedocument.LaunchFormView(sCfgName)

    End Sub

	Private Sub chkwetp_Click() Handles WetCheckBox.CheckedChanged
        ' Checked enables the uvwall and ulwall groups and disables the uwall group; unchecked
        ' does the reverse. Exactly one of the two groups is editable at a time, and WallWetHtc
        ' records which one.
        If WetCheckBox.Checked Then
            ControlContext.WallWetHtc.value = "Yes"
            lbluvwall.Enabled = True
            txtuvwall.Enabled = True
            cbouvwalluom.Enabled = True
            lblulwall.Enabled = True
            txtulwall.Enabled = True
            cboulwalluom.Enabled = True
            lbluwall.Enabled = False
            txtuwall.Enabled = False
            cbouwalluom.Enabled = False
        Else
            ControlContext.WallWetHtc.value = "No"
            lbluvwall.Enabled = False
            txtuvwall.Enabled = False
            cbouvwalluom.Enabled = False
            lblulwall.Enabled = False
            txtulwall.Enabled = False
            cboulwalluom.Enabled = False
            lbluwall.Enabled = True
            txtuwall.Enabled = True
            cbouwalluom.Enabled = True
        End If
    End Sub

	''' <summary>
	''' Open the User Reaction definition window.
	''' </summary>	
	Private Sub cmdEditUReactions_Click() Handles cmdEditUReactions.Click
        Dim Title As String
        Title = "User"
        On Error GoTo ErrHandler
        Form_User.ShowDialog()
        Exit Sub

' Errors 76 and 75 both end the handler with no message. Any other error raised while Form_User is
' shown is reported with its description and number.
ErrHandler:
        If Err.Number = 76 Then
            ' User selected Exit. Return back to main window...
            Exit Sub
        ElseIf Err.Number = 75 Then
        Else
            VBUtils_class.ADMsgBox("Error occured during  reaction definition" & vbCrLf & Err.Description & vbCrLf & "Number: " & Err.Number, MsgBoxStyle.Critical, Nothing)
        End If


    End Sub

    Private Sub cmdHelp_Click() Handles cmdHelp.Click
        ' Help is opened by OpenHelp with no argument taken from this control.
        OpenHelp()
    End Sub

    Private Sub cmdNormalize_Click() Handles cmdNormalize.Click
        Dim sum As Double
        Dim value As Double

        ' Normalizing applies only on the Fraction basis; on any other basis the button does
        ' nothing.
        If _cboinitbasis_1.Text = "Fraction" Then
            sum = 0
            For Each comp In Utils.compset
                acompobj = GetIniVar(CStr(comp))
                value = acompobj.value
                sum = sum + value
            Next
            ''''Check the sum of all the component's fraction and
            ''''if it is more than 1.0001 or less than 0.9999 then
            ''''normalize the fractions
            If sum <> 0 AndAlso (sum > 1.0001 Or sum < 0.9999) Then
                For Each comp In Utils.compset
                    acompobj = GetIniVar(CStr(comp))
                    value = acompobj.value
                    acompobj.value = value / sum
                Next
                ' The table is rebuilt only when values were actually rescaled.
                BuildTable()
            End If
        End If
    End Sub

    Private Sub cmdSel_Click() Handles cmdSel.Click
        Dim index As Short
        Dim s As String

        If List1.Items.Count <> 0 Then
            index = List1.SelectedIndex

            ' With nothing selected, no item moves, but the refresh calls below still run.
            If index >= 0 Then
                ' The item is read before RemoveAt; after the removal, that index refers to the
                ' next item.
                s = List1.Items(index)
                List2.Items.Add(s)
                List1.Items.RemoveAt(index)
            End If
        End If

        ' The refresh order is buttons, then the Edit button, then the CboRxn entries, then the
        ' reaction configuration. Every move handler in this file repeats this order.
        UpdateButton()
        UpdateEditRxnButton()
        InitCboRxn()
        UpdateRxnCfg()

    End Sub

    Private Sub cmdSelAll_Click() Handles cmdSelAll.Click
        Dim index As Short

        If List1.Items.Count <> 0 Then
            ' All items are copied first and List1 is cleared once afterwards. Removing items
            ' inside the loop would shift the indices the loop relies on.
            For index = 0 To List1.Items.Count - 1
                List2.Items.Add(List1.Items.Item(index))
            Next

            List1.Items.Clear()
        End If
        UpdateButton()
        UpdateEditRxnButton()
        InitCboRxn()
        UpdateRxnCfg()
    End Sub

    Private Sub cmdUnsel_Click() Handles cmdUnsel.Click
        Dim index As Short
        If List2.Items.Count <> 0 Then
            index = List2.SelectedIndex

            If index >= 0 Then
                ' This mirrors cmdSel_Click in the other direction: the selected set returns to
                ' the end of List1.
                List1.Items.Add(List2.Items.Item(index))
                List2.Items.RemoveAt(index)
            End If
        End If

        UpdateButton()
        UpdateEditRxnButton()
        InitCboRxn()
        UpdateRxnCfg()
    End Sub

    Private Sub cmdUnselAll_Click() Handles cmdUnselAll.Click
        Dim index As Short
        If List2.Items.Count <> 0 Then
            ' Items are copied in order and List2 is cleared once, as in cmdSelAll_Click.
            For index = 0 To List2.Items.Count - 1
                List1.Items.Add(List2.Items.Item(index))
            Next

            List2.Items.Clear()
        End If
        UpdateButton()
        UpdateEditRxnButton()
        InitCboRxn()
        UpdateRxnCfg()
    End Sub

    Private Sub FrmMain_DblClick() Handles FrmMain.DoubleClick
        ' A double-click on the form re-runs init_form, which reloads the control.
        init_form()
    End Sub


	''' <summary>
	''' Show or hide the Disengaging Space and fire calculation tabs.
	''' </summary>	
    Private Sub RCSTRext_update()

        '''Disengaging Space Specifications Tab based on 'Wet-Cold Vapor Test' click ChkDisengSwt
         If ChkDisengSwt.Checked = False Then
            ' An unchecked box hides its page. A checked box shows the page again through ShowTab,
            ' with 2 passed for the disengagement page and 6 for the fire page.
            HideTab(SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage2")
        Else
            ShowTab(SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage2", 2)
        End If
		'''RAERS Tab based on 'Perform Rigourous Fire Calculations' click ChkFireCalcs
        If ChkFireCalcs.Checked = False Then
            HideTab(SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage6")
        Else
            ShowTab(SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage6", 6)
        End If

    End Sub

	''' <summary>
	''' set alpha_calc.value from swell.
	''' </summary>	
	Private Sub cboswell_Click() Handles cboswell.SelectedIndexChanged
        ' alpha_calc takes the combo text as it is, with no mapping.
        ControlContext.alpha_calc.value = cboswell.Text
    End Sub


    Private Sub cboValidPhase_Click() Handles cboValidPhase.SelectedIndexChanged
        ControlContext.ValidPhases.value = cboValidPhase.Text

        ' The test is lowercased and requires the trailing dash. "Vapor-Liquid-Liquid" sets
        ' EnableBeta, while "Vapor-Liquid" sets DisableBeta. The Tag is also read later by
        ' cboFlowType_Click.
        If cboValidPhase.Text.ToLower.Contains("vapor-liquid-") Then
            cboValidPhase.Tag = "EnableBeta"
        Else
            cboValidPhase.Tag = "DisableBeta"
        End If

        If String.IsNullOrEmpty(cboFlowType.Text) = False Then
            ' When a User flow type is already selected, its beta field is updated here, because
            ' cboFlowType_Click does not run when only the phase changes.
            If cboFlowType.Text.Substring(0, 4) = "User" Then
                If cboValidPhase.Tag = "EnableBeta" Then
                    txtFTbeta.Enabled = True
                    lblFTbeta.Enabled = True
                Else
                    txtFTbeta.Enabled = False
                    lblFTbeta.Enabled = False
                End If
            End If
        End If

        ' The Tvent fields are editable only for the exact text "Liquid-Only".
        If cboValidPhase.Text = "Liquid-Only" Then
            txtTvent.Enabled = True
            cboTventuom.Enabled = True
            lbltvent.Enabled = True
        Else
            txtTvent.Enabled = False
            cboTventuom.Enabled = False
            lbltvent.Enabled = False
        End If

        ' For Vapor-Only, every top and bottom L_UA and L_UACool field is grayed; any other phase
        ' ungrays them.
        Utils.GrayOut(lblL_UA_Top, cboValidPhase.Text = "Vapor-Only")
        Utils.GrayOut(txtL_UA_Top, cboValidPhase.Text = "Vapor-Only")
        Utils.GrayOut(cboL_UA_Topuom, cboValidPhase.Text = "Vapor-Only")
        Utils.GrayOut(UaBottomLabel, cboValidPhase.Text = "Vapor-Only")
        Utils.GrayOut(txtL_UA_Bot, cboValidPhase.Text = "Vapor-Only")
        Utils.GrayOut(cboL_UA_Botuom, cboValidPhase.Text = "Vapor-Only")
        Utils.GrayOut(lblL_UACool_Top, cboValidPhase.Text = "Vapor-Only")
        Utils.GrayOut(txtL_UACool_Top, cboValidPhase.Text = "Vapor-Only")
        Utils.GrayOut(cboL_UACool_Topuom, cboValidPhase.Text = "Vapor-Only")
        Utils.GrayOut(lblL_UACool_Bot, cboValidPhase.Text = "Vapor-Only")
        Utils.GrayOut(txtL_UACool_Bot, cboValidPhase.Text = "Vapor-Only")
        Utils.GrayOut(cboL_UACool_Botuom, cboValidPhase.Text = "Vapor-Only")

        ''Reset dialog state values
        ''Note: If dialog state values are not reset, then dirty object remainds,
        '' causing dialog/command to be 'structure modified'
        cboinitbasis_Click(1)
    End Sub

    Private Sub cboVesTyp_Click() Handles cboVesTyp.SelectedIndexChanged
        If cboVesTyp.Text = "Spherical" Then
            ' A spherical vessel is stored as Horizontal with l forced to 0, and its length field
            ' is locked at 0.
            ControlContext.VsType.value = "Horizontal" 'Spherical is treated the same as Horizontal vessel
            ControlContext.l.value = 0
            txtlength.Text = Str(0)
            txtlength.Enabled = False
            cbolenguom.Enabled = False
        Else
            ControlContext.VsType.value = cboVesTyp.Text
            txtlength.Enabled = True
            cbolenguom.Enabled = True
        End If

        ' The label follows the combo text, not the stored VsType. Spherical is stored as
        ' Horizontal, yet its label reads "Height:".
        If cboVesTyp.Text = "Horizontal" Then
            lbllength.Text = ("Length:")
        Else
            lbllength.Text = ("Height:")
        End If
    End Sub

    ''' <summary>
	''' Set disablereacs from the check box and enable Edit Set of UserReactions
	''' when user reactions exist.
	''' </summary>	
    Private Sub chkRcstrswt_Click() Handles chkRcstrswt.CheckedChanged
		If chkRcstrswt.Checked Then 
            ControlContext.disablereacs.value = "Yes"
        Else
            ControlContext.disablereacs.value = "No"
        End If
        ' The Edit button depends only on nurid being at least 1 after Int truncation. The
        ' checkbox state does not affect it.
        cmdEditUReactions.Enabled = Int(ControlContext.nurid.value) > 0

    End Sub

    ''' <summary>
    ''' Show or hide the Disengagement tab; the values are shown again for the new state.
    ''' </summary>
    Private Sub ChkDisengSwt_Click() Handles ChkDisengSwt.CheckedChanged
        If ChkDisengSwt.Checked = True Then
            ControlContext.disengswt.value = "Yes"
        Else
            ControlContext.disengswt.value = "No"
        End If
        ' The tabs are shown or hidden first, so Update_values runs against the new page set.
        RCSTRext_update()
        Update_values()
    End Sub

    ''' <summary>
    ''' Show or hide the Fire tab, where FireConf1 works on the same block.
    ''' </summary>
    Private Sub ChkFireCalcs_Click() Handles ChkFireCalcs.CheckedChanged
        If ChkFireCalcs.Checked = True Then
            ControlContext.fireswt.value = "Yes"
        Else
            ControlContext.fireswt.value = "No"
        End If
        RCSTRext_update()
    End Sub

    ''' <summary>
    ''' The deactivation settings apply only while catalyst deactivation is modelled.
    ''' </summary>
    Private Sub chkcat_Click() Handles chkcat.CheckedChanged
        If chkcat.Checked = True Then
            ' An empty deactivation box leaves Cat_deact unchanged. Unchecking the box resets the
            ' value instead.
            If txtdeaconst.Text.Equals("") = False Then ControlContext.Cat_deact.value = txtdeaconst.Text
        Else
            ControlContext.Cat_deact.reset("value")
        End If
        ' The frame holding the deactivation fields follows the checkbox.
        Frmcatdim.Enabled = chkcat.Checked
    End Sub

    Private Sub chkIgnoreCatVol_Click() Handles chkIgnoreCatVol.CheckedChanged
        If chkIgnoreCatVol.Checked = True Then
            ControlContext.IgnoreCatVol.value = "Yes"
        Else
            ControlContext.IgnoreCatVol.value = "No"
        End If
    End Sub

    Private Sub chkLiqHead_Click() Handles chkLiqHead.CheckedChanged
        If chkLiqHead.Checked = True Then
            ControlContext.LiquidHead.value = "Yes"
        Else
            ControlContext.LiquidHead.value = "No"
        End If
    End Sub

    Private Sub chkenvht_Click() Handles chkenvht.CheckedChanged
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
            ' With environment heat transfer off, the awall fields stay editable only for
            ' HeatTransferVarTemp combined with "Internals & Wall". The uamb fields are disabled
            ' in every case.
            If (cboEqpOpt.Text = "HeatTransferVarTemp") And (QCalComboBox.Text = "Internals & Wall") Then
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

    Private Sub cboqcal_Click() Handles QCalComboBox.SelectedIndexChanged
        ControlContext.IntHtOpt.value = QCalComboBox.Text
        ' cboEqpOpt_Click is re-run so that the fields depending on both combos are re-evaluated
        ' with the new IntHtOpt.
        cboEqpOpt_Click()
    End Sub

    Private Sub cboHeadTyp_Click() Handles cboHeadTyp.SelectedIndexChanged
        ControlContext.HeadType.value = cboHeadTyp.Text
    End Sub

    ''' <summary>
    ''' Each heating option enables the fields it uses; the medium temperature box shows Tmed_out
    ''' for Dynamic and LMTD and T_med otherwise, so it is shown again.
    ''' </summary>
    Private Sub cbohtopt_Click() Handles cbohtopt.SelectedIndexChanged
        Dim opt As String = cbohtopt.Text
        ControlContext.heatopt.value = opt
        ' Example, "Condensing": Qr is grayed and hidden, Tmed and UA are active, flm is active,
        ' heatcp is grayed, Tmedin is grayed and hidden, lamda is active and shown in its place,
        ' and MassMed is grayed. For "LMTD", Tmedin, heatcp and flm are active and lamda is
        ' hidden.
        Utils.GrayOut(lblQr, opt <> "Specified Duty")
        Utils.GrayOut(txtQr, opt <> "Specified Duty")
        Utils.GrayOut(cboQruom, opt <> "Specified Duty")
        Utils.GrayOut(lblTmed, opt = "None" Or opt = "Specified Duty")
        Utils.GrayOut(txtTmed, opt = "None" Or opt = "Specified Duty")
        Utils.GrayOut(cboTmeduom, opt = "None" Or opt = "Specified Duty")
        Utils.GrayOut(UaLabel, opt = "None" Or opt = "Specified Duty")
        Utils.GrayOut(txtUA, opt = "None" Or opt = "Specified Duty")
        Utils.GrayOut(cboUAuom, opt = "None" Or opt = "Specified Duty")
        Utils.GrayOut(lblflm, opt <> "LMTD" And opt <> "Dynamic" And opt <> "Condensing")
        Utils.GrayOut(txtflm, opt <> "LMTD" And opt <> "Dynamic" And opt <> "Condensing")
        Utils.GrayOut(cboflmuom, opt <> "LMTD" And opt <> "Dynamic" And opt <> "Condensing")
        Utils.GrayOut(lblheatcp, opt <> "LMTD" And opt <> "Dynamic")
        Utils.GrayOut(txtheatcp, opt <> "LMTD" And opt <> "Dynamic")
        Utils.GrayOut(cboheatcpuom, opt <> "LMTD" And opt <> "Dynamic")
        Utils.GrayOut(lblTmedin, opt <> "LMTD" And opt <> "Dynamic")
        Utils.GrayOut(txtTmedin, opt <> "LMTD" And opt <> "Dynamic")
        Utils.GrayOut(cboTmedinuom, opt <> "LMTD" And opt <> "Dynamic")
        Utils.GrayOut(lbllamda, opt <> "Condensing")
        Utils.GrayOut(txtlamda, opt <> "Condensing")
        Utils.GrayOut(cbolamdauom, opt <> "Condensing")
        Utils.GrayOut(lblMassMed, opt <> "Dynamic")
        Utils.GrayOut(txtMassMed, opt <> "Dynamic")
        Utils.GrayOut(cboMassMedUOM, opt <> "Dynamic")
        ' Duty and UA share one place on the frame, as do the latent heat and the inlet
        ' temperature: the option shows the one it uses.
        lblQr.Visible = (opt = "Specified Duty")
        txtQr.Visible = (opt = "Specified Duty")
        cboQruom.Visible = (opt = "Specified Duty")
        UaLabel.Visible = (opt <> "Specified Duty")
        txtUA.Visible = (opt <> "Specified Duty")
        cboUAuom.Visible = (opt <> "Specified Duty")
        lbllamda.Visible = (opt = "Condensing")
        txtlamda.Visible = (opt = "Condensing")
        cbolamdauom.Visible = (opt = "Condensing")
        lblTmedin.Visible = (opt <> "Condensing")
        txtTmedin.Visible = (opt <> "Condensing")
        cboTmedinuom.Visible = (opt <> "Condensing")
        ' This is called after heatopt is stored on ControlContext, so the temperature box is
        ' refreshed for the option just chosen.
        cboTmeduom_Click()
    End Sub

    ''' <summary>
    ''' Each cooling option enables the fields it uses.
    ''' </summary>
    Private Sub cbocoolopt_Click() Handles cbocoolopt.SelectedIndexChanged
        Dim opt As String = cbocoolopt.Text
        ControlContext.coolopt.value = opt
        ' Example, "Specified Duty": QCoolr is active and shown, while tcool, uacool, fmcool,
        ' CpCool and tcool_in are grayed and uacool is hidden. For "LMTD", all of these except
        ' QCoolr are active, and fmcool is shown in place of tcool.
        Utils.GrayOut(QCoolrLabel, opt <> "Specified Duty")
        Utils.GrayOut(QCoolrTextBox, opt <> "Specified Duty")
        Utils.GrayOut(QCoolrUomComboBox, opt <> "Specified Duty")
        Utils.GrayOut(lbltcool, opt = "None" Or opt = "Specified Duty")
        Utils.GrayOut(txtTcool, opt = "None" Or opt = "Specified Duty")
        Utils.GrayOut(cbotcooluom, opt = "None" Or opt = "Specified Duty")
        Utils.GrayOut(lbluacool, opt = "None" Or opt = "Specified Duty")
        Utils.GrayOut(txtuacool, opt = "None" Or opt = "Specified Duty")
        Utils.GrayOut(cbouacooluom, opt = "None" Or opt = "Specified Duty")
        Utils.GrayOut(lblfmcool, opt <> "LMTD")
        Utils.GrayOut(FmCoolTextBox, opt <> "LMTD")
        Utils.GrayOut(FmCoolUomComboBox, opt <> "LMTD")
        Utils.GrayOut(CpCoolLabel, opt <> "LMTD")
        Utils.GrayOut(CpCoolTextBox, opt <> "LMTD")
        Utils.GrayOut(CpCoolUomComboBox, opt <> "LMTD")
        Utils.GrayOut(lbltcool_in, opt <> "LMTD")
        Utils.GrayOut(txttcool_in, opt <> "LMTD")
        Utils.GrayOut(cbotcool_inuom, opt <> "LMTD")
        ' Duty and UA share one place, as do the medium temperature and the medium flow.
        QCoolrLabel.Visible = (opt = "Specified Duty")
        QCoolrTextBox.Visible = (opt = "Specified Duty")
        QCoolrUomComboBox.Visible = (opt = "Specified Duty")
        lbluacool.Visible = (opt <> "Specified Duty")
        txtuacool.Visible = (opt <> "Specified Duty")
        cbouacooluom.Visible = (opt <> "Specified Duty")
        lblfmcool.Visible = (opt = "LMTD")
        FmCoolTextBox.Visible = (opt = "LMTD")
        FmCoolUomComboBox.Visible = (opt = "LMTD")
        lbltcool.Visible = (opt <> "LMTD")
        txtTcool.Visible = (opt <> "LMTD")
        cbotcooluom.Visible = (opt <> "LMTD")
    End Sub

    ''' <summary>
    ''' The outlet stream chosen picks the location, flow type, vapour fraction and beta shown in
    ''' the flow type settings.
    ''' </summary>
    Private Sub cboStream_Click() Handles cboStream.SelectedIndexChanged
        ControlContext.OutStream.value = cboStream.Text
        ' FlowLoc stores its value, while FlowType, FlowVF and FlowBeta store the property objects
        ' for this stream. cboFlowType_Click later writes into outphasevar, so it acts on
        ' whichever stream was chosen last.
        outphase = ControlContext.FlowLoc(cboStream.Text).value
        outphasevar = ControlContext.FlowType(cboStream.Text)
        outphasevf = ControlContext.FlowVF(cboStream.Text)
        outphasebeta = ControlContext.FlowBeta(cboStream.Text)
        ' The cached stream properties are set even during form setup; only the refresh of the
        ' shown values is skipped.
        If boolInitForm Then Exit Sub
        Update_values()
    End Sub

    ''' <summary>
    ''' A "User" flow type takes the outlet vapour fraction, and the beta fraction as well when
    ''' the valid phases allow a second liquid; other flow types take neither.
    ''' </summary>
    Private Sub cboFlowType_Click() Handles cboFlowType.SelectedValueChanged
        ' An empty combo text returns before any write, so clearing the combo does not blank the
        ' stored flow type.
        If String.IsNullOrEmpty(cboFlowType.Text) Then Exit Sub
        outphasevar.value = cboFlowType.Text
        If cboFlowType.Text.StartsWith("User") Then
            lblFTvf.Enabled = True
            txtFTvf.Enabled = True
            ' Beta is enabled only if cboValidPhase_Click last set the Tag to EnableBeta.
            lblFTbeta.Enabled = (cboValidPhase.Tag = "EnableBeta")
            txtFTbeta.Enabled = (cboValidPhase.Tag = "EnableBeta")
        Else
            lblFTvf.Enabled = False
            txtFTvf.Enabled = False
            lblFTbeta.Enabled = False
            txtFTbeta.Enabled = False
        End If
    End Sub

    Private Sub cboinert_Click() Handles cboInert.SelectedIndexChanged
        If boolInitForm Then Exit Sub
        ' With no inert component, pressure and temperature cannot both be initial specs, because
        ' only one of them can free E. Temperature is therefore unchecked first, which raises its
        ' CheckedChanged.
        If Chkpspec.Checked And Chktspec.Checked And cboInert.Text = "None" Then
            Chktspec.Checked = False
        End If
        ' The inert is stored before the two spec handlers re-run, so they free or reset the new
        ' component.
        ControlContext.inert.value = cboInert.Text

        Chkpspec_Click()
        Chktspec_Click()
        ' The total spec is removed and applied again against the new specs.
        mass_spec_reset()
        mass_spec()
    End Sub

    Private Sub Chkpspec_Click() Handles Chkpspec.CheckedChanged
        ' A Fixed pressure keeps the box checked and leaves every spec untouched.
        If ControlContext.p.spec = "Fixed" Then
            lblpress.Text = "Fixed value:"
            txtpress.Enabled = True
            lblpress.Enabled = True
            cbopressuom.Enabled = True
            Chkpspec.Checked = True
        Else
            lblpress.Text = "Initial value:"
            ' Spec changes are grouped between DisableIncrementalUpdate and
            ' EnableIncrementalUpdate. Check_DOF runs afterwards on both branches.
            ControlContext.DisableIncrementalUpdate()
            If Chkpspec.Checked Then
                txtpress.Enabled = True
                lblpress.Enabled = True
                cbopressuom.Enabled = True
                If Chktspec.Checked And cboInert.Text = "None" Then
                    ' Setting Checked to False raises Chktspec's CheckedChanged, so Chktspec_Click
                    ' runs before this handler continues.
                    Chktspec.Checked = False
                End If
                ' Making pressure an initial spec frees energy when temperature is unchecked,
                ' otherwise the inert component.
                If Chktspec.Checked = False Then
                    ControlContext.E.spec = "Free"
                Else
                    ' Example: with temperature already initial and the inert chosen, checking
                    ' pressure frees the inert's mc entry, because E is already freed by
                    ' temperature.
                    ControlContext.mc(cboInert.Text).spec = "Free"
                End If
                ControlContext.p.spec = "Initial"
            Else
                txtpress.Enabled = False
                lblpress.Enabled = False
                cbopressuom.Enabled = False
                ' The reset mirrors the freeing: E was freed when temperature was unchecked or no
                ' inert was chosen, and the inert's mc entry was freed otherwise.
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
        Check_DOF()
    End Sub

    Private Sub Chktspec_Click() Handles Chktspec.CheckedChanged
        ControlContext.DisableIncrementalUpdate()
        If Chktspec.Checked = True Then
            txttemp.Enabled = True
            lbltemp.Enabled = True
            cbotempuom.Enabled = True
            ' A Fixed pressure is never unchecked here, and E is the variable freed in that case.
            ' Example: with p Fixed and inert "None", checking temperature leaves pressure
            ' checked, frees E, and sets T to Initial.
            If (Chkpspec.Checked And cboInert.Text = "None") And ControlContext.p.spec <> "Fixed" Then
                Chkpspec.Checked = False
            End If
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
        Check_DOF()
    End Sub

    Private Sub chkspec_enable()
        ' The basis test is written as not "Holdup", so any other basis text passes it.
        Dim mflg, enable_flg As Boolean
        ' Total specs are offered only on the Fraction basis, when the inert is "None" and
        ' pressure or temperature is checked, or when both are checked. Once one of the four is
        ' checked only that box stays enabled. Liquid volume needs a liquid phase and vapour
        ' volume fraction both phases, as in cboinitbasis_Click.
        enable_flg = _cboinitbasis_1.Text <> "Holdup" And ((cboInert.Text = "None" And (Chkpspec.Checked Or Chktspec.Checked)) Or (Chkpspec.Checked And Chktspec.Checked))
        ' Example: Fraction basis, inert "None" and only pressure checked give enable_flg = True.
        ' With none of the four checked, all four are offered, minus the phase limits. After
        ' Chktmass is checked, mflg becomes False and only Chktmass stays enabled.
        mflg = Not (Chktmass.Checked Or chktmoles.Checked Or VolumeSpecCheck.Checked Or chkadspec.Checked)
        Chktmass.Enabled = enable_flg And (mflg Or Chktmass.Checked)
        chktmoles.Enabled = enable_flg And (mflg Or chktmoles.Checked)
        VolumeSpecCheck.Enabled = enable_flg And (mflg Or VolumeSpecCheck.Checked) And cboValidPhase.Text <> "Vapor-Only"
        chkadspec.Enabled = enable_flg And (mflg Or chkadspec.Checked) And cboValidPhase.Text <> "Vapor-Only" And cboValidPhase.Text <> "Liquid-Only"

        ' A value field is editable only while its box is both enabled and checked. The label and
        ' unit combo follow the text box.
        txttmass.Enabled = Chktmass.Enabled And Chktmass.Checked
        lbltmass.Enabled = txttmass.Enabled
        cbotmassuom.Enabled = txttmass.Enabled
        txttmoles.Enabled = chktmoles.Enabled And chktmoles.Checked
        lbltmoles.Enabled = txttmoles.Enabled
        cbotmolesuom.Enabled = txttmoles.Enabled
        txtvoll.Enabled = VolumeSpecCheck.Enabled And VolumeSpecCheck.Checked
        lblvoll.Enabled = txtvoll.Enabled
        cbovolluom.Enabled = txtvoll.Enabled
        txtad.Enabled = chkadspec.Enabled And chkadspec.Checked
        lblad.Enabled = txtad.Enabled
    End Sub

    ''' <summary>
    ''' The four total spec boxes: the chosen total replaces the largest component's initial
    ''' spec (mass_spec); unchecking puts the block's specs back.
    ''' </summary>
    Private Sub Chktotal_Click() Handles Chktmass.CheckedChanged, chktmoles.CheckedChanged, VolumeSpecCheck.CheckedChanged, chkadspec.CheckedChanged
        ' Enabling is refreshed even during form setup, but the specs are left untouched until
        ' setup ends.
        chkspec_enable()
        If boolInitForm Then Exit Sub
        ' The previous total spec is always removed first, so switching from mass to moles never
        ' leaves two total specs applied.
        mass_spec_reset()
        If Chktmass.Checked Or chktmoles.Checked Or VolumeSpecCheck.Checked Or chkadspec.Checked Then
            mass_spec()
        Else
            ' With no total chosen, only the degrees of freedom are re-checked.
            Check_DOF()
        End If
    End Sub

    ''' <summary>
    ''' Shows the activities of the reaction set chosen.
    ''' </summary>
    Private Sub CboRxn_Click() Handles CboRxn.SelectedIndexChanged
        ' BuildTable2 is called with no argument, so it reads the current CboRxn entry itself.
        BuildTable2()
    End Sub

    ''' <summary>
    ''' Initialize applies the start specs the boxes call for; mass_spec shows the degrees of
    ''' freedom left.
    ''' </summary>
    Private Sub cmdRun_Click() Handles cmdRun.Click
        ' Reset runs before apply, the same order used in Chktotal_Click and cboinert_Click.
        mass_spec_reset()
        mass_spec()
    End Sub
End Class
