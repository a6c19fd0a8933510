' Handles selection changes on the heat-transfer option, unit and initialization-basis combo boxes
' of the Flash2Conf control. The equipment-option handler stores the choice in
' ControlContext.EqHeatOpt, then shows or hides the heating tab page and enables or disables the
' wall and ambient heat-transfer fields to match. Each unit handler writes the chosen unit into
' its ControlContext quantity and refills the paired text box. The two basis combos restrict each
' other, and after either one changes the component unit combo, the mass specification and the
' table are refreshed.
#Region "Imports"
Imports System.Windows.Forms
Imports DynamicsShared
#End Region
Partial Public Class Flash2Conf
    Inherits DynamicsShared.UserControlBase

#Region "Variables"
    ' for Initialize Variables
#End Region

#Region "Controls"
#End Region


    ''' <summary>
    ''' The option is stored before branching, so it is saved even when the text matches none of the
    ''' three cases. In that case no enabled state changes.
    ''' </summary>
    Private Sub cboEqpOpt_Click() Handles cboEqpOpt.SelectedIndexChanged
        ControlContext.EqHeatOpt.value = cboEqpOpt.Text

        Select Case cboEqpOpt.Text
            ' With no heat transfer, the tab page is hidden and the Qcal, wet-point, wall mass and
            ' wall Cp controls are all disabled.
            Case "NoHeatTransfer"
                'Tabs disable and Hide
                HideTab(tabHeating, "_tabHeating_TabPage3")
                'Heat Transfer Tab setting
                QcalLabel.Enabled = False
                QcalCombo.Enabled = False
                WetPointCheckBox.Enabled = False
                lblmwall.Enabled = False
                MwallTextBox.Enabled = False
                cbomwalluom.Enabled = False
                CpwallLabel.Enabled = False
                CpwallTextBox.Enabled = False
                CpwallUnitCombo.Enabled = False
                ' The wall area and ambient coefficient controls follow chkenvht here, independent
                ' of the wall mass and Cp fields.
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
            ' Same as NoHeatTransfer except that wall mass and wall Cp are enabled.
            Case "HeatTransferConstTemp"
                'Tabs disable and Hide
                HideTab(tabHeating, "_tabHeating_TabPage3")
                'Heat Transfer Tab setting
                QcalLabel.Enabled = False
                QcalCombo.Enabled = False
                WetPointCheckBox.Enabled = False
                lblmwall.Enabled = True
                MwallTextBox.Enabled = True
                cbomwalluom.Enabled = True
                CpwallLabel.Enabled = True
                CpwallTextBox.Enabled = True
                CpwallUnitCombo.Enabled = True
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
            ' The tab page is reinserted at position 3, and every wall field is enabled regardless
            ' of chkenvht. The lbluamb, txtuamb and cbouambuom controls are not touched in this
            ' branch and keep their earlier state.
            Case "HeatTransferVarTemp"
                'Tabs enable
                ShowTab(tabHeating, "_tabHeating_TabPage3", 3)
                'Heat Transfer Tab settings
                QcalLabel.Enabled = True
                QcalCombo.Enabled = True
                WetPointCheckBox.Enabled = True
                lblmwall.Enabled = True
                MwallTextBox.Enabled = True
                cbomwalluom.Enabled = True
                CpwallLabel.Enabled = True
                CpwallTextBox.Enabled = True
                CpwallUnitCombo.Enabled = True
                lblawall.Enabled = True
                txtawall.Enabled = True
                cboawalluom.Enabled = True
                ' The wall coefficient fields are disabled when Qcal is "Internals Only" or wet
                ' point is checked. For example, "Internals Only" with wet point checked disables
                ' both the wet-point box and the wall coefficient fields.
                If String.Equals(QcalCombo.Text, "Internals Only") Or WetPointCheckBox.Checked = True Then
                    If (QcalCombo.Text = "Internals Only") Then
                        ' This overrides the enable set just above, so wet point cannot be changed
                        ' while "Internals Only" is selected.
                        WetPointCheckBox.Enabled = False
                    Else
                        WetPointCheckBox.Enabled = True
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
    ''' Units is set before value("CurrentUnits") is read, so the text box is refilled in the newly
    ''' chosen unit using the Utils.numform format.
    ''' </summary>
    Private Sub cboflmuom_Click() Handles cboflmuom.SelectedIndexChanged
        ControlContext.fl_med.Units = cboflmuom.Text
        txtflm.Text = VBUtils_class.FormatAsString(ControlContext.fl_med.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Follows the same order as the flow-medium handler: set the unit first, then reformat the
    ''' value.
    ''' </summary>
    Private Sub cbofmcooluom_Click() Handles FmcoolUnitCombo.SelectedIndexChanged
        ControlContext.fmcool.Units = FmcoolUnitCombo.Text
        FmcoolTextBox.Text = VBUtils_class.FormatAsString(ControlContext.fmcool.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' Follows the same set-then-reformat order for heatcp.
    ''' </summary>
    Private Sub cboheatcpuom_Click() Handles cboheatcpuom.SelectedIndexChanged
        ControlContext.heatcp.Units = cboheatcpuom.Text
        txtheatcp.Text = VBUtils_class.FormatAsString(ControlContext.heatcp.value("CurrentUnits"), Utils.numform)
    End Sub

    ''' <summary>
    ''' index tells which basis combo changed: 1 or 2. Any other value skips both cases but still
    ''' runs the refresh at the end.
    ''' </summary>
    Private Sub cboinitbasis_Click(ByRef index As Short)
        Dim strtemp As String = String.Empty
        ' While boolInitForm is set the method returns at once, skipping the refresh at the end as
        ' well.
        If boolInitForm Then Exit Sub
        Select Case index
            Case 1
                ' A Holdup basis allows only Total in the second combo. It also unchecks and
                ' disables the mass, moles, vol and ad specification controls and Normalize.
                If (String.Equals(_cboinitbasis_1.Text, "Holdup")) Then
                    _cboinitbasis_2.Items.Clear()
                    _cboinitbasis_2.Items.Add("Total")
                    Utils.SetCboText(_cboinitbasis_2, "Total")

                    'Enable False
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
                    cmdNormalize.Enabled = False
                Else
                    ' The current phase text is saved before clearing, so a choice still valid for
                    ' the new phase set survives the rebuild. For example, "Liquid" survives under
                    ' Vapor-Liquid, but "Liquid1" falls back to Total. If cboValidPhase matches no
                    ' case, the combo is left empty.
                    strtemp = _cboinitbasis_2.Text
                    _cboinitbasis_2.Items.Clear()
                    Select Case cboValidPhase.Text
                        Case "Vapor-Only"
                            _cboinitbasis_2.Items.Add("Total")
                            Utils.SetCboText(_cboinitbasis_2, "Total")
                        Case "Liquid-Only"
                            _cboinitbasis_2.Items.Add("Total")
                            Utils.SetCboText(_cboinitbasis_2, "Total")
                        Case "Vapor-Liquid"
                            _cboinitbasis_2.Items.Add("Total")
                            _cboinitbasis_2.Items.Add("Liquid")
                            _cboinitbasis_2.Items.Add("Vapor")
                            If strtemp = "Liquid" Or strtemp = "Vapor" Then
                                Utils.SetCboText(_cboinitbasis_2, strtemp)
                            Else
                                Utils.SetCboText(_cboinitbasis_2, "Total")
                            End If
                        Case "Vapor-Liquid-Liquid"
                            _cboinitbasis_2.Items.Add("Total")
                            _cboinitbasis_2.Items.Add("Liquid (mixed)")
                            _cboinitbasis_2.Items.Add("Liquid1")
                            _cboinitbasis_2.Items.Add("Liquid2")
                            _cboinitbasis_2.Items.Add("Vapor")
                            If strtemp = "Liquid (mixed)" Or strtemp = "Vapor" Or strtemp = "Liquid1" Or strtemp = "Liquid2" Then
                                Utils.SetCboText(_cboinitbasis_2, strtemp)
                            Else
                                Utils.SetCboText(_cboinitbasis_2, "Total")
                            End If
                    End Select
                    'Enable True
                    Chktmass.Enabled = True
                    chktmoles.Enabled = True
                    If (Not String.Equals(cboValidPhase.Text, "Vapor-Only")) Then Chkvlspec.Enabled = True
                    If Not (String.Equals(cboValidPhase.Text, "Vapor-Only")) And Not (String.Equals(cboValidPhase.Text, "Liquid-Only")) Then chkadspec.Enabled = True
                    chkspec_enable()
                    cmdNormalize.Enabled = True
                End If
            Case 2
                ' The item counts stop the list from being rebuilt when it already has the right
                ' shape. For example, picking Vapor while Fraction and Holdup are listed cuts the
                ' list to Fraction alone. Returning to Total with one item restores both.
                If _cboinitbasis_2.Text <> "Total" And _cboinitbasis_1.Items.Count > 1 Then
                    _cboinitbasis_1.Items.Clear()
                    _cboinitbasis_1.Items.Add("Fraction")
                    _cboinitbasis_1.Text = "Fraction"
                ElseIf _cboinitbasis_2.Text = "Total" And _cboinitbasis_1.Items.Count < 2 Then
                    _cboinitbasis_1.Items.Clear()
                    _cboinitbasis_1.Items.Add("Fraction")
                    _cboinitbasis_1.Items.Add("Holdup")
                    _cboinitbasis_1.Text = "Fraction"
                End If
        End Select

        ' The component unit combo is set up from the first entry of Utils.compset (index 1) and
        ' is hidden when the set is empty.
        If (Utils.compset.count > 0) Then
            IniVar = GetIniVar(Utils.compset(1).ToString())
            Utils.InitCboUOM(cbocompuom, IniVar)
            cbocompuom.Visible = True
        Else
            cbocompuom.Visible = False
        End If
        ' mass_spec_reset runs before mass_spec, and BuildTable runs last on every call that
        ' passes the init guard.
        mass_spec_reset()
        mass_spec()
        BuildTable()

    End Sub

End Class
