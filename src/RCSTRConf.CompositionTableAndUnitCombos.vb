' Holds the initial-composition grid and the unit combo boxes of the reactor configuration
' control. build_flexgridini resets ultraDataSource to a Component and a Value column, sizes it
' from Utils.compset, and fills one row per component of the list picked in cboComponent, in the
' unit shown in cbocompuom. Grid edits go through Table1_ValidateEdit, which finds the edited
' component's variable by row index and hands the check to Utils.GridEdit_CheckandSet with the
' _saveChange flag. Each unit combo handler re-displays one ControlContext quantity in the chosen
' unit. UserShutdownControl resets the mass-spec state and then clears the shared Utils and
' reaction-form references.
Partial Public Class RCSTRConf
	Inherits DynamicsShared.UserControlBase

    Public Delegate Sub ControlContextChangeEventHandler()

    ''' <summary>
    ''' Only the Value column enters edit mode on double-click, and the Component column is set to
    ''' NoEdit in build_flexgridini.
    ''' </summary>
    Private Sub UltraGrid1_DoubleClickCell(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickCellEventArgs) Handles UltraGrid1.DoubleClickCell
        ' This allows the row to get select and have a drop down box with editing option
        If e.Cell.Column.Key = "Value" Then DynamicsShared.VBUtils_class.EnterGridEditMode(UltraGrid1)
    End Sub

    Private Sub UltraGrid1_AfterExitEditMode(sender As Object, e As EventArgs) Handles UltraGrid1.AfterExitEditMode
        ' On this early exit no validation runs and _saveChange is not reset to True.
        If UltraGrid1.ActiveCell Is Nothing OrElse UltraGrid1.ActiveCell.Value Is Nothing Then Exit Sub ' This fixes a bad type change when clicking outside the cell
        ' Grid rows are 0-based and Utils.compset is read from index 1, so row 0 validates
        ' compset(1) and row 2 validates compset(3).
        Table1_ValidateEdit(UltraGrid1.ActiveCell, UltraGrid1.ActiveCell.Row.Index, _saveChange)
        ' Restoring True here means a False flag only holds for the one edit it was set for.
        _saveChange = True
    End Sub

    Private Sub UltraGrid1_KeyDown(sender As Object, e As KeyEventArgs) Handles UltraGrid1.KeyDown
        Dim activec As Infragistics.Win.UltraWinGrid.UltraGridCell
        activec = UltraGrid1.ActiveCell

        If Not activec Is Nothing Then
            ' Column index 1 is the Value column, so key handling never reaches the read-only
            ' Component column.
            If activec.Column.Index = 1 Then
                DynamicsShared.VBUtils_class.UltraGrid_KeyDown(activec, UltraGrid1, e, _saveChange)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the composition grid from scratch each time it is called;
    ''' cbocompuom_SelectedIndexChanged calls it after changing every component's unit.
    ''' </summary>
    Friend Sub build_flexgridini()

        Dim I As Integer
        Dim curComp As String
        Dim compName As String
        Dim compProps As Object
        Dim curval As Double
        Dim cur_uom As System.Windows.Forms.ComboBox

        ' The component list name is read once here and used for the whole fill loop below.
        curComp = cboComponent.Text

        ' update model
        ultraDataSource.Reset()
        ultraDataSource.Band.Columns.Add("Component", GetType(String))
        ultraDataSource.Band.Columns.Add("Value", GetType(String))
        ' The row count comes from Utils.compset, while the fill loop walks the selected component
        ' list in order, one row per component.
        ultraDataSource.Rows.SetCount(Utils.compset.count)

        ' assign model to grd
        With UltraGrid1
            ' Clearing DataSource before reassigning it makes the grid bind again to the data
            ' source that was just reset, instead of keeping the old binding.
            .DataSource = Nothing
            .DataSource = ultraDataSource ' set model to remove need for each change
            ' With no rows, for example when Utils.compset.count is 0, the captions, fill and
            ' ResizeGrid are all skipped.
            If .DisplayLayout.Bands(0).Columns.Count = 0 OrElse .Rows.Count = 0 OrElse .Rows(0).Cells.Count = 0 Then Exit Sub ' can be redundantly called when different reactor types

            .DisplayLayout.Bands(0).Columns(0).Header.Caption = "Component"
            .DisplayLayout.Bands(0).Columns(1).Header.Caption = "Value"

            .DisplayLayout.Bands(0).Columns(0).Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Center
            .DisplayLayout.Bands(0).Columns(0).Header.Appearance.BackColor = System.Drawing.SystemColors.Control
            .DisplayLayout.Bands(0).Columns(1).Header.Appearance.BackColor = System.Drawing.SystemColors.Control


            ' Component cells are read-only with a control-colored background, while Value cells
            ' are editable with a window background, which marks the editable column.
            .DisplayLayout.Bands(0).Columns(0).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            .DisplayLayout.Bands(0).Columns(0).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .DisplayLayout.Bands(0).Columns(0).CellAppearance.BackColorDisabled = System.Drawing.SystemColors.Control
            .DisplayLayout.Bands(0).Columns(0).CellAppearance.ForeColorDisabled = System.Drawing.Color.Black
            .DisplayLayout.Bands(0).Columns(0).CellAppearance.BackColor = System.Drawing.SystemColors.Control
            .DisplayLayout.Bands(0).Columns(1).CellAppearance.BackColor = System.Drawing.SystemColors.Window
            .DisplayLayout.Bands(0).Columns(1).CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
            I = 1
            For Each compName In Simulation.Properties.ComponentList(curComp).Components
                .Rows(I - 1).Cells("Component").Value = compName
                compProps = GetIniVar(compName)
                cur_uom = cbocompuom
                ' compProps is an Object, so .value is resolved late bound at run time, and the
                ' number is read in the unit currently in cbocompuom.
                curval = compProps.value(cur_uom.Text)
                ' Grid values use ininumform, while the text boxes below use Utils.numform.
                .Rows(I - 1).Cells("Value").Value = DynamicsShared.VBUtils_class.FormatAsString(curval, ininumform)
                I = I + 1
            Next
            ' Starting on row 0's Value cell lets keyboard input go straight to the editable
            ' column.
            .ActiveCell = .Rows(0).Cells(1)

        End With
        DynamicsShared.VBUtils_class.ResizeGrid(UltraGrid1)
    End Sub


    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout
        DynamicsShared.VBUtils_class.Set_Grid_Layout(e.Layout)
    End Sub
    ''' <summary>
    ''' Sets the IniVar field as a side effect, then validates in IniVar.Units, which
    ''' cbocompuom_SelectedIndexChanged keeps equal to the grid's displayed unit.
    ''' </summary>
    Sub Table1_ValidateEdit(ByRef gridEdit As Infragistics.Win.UltraWinGrid.UltraGridCell, Row As Integer, saveChanges As Boolean)
        IniVar = GetIniVar(Utils.compset(Row + 1))
        Utils.GridEdit_CheckandSet(gridEdit, IniVar, IniVar.Units, ininumform, saveChanges)
    End Sub

    ''' <summary>
    ''' Order matters: the mass-spec checkbox is cleared and mass_spec_reset then mass_spec run
    ''' while Utils.compset and the form contexts are still set, and only afterwards are they set to
    ''' Nothing.
    ''' </summary>
    Public Sub UserShutdownControl()

        ChkCompSpec.Checked = False
        mass_spec_reset()
        mass_spec()

        Utils.MyTab = Nothing
        Utils.compset = Nothing
        Form_PowerLaw.ControlContext = Nothing
        Form_PowerLaw.Parent_Renamed = Nothing
        Form_LHHW.ControlContext = Nothing
        Form_User.ControlContext = Nothing

    End Sub

    Private Sub _cmdEditReactions_0_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _cmdEditReactions_0.Click
        ' Each reaction editor opens modally, so the control waits until the dialog closes.
        Form_PowerLaw.ShowDialog()
    End Sub

    Private Sub _cmdEditReactions_1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _cmdEditReactions_1.Click
        Form_LHHW.ShowDialog()
    End Sub

    Private Sub _cmdEditReactions_2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _cmdEditReactions_2.Click
        Form_User.ShowDialog()
    End Sub

    ''' <summary>
    ''' These handlers only reformat the text box: the stored ControlContext value is read in the
    ''' newly chosen unit and shown with Utils.numform, and the stored value is not changed.
    ''' </summary>
    Private Sub cboQcoolruom_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboQcoolruom.SelectedIndexChanged
        txtQcoolr.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.Qcoolr.Value(cboQcoolruom.Text), Utils.numform)
    End Sub

    Private Sub cbofmcooluom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbofmcooluom.SelectedIndexChanged
        txtfmcool.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.fmcool.Value(cbofmcooluom.Text), Utils.numform)
    End Sub

    Private Sub cbocpcooluom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbocpcooluom.SelectedIndexChanged
        txtcpcool.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.cpcool.Value(cbocpcooluom.Text), Utils.numform)
    End Sub

    Private Sub cbotcool_inuom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbotcool_inuom.SelectedIndexChanged
        txttcool_in.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.Tcool_in.Value(cbotcool_inuom.Text), Utils.numform)
    End Sub

    Private Sub cboTventuom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTventuom.SelectedIndexChanged
        txtTvent.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.tvent.Value(cboTventuom.Text), Utils.numform)
    End Sub

    Private Sub _cboinitbasis_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _cboinitbasis_2.SelectedIndexChanged
        ' The three basis combos share one handler and pass their own index to it, here 2.
        cboinitbasis_Click(2)
    End Sub

    Private Sub _cboinitbasis_0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _cboinitbasis_0.SelectedIndexChanged
        cboinitbasis_Click(0)
    End Sub

    Private Sub _cboinitbasis_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _cboinitbasis_1.SelectedIndexChanged
        cboinitbasis_Click(1)
    End Sub

    ''' <summary>
    ''' The composition grid's unit: every component variable of the basis is put in it, so an
    ''' edited cell is stored in the unit shown.
    ''' </summary>
    Private Sub cbocompuom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbocompuom.SelectedIndexChanged
        ' A SelectedIndex of -1 means nothing is selected; returning here keeps every component's
        ' unit from being set to the combo's text with no selection.
        If cbocompuom.SelectedIndex < 0 Then Exit Sub
        ' Every component in Utils.compset gets the new unit before the grid is rebuilt, so the
        ' values shown and the unit used to validate an edit stay the same.
        For Each comp In Utils.compset
            GetIniVar(CStr(comp)).Units = cbocompuom.Text
        Next
        build_flexgridini()
    End Sub

    Private Sub cboQruom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboQruom.SelectedIndexChanged
        ' Same pattern as above, for the qr quantity shown in txtQr.
        txtQr.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.qr.Value(cboQruom.Text), Utils.numform)
    End Sub

    Private Sub cboTmeduom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTmeduom.SelectedIndexChanged
        txtTmed.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.T_med.Value(cboTmeduom.Text), Utils.numform)
    End Sub

    Private Sub cboTmedinuom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTmedinuom.SelectedIndexChanged
        txtTmedin.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.Tmed_in.Value(cboTmedinuom.Text), Utils.numform)
    End Sub

    Private Sub cboUAuom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboUAuom.SelectedIndexChanged
        txtUA.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.UA.Value(cboUAuom.Text), Utils.numform)
    End Sub

    Private Sub cbotcooluom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbotcooluom.SelectedIndexChanged
        txtTcool.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.Tcool.Value(cbotcooluom.Text), Utils.numform)
    End Sub

    Private Sub cbouacooluom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbouacooluom.SelectedIndexChanged
        txtuacool.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.UAcool.Value(cbouacooluom.Text), Utils.numform)
    End Sub

    Private Sub cbouambuom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbouambuom.SelectedIndexChanged
        txtuamb.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.Uenv.Value(cbouambuom.Text), Utils.numform)
    End Sub

    Private Sub cbouintuom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbouintuom.SelectedIndexChanged
        txtuint.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.U_int.Value(cbouintuom.Text), Utils.numform)
    End Sub

    Private Sub cbouwalluom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbouwalluom.SelectedIndexChanged
        txtuwall.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.u_wall.Value(cbouwalluom.Text), Utils.numform)
    End Sub

    Private Sub cbouvwalluom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbouvwalluom.SelectedIndexChanged
        txtuvwall.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.uv_wall.Value(cbouvwalluom.Text), Utils.numform)
    End Sub

    Private Sub cboulwalluom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboulwalluom.SelectedIndexChanged
        txtulwall.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.ul_wall.Value(cboulwalluom.Text), Utils.numform)
    End Sub

    Private Sub cbotempuom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbotempuom.SelectedIndexChanged
        ' Temperature is shown in whichever scale the combo holds, and the value is converted by
        ' ControlContext.T.Value rather than here.
        txttemp.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.T.Value(cbotempuom.Text), Utils.numform)
    End Sub

    Private Sub cbotmassuom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbotmassuom.SelectedIndexChanged
        ' Total mass comes from ControlContext.Mm and total moles in the next handler from
        ' ControlContext.m, each in the unit of its own combo.
        txttmass.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.Mm.Value(cbotmassuom.Text), Utils.numform)
    End Sub

    Private Sub cbotmolesuom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbotmolesuom.SelectedIndexChanged
        txttmoles.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.m.Value(cbotmolesuom.Text), Utils.numform)
    End Sub

    Private Sub cbovolluom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbovolluom.SelectedIndexChanged
        ' The liquid volume box follows the same pattern: ControlContext.Vl is read in the
        ' selected unit and formatted with Utils.numform.
        txtvoll.Text = DynamicsShared.VBUtils_class.FormatAsString(ControlContext.Vl.Value(cbovolluom.Text), Utils.numform)
    End Sub
End Class
