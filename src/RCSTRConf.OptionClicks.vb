' Keeps the reactor configuration form's check boxes and combo boxes in step with the
' ControlContext model: most handlers write a value or spec to the model, then enable, disable,
' show or hide the controls that depend on it. The catalyst and disengagement pages are shown and
' hidden through ShowTab and HideTab, and RCSTRext_update chooses the disengagement page's
' position from the catalyst box. The pressure and temperature handlers call each other and
' chkspec_enable, and they wrap their spec changes in DisableIncrementalUpdate and
' EnableIncrementalUpdate. chkspec_enable then gates the secondary spec boxes, whose handlers
' rerun mass_spec_reset and mass_spec. Some handlers call others directly, such as cboqcal_Click
' and cboStream_Click, so the order of their effects matters.
Option Strict Off
Option Explicit On

Partial Public Class RCSTRConf
	Inherits DynamicsShared.UserControlBase
	
	Private Sub chkcat_Click() Handles chkcat.CheckedChanged
		If chkcat.Checked = True Then
			' An empty constant box leaves the model value as it is. The third argument to ShowTab
			' is 1 here, and RCSTRext_update passes 2 for the disengagement page when this box is
			' checked.
			If txtdeaconst.Text.Equals("") = False Then ControlContext.cat_deact.value = txtdeaconst.Text
			ShowTab(SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage1", 1)
		Else
			' Unchecking returns the deactivation constant to its reset state before the catalyst
			' page is hidden.
			ControlContext.cat_deact.reset("value")
			HideTab(SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage1")
		End If
	End Sub
	
	''' <summary>
	''' Both branches store the flag, re-place the disengagement page and refresh values, so the
	''' page follows the box in either direction.
	''' </summary>
	Private Sub ChkDisengSwt_Click() Handles ChkDisengSwt.CheckedChanged
		
		If ChkDisengSwt.Checked = True Then
			ControlContext.disengswt.Value = "Yes"
			RCSTRext_update()
			Update_values()
		Else
			ControlContext.disengswt.Value = "No"
			RCSTRext_update()
			Update_values()
		End If
		
		' Reruns the reaction-object handler so the edit-reaction buttons are re-evaluated after
		' the change.
		chkRcstrswt_Click()
	End Sub
	
	
	Private Sub chkenvht_Click() Handles chkenvht.CheckedChanged
		
		If chkenvht.Checked = True Then
			ControlContext.EnvHtTrans.Value = "Yes"
			lblawall.Enabled = True
			txtawall.Enabled = True
			cboawalluom.Enabled = True
			lbluamb.Enabled = True
			txtuamb.Enabled = True
			cbouambuom.Enabled = True
			
		Else
			ControlContext.EnvHtTrans.Value = "No"
			' With environment heat transfer off, the wall area stays usable only for
			' "HeatTransferVarTemp" with "Internals & Wall". For example, "HeatTransferVarTemp"
			' with any other internal option disables it. cboqcal_Click calls this handler so the
			' same test runs when that option changes.
			If (cboEqpOpt.Text = "HeatTransferVarTemp") And (cboqcal.Text = "Internals & Wall") Then
				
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
	
	Private Sub chkLiqHead_Click() Handles chkLiqHead.CheckedChanged
		If chkLiqHead.Checked = True Then
			ControlContext.LiquidHead.Value = "Yes"
		Else
			ControlContext.LiquidHead.Value = "No"
		End If
	End Sub
	
	
	Private Sub chkwetp_Click() Handles chkwetp.CheckedChanged
		' The separate vapour and liquid wall coefficients and the single wall coefficient are
		' switched in opposite directions, so exactly one set is usable at a time.
		If chkwetp.Checked = True Then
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
	
	Protected Overrides ReadOnly Property HelpID() As Integer
		Get
			' The help ID follows the selected page (its designer number, the last digit of its
			' name), whatever position it has while the catalyst and disengagement tabs are hidden.
			Select Case Val(Strings.Right(SSTabrcstrconfig.SelectedTab.Name, 1))
				' Val reads the last character of the page name, so "_SSTabrcstrconfig_TabPage3"
				' gives 3 and help 2057. A non-digit gives 0, and digits 6 to 9 fall to Case Else;
				' both of these return 2051.
				Case 0
					Return 2051
				Case 1
					Return 2066
				Case 2
					Return 2065
				Case 3
					Return 2057
				Case 4
					Return 2058
				Case 5
					Return 2061
				Case Else
					Return 2051
					
			End Select
		End Get
	End Property
	
	Private Sub FrmMain_DblClick() Handles FrmMain.DoubleClick
		init_form()
	End Sub
	
	'Show or hide RCSTRconfig TabPage2 based on DisengSwt
	Private Sub RCSTRext_update()
		' An unchecked box hides the page whatever the catalyst box says.
		If ChkDisengSwt.Checked = False Then
			HideTab(SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage2")
		Else
			If chkcat.Checked = True Then
				ShowTab(SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage2", 2)
			Else
				ShowTab(SSTabrcstrconfig, "_SSTabrcstrconfig_TabPage2", 1)
			End If
		End If
	End Sub
	
	
	Private Sub cboswell_Click() Handles cboswell.SelectedIndexChanged
		ControlContext.alpha_calc.Value = cboswell.Text
	End Sub
	
	Private Sub cboValidPhase_Click() Handles cboValidPhase.SelectedIndexChanged
		ControlContext.ValidPhases.value = cboValidPhase.Text
		' ToLower makes the test case-insensitive, and the trailing hyphen matters:
		' "Vapor-Liquid-Liquid" gives "EnableBeta", while "Vapor-Liquid" gives "DisableBeta".
		' cboFlowType_Click reads this Tag.
		If cboValidPhase.Text.ToLower.Contains("vapor-liquid-") Then
			cboValidPhase.Tag = "EnableBeta"
		Else
			cboValidPhase.Tag = "DisableBeta"
		End If
		If Not String.IsNullOrEmpty(cboFlowType.Text) Then
			' Beta is only touched for a user flow type; for other flow types cboFlowType_Click
			' has already disabled it.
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
		
		' The vent temperature row is usable only for the exact text "Liquid-Only".
		If cboValidPhase.Text = "Liquid-Only" Then
			
			txtTvent.Enabled = True
			cboTventuom.Enabled = True
			lbltvent.Enabled = True
		Else
			
			txtTvent.Enabled = False
			cboTventuom.Enabled = False
			lbltvent.Enabled = False
		End If
		
		cboinitbasis_Click(1)
		
	End Sub
	
	Private Sub cboVesTyp_Click() Handles cboVesTyp.SelectedIndexChanged
		' A spherical vessel is stored as "Horizontal" with length 0, and its length row is
		' disabled. Any type other than "Horizontal", including "Spherical", labels the row
		' "Height:".
		If cboVesTyp.Text = "Spherical" Then
			ControlContext.VsType.Value = "Horizontal"
			ControlContext.l.Value = 0
			txtlength.Text = Str(0)
			txtlength.Enabled = False
			cbolenguom.Enabled = False
		Else
			ControlContext.VsType.Value = cboVesTyp.Text
			txtlength.Enabled = True
			cbolenguom.Enabled = True
		End If
		
		If cboVesTyp.Text = "Horizontal" Then
			lbllength.Text = "Length:"
		Else
			lbllength.Text = "Height:"
		End If
	End Sub
	
	Private Sub chkRcstrswt_Click() Handles chkRcstrswt.CheckedChanged
		' The reaction-object frame is disabled while the box is checked. Each edit-reaction
		' button depends only on its reaction count being above zero, whatever the box says.
		frmreacobj.Enabled = Not (chkRcstrswt.Checked)
		If chkRcstrswt.Checked Then
			ReacObject.Value = "Yes"
		Else
			ReacObject.Value = "No"
		End If
		_cmdEditReactions_0.Enabled = (ControlContext.nprid.Value > 0)
		_cmdEditReactions_1.Enabled = (ControlContext.nlrid.Value > 0)
		_cmdEditReactions_2.Enabled = (ControlContext.nurid.Value > 0)
		
	End Sub
	
	Private Sub cboinert_Click() Handles cboInert.SelectedIndexChanged
		' With inert "None", pressure and temperature can't both be checked; Chkpspec_Click and
		' Chktspec_Click enforce the same rule, so temperature is dropped here.
		If Chkpspec.Checked And Chktspec.Checked And cboInert.Text = "None" Then
			Chktspec.Checked = False
		End If
		ControlContext.inert.Value = cboInert.Text
		
		' Rerunning both spec handlers and the mass spec pair brings the model specs in line with
		' the new inert choice.
		Chkpspec_Click()
		Chktspec_Click()
		mass_spec_reset()
		mass_spec()
	End Sub
	
	Private Sub Chkpspec_Click() Handles Chkpspec.CheckedChanged
		' A fixed pressure keeps its box checked, and no spec in the model is changed.
		If ControlContext.p.spec = "Fixed" Then
			lblpress.Text = "Fixed value:"
			txtpress.Enabled = True
			lblpress.Enabled = True
			cbopressuom.Enabled = True
			Chkpspec.Checked = True
			
		Else
			lblpress.Text = "Initial value:"
			If Chkpspec.Checked Then
				
				txtpress.Enabled = True
				lblpress.Enabled = True
				cbopressuom.Enabled = True
				
				' Checking pressure with inert "None" clears temperature and undoes its specs
				' before pressure takes over.
				If Chktspec.Checked And cboInert.Text = "None" Then
					Chktspec.Checked = False
					Chktspec_Click()
				End If
				
				ControlContext.DisableIncrementalUpdate()
				' Making pressure initial frees one variable to keep the count: energy E when
				' temperature is unchecked, otherwise the inert component's mc. Example: inert
				' "N2" with temperature checked frees mc("N2").
				If Chktspec.Checked = False Then
					ControlContext.E.spec = "Free"
				Else
					ControlContext.mc(cboInert.Text).spec = "Free"
				End If
				ControlContext.p.spec = "Initial"
				
				chkspec_enable()
			Else
				
				ControlContext.DisableIncrementalUpdate()
				txtpress.Enabled = False
				lblpress.Enabled = False
				cbopressuom.Enabled = False
				
				' Resets whichever variable the checked branch freed; with no usable inert name it
				' falls back to E.
				If Chktspec.Checked = False Or cboInert.Text = "None" Or cboInert.Text = "" Then
					ControlContext.E.Reset("spec")
				Else
					ControlContext.mc(cboInert.Text).Reset("spec")
				End If
				ControlContext.p.Reset("spec")
				chkspec_enable()
				
			End If
			
			' Re-enabled once for both branches, after all spec changes are made.
			ControlContext.EnableIncrementalUpdate()
		End If
		
	End Sub
	
	Private Sub Chktspec_Click() Handles Chktspec.CheckedChanged
		On Error GoTo ErrHandler
		
		If Chktspec.Checked = True Then
			txttemp.Enabled = True
			lbltemp.Enabled = True
			cbotempuom.Enabled = True
			' Pressure is dropped only when it isn't fixed, because a fixed pressure can't be
			' unchecked.
			If (Chkpspec.Checked And cboInert.Text = "None") And ControlContext.p.spec <> "Fixed" Then
				Chkpspec.Checked = False
				Chkpspec_Click()
			End If
			
			ControlContext.DisableIncrementalUpdate()
			' A fixed pressure doesn't claim a freed variable, so temperature frees E. With an
			' initial pressure also checked, the inert component's mc is freed instead, since E
			' was already freed by pressure.
			If Chkpspec.Checked = False Or ControlContext.p.spec = "Fixed" Then
				ControlContext.E.spec = "Free"
			Else
				ControlContext.mc(cboInert.Text).spec = "Free"
			End If
			ControlContext.T.spec = "Initial"
			chkspec_enable()
		Else
			ControlContext.DisableIncrementalUpdate()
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
			chkspec_enable()
		End If
		ControlContext.EnableIncrementalUpdate()
		
		Exit Sub
ErrHandler: 
		' An error shows a critical message naming this handler, with the error's text and number.
		ADMsgBox("Error occured during Chktspec_Click" & vbCrLf & Err.Description & vbCrLf & "Number: " & CStr(Err.Number), MsgBoxStyle.Critical)
	End Sub
	
	Private Sub chkspec_enable()
		Dim mflg, enable_flg As Boolean
		' Secondary specs are offered with inert "None" and either box checked, or with both boxes
		' checked. Example: inert "N2" with only pressure checked gives False, and all secondary
		' boxes are disabled.
		enable_flg = (cboInert.Text = "None" And (Chkpspec.Checked Or Chktspec.Checked)) Or (Chkpspec.Checked And Chktspec.Checked)
		' mflg is True when none of the four boxes is checked; then all four are offered. Once one
		' is checked, only that one stays enabled, and only then is ChkCompSpec enabled.
		mflg = Not (Chktmass.Checked Or chktmoles.Checked Or Chkvlspec.Checked Or chkadspec.Checked)
		Chktmass.Enabled = enable_flg And (mflg Or Chktmass.Checked)
		chktmoles.Enabled = enable_flg And (mflg Or chktmoles.Checked)
		Chkvlspec.Enabled = enable_flg And (mflg Or Chkvlspec.Checked)
		chkadspec.Enabled = enable_flg And (mflg Or chkadspec.Checked)
		ChkCompSpec.Enabled = enable_flg And Not (mflg)
		
		' Each value row needs its box both enabled and checked, so a box left checked but
		' disabled by the gating above still has its row disabled.
		If Chktmass.Enabled = True And Chktmass.Checked = True Then
			txttmass.Enabled = True
			lbltmass.Enabled = True
			cbotmassuom.Enabled = True
		Else
			txttmass.Enabled = False
			lbltmass.Enabled = False
			cbotmassuom.Enabled = False
		End If
		
		If chktmoles.Enabled = True And chktmoles.Checked = True Then
			txttmoles.Enabled = True
			lbltmoles.Enabled = True
			cbotmolesuom.Enabled = True
		Else
			txttmoles.Enabled = False
			lbltmoles.Enabled = False
			cbotmolesuom.Enabled = False
		End If
		
		If Chkvlspec.Enabled = True And Chkvlspec.Checked = True Then
			txtvoll.Enabled = True
			lblvoll.Enabled = True
			cbovolluom.Enabled = True
		Else
			txtvoll.Enabled = False
			lblvoll.Enabled = False
			cbovolluom.Enabled = False
		End If
		
		If chkadspec.Enabled = True And chkadspec.Checked = True Then
			txtad.Enabled = True
			lblad.Enabled = True
		Else
			txtad.Enabled = False
			lblad.Enabled = False
		End If
		
	End Sub
	
	Private Sub Chktmass_Click() Handles Chktmass.CheckedChanged
		' mass_spec_reset runs in both branches, but mass_spec only runs on checking, so
		' unchecking leaves the specs cleared; the next three handlers follow the same pattern.
		If Chktmass.Checked = True Then
			chkspec_enable()
			mass_spec_reset()
			mass_spec()
		Else
			chkspec_enable()
			mass_spec_reset()
		End If
	End Sub
	
	Private Sub Chktmoles_Click() Handles chktmoles.CheckedChanged
		If chktmoles.Checked = True Then
			chkspec_enable()
			mass_spec_reset()
			mass_spec()
		Else
			chkspec_enable()
			mass_spec_reset()
		End If
	End Sub
	
	Private Sub Chkvlspec_Click() Handles Chkvlspec.CheckedChanged
		If Chkvlspec.Checked = True Then
			chkspec_enable()
			mass_spec_reset()
			mass_spec()
		Else
			chkspec_enable()
			mass_spec_reset()
		End If
	End Sub
	
	Private Sub Chkadspec_Click() Handles chkadspec.CheckedChanged
		If chkadspec.Checked = True Then
			chkspec_enable()
			mass_spec_reset()
			mass_spec()
		Else
			chkspec_enable()
			mass_spec_reset()
		End If
	End Sub
	
	Private Sub ChkCompSpec_Click() Handles ChkCompSpec.CheckedChanged
		' This box is enabled only while one of the four other spec boxes is checked, so it is the
		' last to be rechecked by chkspec_enable.
		If ChkCompSpec.Checked = True Then
			chkspec_enable()
			mass_spec_reset()
			mass_spec()
		Else
			chkspec_enable()
			mass_spec_reset()
		End If
	End Sub
	
	''' <summary>
	''' The vapour fraction is given only for a user-specified flow type; beta also needs a valid
	''' phase set with two liquids, as cboValidPhase_Click marks it in the Tag.
	''' </summary>
	Private Sub cboFlowType_Click() Handles cboFlowType.SelectedIndexChanged
		' outphasevar is the object cboStream_Click took from FlowType for the selected stream.
		outphasevar.Value = cboFlowType.Text
		If cboFlowType.Text.StartsWith("User") Then
			lblFTvf.Enabled = True
			txtFTvf.Enabled = True
			If cboValidPhase.Tag = "EnableBeta" Then
				txtFTbeta.Enabled = True
				lblFTbeta.Enabled = True
			Else
				txtFTbeta.Enabled = False
				lblFTbeta.Enabled = False
			End If
		Else
			lblFTvf.Enabled = False
			txtFTvf.Enabled = False
			txtFTbeta.Enabled = False
			lblFTbeta.Enabled = False
		End If
	End Sub
	
	' The outlet stream chooses the port whose location, flow type, vapour fraction and beta are
	' shown.
	Private Sub cboStream_Click() Handles cboStream.SelectedIndexChanged
		ControlContext.OutStream.Value = cboStream.Text
		' The port objects are loaded before cboFlowType_Click runs, because that handler writes
		' the flow type through outphasevar.
		outphase = ControlContext.FlowLoc(cboStream.Text).Value
		outphasevar = ControlContext.FlowType(cboStream.Text)
		outphasevf = ControlContext.FlowVF(cboStream.Text)
		outphasebeta = ControlContext.FlowBeta(cboStream.Text)
		txtFlowLoc.Text = outphase
		Utils.InitCbo(cboFlowType, outphasevar)
		txtFTvf.Text = outphasevf.Value
		txtFTbeta.Text = outphasebeta.Value
		cboFlowType_Click()
	End Sub
	
	Private Sub cboHeadTyp_Click() Handles cboHeadTyp.SelectedIndexChanged
		ControlContext.HeadType.Value = cboHeadTyp.Text
	End Sub
	
	' Each heating option enables the fields it uses and disables the others.
	Private Sub cbohtopt_Click() Handles cbohtopt.SelectedIndexChanged
		Dim duty, tmed, ua, flow, latent As Boolean
		ControlContext.heatopt.Value = cbohtopt.Text
		' Text outside the four cases leaves every flag False, so no field is enabled, while the
		' UA and heat-capacity rows stay visible but disabled. Example: "LMTD" sets ua and flow,
		' so UA, flow, heat capacity and inlet temperature are usable.
		Select Case cbohtopt.Text
			Case "Specified Duty"
				duty = True
			Case "Constant Temperature"
				tmed = True
				ua = True
			Case "LMTD"
				ua = True
				flow = True
			Case "Condensing"
				tmed = True
				ua = True
				latent = True
		End Select
		lblQr.Enabled = duty
		txtQr.Enabled = duty
		cboQruom.Enabled = duty
		lblTmed.Enabled = tmed
		txtTmed.Enabled = tmed
		cboTmeduom.Enabled = tmed
		lblUA.Enabled = ua
		txtUA.Enabled = ua
		cboUAuom.Enabled = ua
		lblflm.Enabled = flow
		txtflm.Enabled = flow
		cboflmuom.Enabled = flow
		lblheatcp.Enabled = flow
		txtheatcp.Enabled = flow
		cboheatcpuom.Enabled = flow
		lblTmedin.Enabled = flow
		txtTmedin.Enabled = flow
		cboTmedinuom.Enabled = flow
		lbllamda.Enabled = latent
		txtlamda.Enabled = latent
		cbolamdauom.Enabled = latent
		' The duty and UA rows, and the latent heat and medium heat capacity rows, share a place:
		' only the one the option uses shows.
		lblQr.Visible = duty
		txtQr.Visible = duty
		cboQruom.Visible = duty
		lblUA.Visible = Not duty
		txtUA.Visible = Not duty
		cboUAuom.Visible = Not duty
		lbllamda.Visible = latent
		txtlamda.Visible = latent
		cbolamdauom.Visible = latent
		lblheatcp.Visible = Not latent
		txtheatcp.Visible = Not latent
		cboheatcpuom.Visible = Not latent
	End Sub
	
	' Each cooling option enables the fields it uses and disables the others.
	Private Sub cbocoolopt_Click() Handles cbocoolopt.SelectedIndexChanged
		Dim duty, tcool, ua, flow As Boolean
		ControlContext.coolopt.Value = cbocoolopt.Text
		' Example: "Constant Temperature" sets tcool and ua, so the medium temperature row shows
		' and the flow rate row is hidden; "LMTD" swaps them.
		Select Case cbocoolopt.Text
			Case "Specified Duty"
				duty = True
			Case "Constant Temperature"
				tcool = True
				ua = True
			Case "LMTD"
				ua = True
				flow = True
		End Select
		lblQcoolr.Enabled = duty
		txtQcoolr.Enabled = duty
		cboQcoolruom.Enabled = duty
		lbltcool.Enabled = tcool
		txtTcool.Enabled = tcool
		cbotcooluom.Enabled = tcool
		lbluacool.Enabled = ua
		txtuacool.Enabled = ua
		cbouacooluom.Enabled = ua
		lblfmcool.Enabled = flow
		txtfmcool.Enabled = flow
		cbofmcooluom.Enabled = flow
		lblcpcool.Enabled = flow
		txtcpcool.Enabled = flow
		cbocpcooluom.Enabled = flow
		lbltcool_in.Enabled = flow
		txttcool_in.Enabled = flow
		cbotcool_inuom.Enabled = flow
		' The duty and UA rows, and the medium temperature and flow rate rows, share a place.
		lblQcoolr.Visible = duty
		txtQcoolr.Visible = duty
		cboQcoolruom.Visible = duty
		lbluacool.Visible = Not duty
		txtuacool.Visible = Not duty
		cbouacooluom.Visible = Not duty
		lblfmcool.Visible = flow
		txtfmcool.Visible = flow
		cbofmcooluom.Visible = flow
		lbltcool.Visible = Not flow
		txtTcool.Visible = Not flow
		cbotcooluom.Visible = Not flow
	End Sub
	
	' The internal heat-transfer choice decides the wall fields, as cboEqpOpt_Click and
	' chkenvht_Click read it.
	Private Sub cboqcal_Click() Handles cboqcal.SelectedIndexChanged
		' The two calls read cboqcal.Text to set the wall fields for the new choice.
		ControlContext.IntHtOpt.Value = cboqcal.Text
		cboEqpOpt_Click()
		chkenvht_Click()
	End Sub
	
	Private Sub cmdHelp_Click() Handles cmdHelp.Click
		OpenHelp()
	End Sub
	
	' Set-up applies the specs the boxes call for and shows the degrees of freedom left.
	Private Sub cmdRun_Click() Handles cmdRun.Click
		' The specs are cleared and reapplied before the degrees of freedom are read. A positive
		' count reports underspecified, a negative one overspecified, and zero reports OK.
		mass_spec_reset()
		mass_spec()
		If ControlContext.Application.Simulation.degrees > 0 Then
			lblrunstat.Text = "Underspecified"
		ElseIf ControlContext.Application.Simulation.degrees < 0 Then
			lblrunstat.Text = "Overspecified"
		Else
			lblrunstat.Text = "OK"
		End If
	End Sub
End Class
