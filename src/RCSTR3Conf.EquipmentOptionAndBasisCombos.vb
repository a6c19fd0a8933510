' Keeps the reactor configuration form's controls in step with the user's choices. Each unit combo
' box writes its unit to ControlContext and redisplays the matching value, and the equipment heat
' option enables or disables wall, ambient and heat-calculation fields and hides or restores a
' heating tab. The three initial-basis combo boxes share one handler keyed by index, and basis 1
' and basis 2 restrict each other's choices according to the valid-phase selection. Every basis
' change ends by refreshing the component unit combo, then calling mass_spec_reset, mass_spec and
' BuildTable in that order.
Partial Public Class RCSTR3Conf
	Inherits DynamicsShared.UserControlBase

	''' <summary>
	''' Set only in cboinitbasis_Click, from GetIniVar for the first component, and passed straight
	''' to Utils.InitCboUOM.
	''' </summary>
	Dim IniVar As Object

#Region "Windows Form Designer generated code "
#End Region

#Region "Utility"
	Private Sub cbocoup_Click() Handles cbocoup.SelectedIndexChanged
		ControlContext.coupling_calc.value = cbocoup.Text
	End Sub

	''' <summary>
	''' Each unit handler sets Units first and then refills the text box from ControlContext with
	''' "CurrentUnits" and Utils.numform, so any typed text not yet stored is overwritten.
	''' </summary>
	Private Sub cboaintuom_Click() Handles cboaintuom.SelectedIndexChanged
		ControlContext.A_int.Units = cboaintuom.Text
		txtaint.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.A_int.value("CurrentUnits"), Utils.numform)
	End Sub

	Private Sub cboawalluom_Click() Handles cboawalluom.SelectedIndexChanged
		ControlContext.Aenv.Units = cboawalluom.Text
		txtawall.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.Aenv.value("CurrentUnits"), Utils.numform)
	End Sub

	Private Sub cbocpintuom_Click() Handles cbocpintuom.SelectedIndexChanged
		ControlContext.Cp_int.Units = cbocpintuom.Text
		txtcpint.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.Cp_int.value("CurrentUnits"), Utils.numform)
	End Sub

	Private Sub cbocpwalluom_Click() Handles CpWallUomComboBox.SelectedIndexChanged
		ControlContext.Cp_Vessel.Units = CpWallUomComboBox.Text
		CpWallTextBox.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.Cp_Vessel.value("CurrentUnits"), Utils.numform)
	End Sub

	Private Sub cbodiamuom_Click() Handles cbodiamuom.SelectedIndexChanged
		ControlContext.diam.Units = cbodiamuom.Text
		txtdiam.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.diam.value("CurrentUnits"), Utils.numform)
	End Sub

	''' <summary>
	''' Removes only the first page whose Name matches, and does nothing if none matches. The page
	''' stays referenced by its field, so ShowTab can put it back.
	''' </summary>
	Private Sub HideTab(ByVal tab As TabControl, ByVal pageName As String)
		For Each pg As TabPage In tab.TabPages
			If pg.Name = pageName Then
				tab.TabPages.Remove(pg)
				Exit For
			End If
		Next
	End Sub

	''' <summary>
	''' Returns at once if a page with that name is already shown, so repeated calls never add
	''' duplicates.
	''' </summary>
	Private Sub ShowTab(ByVal tab As TabControl, ByVal pageName As String, ByVal index As Int16)
		For Each pg As TabPage In tab.TabPages
			If pg.Name = pageName Then
				Exit Sub
			End If
		Next

		' Pages are found by name in this fixed list, so a name not in it is ignored.
		Dim allpages As New List(Of TabPage)
		allpages.Add(_SSTabrcstrconfig_TabPage0)
		allpages.Add(_SSTabrcstrconfig_TabPage1)
		allpages.Add(_SSTabrcstrconfig_TabPage2)
		allpages.Add(_SSTabrcstrconfig_TabPage3)
		allpages.Add(_SSTabrcstrconfig_TabPage4)
		allpages.Add(_SSTabrcstrconfig_TabPage5)
		allpages.Add(_SSTabrcstrconfig_TabPage6)
		allpages.Add(_tabHeating_TabPage0)
		allpages.Add(_tabHeating_TabPage1)
		allpages.Add(_tabHeating_TabPage2)
		allpages.Add(_tabHeating_TabPage3)

		For Each pg As TabPage In allpages
			If pg.Name = pageName Then
				' Example: with 3 pages shown, index 3 inserts at position 3, which is the end,
				' and index 5 is lowered to position 3 before Insert.
				If index <= tab.TabPages.Count Then
					tab.TabPages.Insert(index, pg)
				Else
					tab.TabPages.Insert(tab.TabPages.Count, pg)
				End If
				Exit For
			End If
		Next
	End Sub

	''' <summary>
	''' The option text is stored first. Any text other than the three cases below changes no
	''' control.
	''' </summary>
	Private Sub cboEqpOpt_Click() Handles cboEqpOpt.SelectedIndexChanged
		ControlContext.EqHeatOpt.value = cboEqpOpt.Text
		Select Case cboEqpOpt.Text
			Case "NoHeatTransfer"
				HideTab(tabHeating, "_tabHeating_TabPage3")
				QCalLabel.Enabled = False
				QCalComboBox.Enabled = False
				WetCheckBox.Enabled = False
				lblmwall.Enabled = False
				MWallTextBox.Enabled = False
				cbomwalluom.Enabled = False
				CpWallLabel.Enabled = False
				CpWallTextBox.Enabled = False
				CpWallUomComboBox.Enabled = False
				' With no heat transfer, the wall area and ambient coefficient fields stay usable
				' only while chkenvht is checked.
				If chkenvht.Checked = False Then
					lblawall.Enabled = False
					txtawall.Enabled = False
					cboawalluom.Enabled = False
					lbluamb.Enabled = False
					txtuamb.Enabled = False
					cbouambuom.Enabled = False
				Else
					lblawall.Enabled = True
					txtawall.Enabled = True
					cboawalluom.Enabled = True
					lbluamb.Enabled = True
					txtuamb.Enabled = True
					cbouambuom.Enabled = True
				End If
			Case "HeatTransferConstTemp"
				HideTab(tabHeating, "_tabHeating_TabPage3")
				QCalLabel.Enabled = False
				QCalComboBox.Enabled = False
				WetCheckBox.Enabled = False
				lblmwall.Enabled = True
				MWallTextBox.Enabled = True
				cbomwalluom.Enabled = True
				CpWallLabel.Enabled = True
				CpWallTextBox.Enabled = True
				CpWallUomComboBox.Enabled = True
				If chkenvht.Checked = False Then
					lblawall.Enabled = False
					txtawall.Enabled = False
					cboawalluom.Enabled = False
					lbluamb.Enabled = False
					txtuamb.Enabled = False
					cbouambuom.Enabled = False
				Else
					lblawall.Enabled = True
					txtawall.Enabled = True
					cboawalluom.Enabled = True
					lbluamb.Enabled = True
					txtuamb.Enabled = True
					cbouambuom.Enabled = True
				End If
			Case "HeatTransferVarTemp"
				' The ambient fields lbluamb, txtuamb and cbouambuom are not set in this case, so
				' they keep whatever state an earlier choice left.
				ShowTab(tabHeating, "_tabHeating_TabPage3", 3)
				QCalLabel.Enabled = True
				QCalComboBox.Enabled = True
				WetCheckBox.Enabled = True
				lblmwall.Enabled = True
				MWallTextBox.Enabled = True
				cbomwalluom.Enabled = True
				CpWallLabel.Enabled = True
				CpWallTextBox.Enabled = True
				CpWallUomComboBox.Enabled = True
				lblawall.Enabled = True
				txtawall.Enabled = True
				cboawalluom.Enabled = True
				' "Internals Only" disables both WetCheckBox and the wall coefficient fields. With
				' any other choice, WetCheckBox stays enabled so it can be unchecked, and the wall
				' fields are disabled only while it is checked.
				If (QCalComboBox.Text = "Internals Only") Or (WetCheckBox.Checked = True) Then
					If QCalComboBox.Text = "Internals Only" Then
						WetCheckBox.Enabled = False
					Else
						WetCheckBox.Enabled = True
					End If
					lbluwall.Enabled = False
					txtuwall.Enabled = False
					cbouwalluom.Enabled = False
				Else
					lbluwall.Enabled = True
					txtuwall.Enabled = True
					cbouwalluom.Enabled = True
				End If
		End Select
	End Sub

	Private Sub cboflmuom_Click() Handles cboflmuom.SelectedIndexChanged
		ControlContext.fl_med.Units = cboflmuom.Text
		txtflm.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.fl_med.value("CurrentUnits"), Utils.numform)
	End Sub

	Private Sub cbofmcooluom_Click() Handles FmCoolUomComboBox.SelectedIndexChanged
		ControlContext.fmcool.Units = FmCoolUomComboBox.Text
		FmCoolTextBox.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.fmcool.value("CurrentUnits"), Utils.numform)
	End Sub

	Private Sub cboheatcpuom_Click() Handles cboheatcpuom.SelectedIndexChanged
		ControlContext.heatcp.Units = cboheatcpuom.Text
		txtheatcp.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.heatcp.value("CurrentUnits"), Utils.numform)
	End Sub

#End Region

#Region "Initial Basis Specification"
	Private Sub cboinitbasis_0_Click() Handles _cboinitbasis_0.SelectedIndexChanged
		Dim index As Int16 = 0
		cboinitbasis_Click(index)
	End Sub
	Private Sub cboinitbasis_1_Click() Handles _cboinitbasis_1.SelectedIndexChanged
		Dim index As Int16 = 1
		cboinitbasis_Click(index)
	End Sub
	Private Sub cboinitbasis_2_Click() Handles _cboinitbasis_2.SelectedIndexChanged
		Dim index As Int16 = 2
		cboinitbasis_Click(index)
	End Sub
	Private Sub cboinitbasis_Click(ByRef index As Short)

		If boolInitForm = True Then Exit Sub

		' Index 0 matches no case, so a change in _cboinitbasis_0 only runs the unit refresh and
		' the three rebuild calls at the end.
		Select Case index
			Case 1
				' Basis 2's choices are rebuilt first because they depend on the new basis 1 text.
				Call Populatecboinitbasis2()
				Select Case _cboinitbasis_1.Text
					' Holdup unchecks as well as disables the mass, moles, volume and ad
					' specifications, and it turns off cmdNormalize.
					Case "Holdup"
						Chktmass.Checked = False
						Chktmass.Enabled = False
						lbltmass.Enabled = False
						txttmass.Enabled = False
						cbotmassuom.Enabled = False

						chktmoles.Checked = False
						chktmoles.Enabled = False
						lbltmoles.Enabled = False
						txttmoles.Enabled = False
						cbotmolesuom.Enabled = False

						VolumeSpecCheck.Checked = False
						VolumeSpecCheck.Enabled = False
						lblvoll.Enabled = False
						txtvoll.Enabled = False
						cbovolluom.Enabled = False

						chkadspec.Checked = False
						chkadspec.Enabled = False
						lblad.Enabled = False
						txtad.Enabled = False

						cmdNormalize.Enabled = False

					' Fraction re-enables the checkboxes but leaves them unchecked. Volume is
					' offered unless the phase is Vapor-Only, and ad only when it is neither
					' Vapor-Only nor Liquid-Only.
					Case "Fraction"
						Chktmass.Enabled = True
						chktmoles.Enabled = True
						If cboValidPhase.Text <> "Vapor-Only" Then VolumeSpecCheck.Enabled = True
						If cboValidPhase.Text <> "Vapor-Only" And cboValidPhase.Text <> "Liquid-Only" Then chkadspec.Enabled = True
						chkspec_enable()
						cmdNormalize.Enabled = True

				End Select
			Case 2
				' Holdup is offered only with a Total basis 2. Example: picking Liquid while basis
				' 1 lists two items cuts it to Fraction alone, and picking Total with one item
				' restores both. The Items.Count checks skip a rebuild when the list already fits,
				' and either rebuild resets basis 1 to Fraction.
				If (_cboinitbasis_2.Text <> "Total") And (_cboinitbasis_1.Items.Count > 1) Then
					_cboinitbasis_1.Items.Clear()
					_cboinitbasis_1.Items.Add("Fraction")
					_cboinitbasis_1.Text = "Fraction"
				ElseIf (_cboinitbasis_2.Text = "Total") And (_cboinitbasis_1.Items.Count < 2) Then
					_cboinitbasis_1.Items.Clear()
					_cboinitbasis_1.Items.Add("Fraction")
					_cboinitbasis_1.Items.Add("Holdup")
					_cboinitbasis_1.Text = "Fraction"
				End If
		End Select
		' compset is read from index 1, so the first component supplies the unit choices. With no
		' components, the unit combo is hidden.
		If Utils.compset.count > 0 Then
			IniVar = GetIniVar(Utils.compset(1).ToString)
			Utils.InitCboUOM(cbocompuom, IniVar)
			cbocompuom.Visible = True
		Else
			cbocompuom.Visible = False
		End If

		mass_spec_reset()
		mass_spec()
		BuildTable()
	End Sub

	Private Sub Populatecboinitbasis2()
		' Remembers the selection so it can be chosen again if the rebuilt list still offers it.
		Dim str As String
		str = _cboinitbasis_2.Text
		_cboinitbasis_2.Items.Clear()
		If _cboinitbasis_1.Text = "Fraction" Then
			' A phase text not listed here leaves the list empty.
			Select Case cboValidPhase.Text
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
				Case "Vapor-Liquid-FreeWater"
					_cboinitbasis_2.Items.Add("Total")
					_cboinitbasis_2.Items.Add("Liquid (mixed)")
					_cboinitbasis_2.Items.Add("Liquid1")
					_cboinitbasis_2.Items.Add("Vapor")
				Case "Liquid-FreeWater"
					_cboinitbasis_2.Items.Add("Total")
					_cboinitbasis_2.Items.Add("Liquid (mixed)")
					_cboinitbasis_2.Items.Add("Liquid1")
			End Select
		ElseIf _cboinitbasis_1.Text = "Holdup" Then
			' Holdup allows only Total, the same rule cboinitbasis_Click applies when basis 2
			' changes.
			_cboinitbasis_2.Items.Add("Total")
		End If
		' Example: moving from Vapor-Liquid-Liquid to Vapor-Liquid keeps "Vapor" selectable again
		' but drops "Liquid1", which is then not reselected.
		If _cboinitbasis_2.Items.Contains(str) Then
			_cboinitbasis_2.Text = str
		End If
	End Sub
#End Region


End Class
