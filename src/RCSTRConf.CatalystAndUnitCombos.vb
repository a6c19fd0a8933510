' Part of a user control class whose handlers react to combo box selections. Each handler writes
' the chosen text into a shared ControlContext value, or redisplays a stored quantity in the newly
' chosen unit, then enables, disables or removes the controls that the choice makes relevant or
' irrelevant. The equipment heat option uses HideTab and ShowTab to take a heating tab page out of
' its TabControl and put it back. Component and initial-basis changes end in cboinitbasis_Click,
' which rebuilds the basis list and the component unit combo, then calls mass_spec_reset,
' mass_spec and build_flexgridini in that order.
Option Strict Off
Option Explicit On
Partial Public Class RCSTRConf
	Inherits DynamicsShared.UserControlBase
	
	Public WithEvents lblcoolopt As System.Windows.Forms.Label
	Public WithEvents cboInert As System.Windows.Forms.ComboBox
	Private WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
	
	Public ReadOnly Property ATVBPrintStyle() As Object
		Get
			' The getter returns Nothing in every case.
			Return Nothing
		End Get
	End Property
	''' <summary>
	''' The string comparison is exact, so the k1 to k4 and n boxes are editable only when the
	''' selected item's text matches "Time-dependant" as written. Any other selection disables all
	''' five.
	''' </summary>
	Private Sub cboCatalyst_Change() Handles cboCatalyst.SelectedIndexChanged
		If cboCatalyst.Text = "Time-dependant" Then
			txtconstk1.Enabled = True
			txtconstk2.Enabled = True
			txtconstk3.Enabled = True
			txtconstk4.Enabled = True
			txtconstn.Enabled = True
		Else
			txtconstk1.Enabled = False
			txtconstk2.Enabled = False
			txtconstk3.Enabled = False
			txtconstk4.Enabled = False
			txtconstn.Enabled = False
		End If
	End Sub
	
	''' <summary>
	''' cboCatalyst_Change also handles this same event, so the enabling logic runs twice per
	''' selection. It only sets Enabled flags, so the second run leaves the same state.
	''' </summary>
	Private Sub cboCatalyst_Click() Handles cboCatalyst.SelectedIndexChanged
		ControlContext.Cat_calc.Value = cboCatalyst.Text
		cboCatalyst_Change()
	End Sub
	
	''' <summary>
	''' Utils.compset is refreshed from the updated component list before cboinitbasis_Click runs,
	''' because that routine reads Utils.compset to set up the component unit combo. Swapping these
	''' steps would use the previous component set.
	''' </summary>
	Private Sub cboComponent_Click() Handles cboComponent.SelectedIndexChanged
		ControlContext.componentlist.Value = cboComponent.Text
		Utils.compset = ControlContext.componentlist.components
		cboinitbasis_Click(1)
	End Sub
	
	Private Sub cbodiseng_Click() Handles cbodiseng.SelectedIndexChanged
		
		ControlContext.disengagement.Value = cbodiseng.Text
	End Sub
	
	Private Sub cbocoup_Click() Handles cbocoup.SelectedIndexChanged
		ControlContext.coupling_calc.Value = cbocoup.Text
	End Sub
	
	Private Sub cboaintuom_Click() Handles cboaintuom.SelectedIndexChanged
		' The stored quantity is read converted into the selected unit and shown with
		' Utils.numform. Only the displayed text changes, not the stored value. The other unit
		' handlers below follow the same pattern.
		txtaint.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.A_int.Value(cboaintuom.Text), Utils.numform)
	End Sub
	
	Private Sub cboawalluom_Click() Handles cboawalluom.SelectedIndexChanged
		txtawall.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.Aenv.Value(cboawalluom.Text), Utils.numform)
	End Sub
	
	Private Sub cbocpintuom_Click() Handles cbocpintuom.SelectedIndexChanged
		txtcpint.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.Cp_int.Value(cbocpintuom.Text), Utils.numform)
	End Sub
	
	Private Sub cbocpwalluom_Click() Handles cbocpwalluom.SelectedIndexChanged
		txtcpwall.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.EquipCp.Value(cbocpwalluom.Text), Utils.numform)
	End Sub
	
	Private Sub cbodiamuom_Click() Handles cbodiamuom.SelectedIndexChanged
		txtdiam.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.diam.Value(cbodiamuom.Text), Utils.numform)
	End Sub
	
	Private Sub cboEqpOpt_Click() Handles cboEqpOpt.SelectedIndexChanged
		
		ControlContext.EqHeatOpt.Value = cboEqpOpt.Text
		Select Case cboEqpOpt.Text
			' The third heating page is removed. Heat-calculation, wall-mass and wall-Cp inputs
			' are disabled, while the ambient area and U inputs follow chkenvht.
			Case "NoHeatTransfer"
				
				
				HideTab(tabHeating, "_tabHeating_TabPage3")
				
				lblqcal.Enabled = False
				cboqcal.Enabled = False
				chkwetp.Enabled = False
				lblmwall.Enabled = False
				txtmwall.Enabled = False
				cbomwalluom.Enabled = False
				lblcpwall.Enabled = False
				txtcpwall.Enabled = False
				cbocpwalluom.Enabled = False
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
			' This case is the same as NoHeatTransfer, except that the wall mass and wall Cp
			' inputs stay editable.
			Case "HeatTransferConstTemp"
				HideTab(tabHeating, "_tabHeating_TabPage3")
				lblqcal.Enabled = False
				cboqcal.Enabled = False
				chkwetp.Enabled = False
				lblmwall.Enabled = True
				txtmwall.Enabled = True
				cbomwalluom.Enabled = True
				lblcpwall.Enabled = True
				txtcpwall.Enabled = True
				cbocpwalluom.Enabled = True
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
				' Index 3 puts the page back after the first three heating pages. ShowTab does
				' nothing if the page is already shown.
				ShowTab(tabHeating, "_tabHeating_TabPage3", 3)
				lblqcal.Enabled = True
				cboqcal.Enabled = True
				chkwetp.Enabled = True
				lblmwall.Enabled = True
				txtmwall.Enabled = True
				cbomwalluom.Enabled = True
				lblcpwall.Enabled = True
				txtcpwall.Enabled = True
				cbocpwalluom.Enabled = True
				lblawall.Enabled = True
				txtawall.Enabled = True
				cboawalluom.Enabled = True
				
				' The wall U inputs are disabled when heat goes to internals only or chkwetp is
				' checked. chkwetp itself is locked only for "Internals Only".
				If cboqcal.Text = "Internals Only" Or chkwetp.Checked = True Then
					If cboqcal.Text = "Internals Only" Then
						chkwetp.Enabled = False
					Else
						chkwetp.Enabled = True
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
	''' <summary>
	''' Exit For is needed because removing an item from the collection being enumerated would make
	''' the next For Each step throw. A name that is not found leaves the tabs unchanged.
	''' </summary>
	Private Sub HideTab(ByVal tab As TabControl, ByVal pageName As String)
		Dim page As TabPage
		For Each page In tab.TabPages
			If page.Name = pageName Then
				tab.TabPages.Remove(page)
				Exit For
			End If
		Next page
	End Sub
	''' <summary>
	''' The early return stops a page from being inserted twice. Removed pages are found again by
	''' name in a fixed list drawn from both tab controls. A name that is not in that list inserts
	''' nothing.
	''' </summary>
	Private Sub ShowTab(ByVal tab As TabControl, ByVal pageName As String, ByVal index As Short)
		For Each existingPage As TabPage In tab.TabPages
			If existingPage.Name = pageName Then
				Return
			End If
		Next existingPage
		
		Dim allPages As New List(Of TabPage)
		allPages.Add(_SSTabrcstrconfig_TabPage0)
		allPages.Add(_SSTabrcstrconfig_TabPage1)
		allPages.Add(_SSTabrcstrconfig_TabPage2)
		allPages.Add(_SSTabrcstrconfig_TabPage3)
		allPages.Add(_SSTabrcstrconfig_TabPage4)
		allPages.Add(_SSTabrcstrconfig_TabPage5)
		allPages.Add(_tabHeating_TabPage0)
		allPages.Add(_tabHeating_TabPage1)
		allPages.Add(_tabHeating_TabPage2)
		allPages.Add(_tabHeating_TabPage3)
		
		
		For Each page As TabPage In allPages
			If page.Name = pageName Then
				' An index past the end falls back to appending. For example, with two pages shown
				' and index 3, 3 is greater than 2, so the page is inserted at position 2, the
				' end.
				If index <= tab.TabPages.Count Then
					tab.TabPages.Insert(index, page)
				Else
					tab.TabPages.Insert(tab.TabPages.Count, page)
				End If
				Exit For
			End If
		Next
	End Sub
	
	Private Sub cboflmuom_Click() Handles cboflmuom.SelectedIndexChanged
		txtflm.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.fl_med.Value(cboflmuom.Text), Utils.numform)
	End Sub
	
	Private Sub cboheatcpuom_Click() Handles cboheatcpuom.SelectedIndexChanged
		txtheatcp.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.heatcp.Value(cboheatcpuom.Text), Utils.numform)
	End Sub
	
	''' <summary>
	''' Only index 1 has special handling. Any other value goes straight to the shared unit-combo
	''' and grid steps below.
	''' </summary>
	Private Sub cboinitbasis_Click(ByRef index As Short)
		Select Case index
			Case 1
				' A "Holdup" basis allows only the "Total" phase basis. It also unchecks and
				' disables the mass, moles, volume and ad specification options together with
				' their inputs.
				If _cboinitbasis_1.Text = "Holdup" Then
					_cboinitbasis_2.Items.Clear()
					_cboinitbasis_2.Items.Add("Total")
					Utils.SetCboText(_cboinitbasis_2, "Total")
					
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
					Chkvlspec.Checked = False
					Chkvlspec.Enabled = False
					lblvoll.Enabled = False
					txtvoll.Enabled = False
					cbovolluom.Enabled = False
					chkadspec.Checked = False
					chkadspec.Enabled = False
					lblad.Enabled = False
					txtad.Enabled = False
				Else
					_cboinitbasis_2.Items.Clear()
					' The phase-basis choices follow the valid-phase setting. Any other phase text
					' leaves the list empty before "Total" is requested.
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
					End Select
					Utils.SetCboText(_cboinitbasis_2, "Total")
					' Here only the checkboxes are re-enabled. Their input boxes keep their
					' current Enabled state.
					Chktmass.Enabled = True
					chktmoles.Enabled = True
					Chkvlspec.Enabled = True
					chkadspec.Enabled = True
				End If
		End Select
		
		' The collection is indexed from 1, so the unit combo is set up from the first component's
		' variable. With no components, the unit combo is hidden.
		If Utils.compset.count > 0 Then
			IniVar = GetIniVar(CStr(Utils.compset(1)))
			Utils.InitCboUOM(cbocompuom, IniVar)
			cbocompuom.Visible = True
		Else
			cbocompuom.Visible = False
		End If
		
		' The mass specification is reset and reapplied before the initial-value grid is rebuilt,
		' so the grid reflects the basis chosen above.
		mass_spec_reset()
		mass_spec()
		build_flexgridini()
		
	End Sub
	
	Private Sub cbolamdauom_Click() Handles cbolamdauom.SelectedIndexChanged
		txtlamda.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.lambdaheat.Value(cbolamdauom.Text), Utils.numform)
	End Sub
	
	Private Sub cbolenguom_Click() Handles cbolenguom.SelectedIndexChanged
		txtlength.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.l.Value(cbolenguom.Text), Utils.numform)
	End Sub
	
	Private Sub cbomintuom_Click() Handles cbomintuom.SelectedIndexChanged
		txtmint.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.M_int.Value(cbomintuom.Text), Utils.numform)
	End Sub
	
	Private Sub cbomwalluom_Click() Handles cbomwalluom.SelectedIndexChanged
		txtmwall.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.EquipMass.Value(cbomwalluom.Text), Utils.numform)
	End Sub
	
	Private Sub cbopressuom_Click() Handles cbopressuom.SelectedIndexChanged
		txtpress.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.p.Value(cbopressuom.Text), Utils.numform)
	End Sub
End Class
