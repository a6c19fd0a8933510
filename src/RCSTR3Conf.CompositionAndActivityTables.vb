' Fills and edits two Infragistics grids on the RCSTR3Conf control. UltraGrid1 lists the
' components of the list chosen in cboComponent, with values in the unit chosen in cbocompuom.
' UltraGrid_Reaction shows the activity names and values of the reaction set chosen in CboRxn.
' Each Build routine resets its UltraDataSource, sizes it, rebinds the grid and then writes cell
' values and appearance. In the reaction grid, row 0 holds names and row 1 holds values, and
' column index i matches item i of the 1-based activity collection, which is how edits are mapped
' back to ControlContext.IRxnCfgModel; the _saveChangeforGridReaction flag decides whether an
' exited edit is kept or undone.
Imports DynamicsShared
Imports DynamicsShared.VBUtils_class

Partial Public Class RCSTR3Conf
    Inherits DynamicsShared.UserControlBase

    'Ultragrids

    'Build Table
    Friend Sub BuildTable()
        Dim comp As String, n As Integer

        ' The combo text is the key into Simulation.Properties.ComponentList, so the table follows
        ' whichever list the combo shows.
        comp = cboComponent.Text

        With ultraDataSource
            ' Reset clears earlier columns and rows so repeated calls don't pile up columns; the
            ' row count is set to one row per component in the chosen list.
            .Reset()
            .Band.Columns.Add("Component", GetType(String))
            .Band.Columns.Add("Value", GetType(String))
            .Rows.SetCount(Simulation.Properties.ComponentList(comp).Components.count)
        End With

        With UltraGrid1
            ' Clearing DataSource first makes the grid rebind to the rebuilt source, which raises
            ' InitializeLayout again before the formatting below is applied.
            .DataSource = Nothing
            .DataSource = ultraDataSource

            If .DisplayLayout.Bands(0).Columns.Count <> 0 AndAlso .Rows.Count <> 0 Then
                ' If the first row has no cells, the method leaves before filling values, setting
                ' the active cell or resizing the grid.
                If .Rows(0).Cells.Count = 0 Then
                    Exit Sub
                End If

                .DisplayLayout.Bands(0).Columns(0).Header.Caption = "Component"
                .DisplayLayout.Bands(0).Columns(1).Header.Caption = "Value"

                .DisplayLayout.Bands(0).Columns(0).Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Center

                .DisplayLayout.Bands(0).Columns(0).Header.Appearance.BackColor = System.Drawing.SystemColors.Control
                .DisplayLayout.Bands(0).Columns(1).Header.Appearance.BackColor = System.Drawing.SystemColors.Control

                ' Component names are read-only; only the Value column accepts edits.
                .DisplayLayout.Bands(0).Columns(0).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
                .DisplayLayout.Bands(0).Columns(0).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center

                .DisplayLayout.Bands(0).Columns(0).CellAppearance.BackColorDisabled = System.Drawing.SystemColors.Control
                .DisplayLayout.Bands(0).Columns(0).CellAppearance.ForeColorDisabled = System.Drawing.Color.Black
                .DisplayLayout.Bands(0).Columns(0).CellAppearance.BackColor = System.Drawing.SystemColors.Control
                .DisplayLayout.Bands(0).Columns(1).CellAppearance.BackColor = System.Drawing.SystemColors.Window

                .DisplayLayout.Bands(0).Columns(1).CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit

            End If

            ' n counts from 1 while grid rows count from 0, so component n goes into row n-1; for
            ' example the third component fills Rows(2).
            n = 1
            For Each txt As String In Simulation.Properties.ComponentList(comp).Components
                .Rows(n - 1).Cells("Component").Value = txt
                ' Each value is read in the unit shown in cbocompuom and then formatted with
                ' ininumform, so the grid stores text rather than numbers.
                Dim value As Double = GetIniVar(txt).value(cbocompuom.Text)
                .Rows(n - 1).Cells("Value").Value = VBUtils_class.FormatAsString(value, ininumform)
                n = n + 1
            Next

            ' Focus starts on the first Value cell so the user can type straight away.
            If .Rows.Count <> 0 Then .ActiveCell = .Rows(0).Cells(1)
        End With
        ResizeGrid(UltraGrid1)
    End Sub
    'InitializeLayout
    Private Sub UltraGrid1_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout
        ' Runs on every rebind, so the shared layout is applied before BuildTable sets its own
        ' captions and appearance.
        Set_Grid_Layout(e.Layout)
    End Sub

    Friend Sub BuildTable2()

        Dim i As Short
        Dim rxnacts As New Collection
        Dim rxn As Short

        ' rxnacts is filled only when the configuration has reactions; otherwise the grid gets the
        ' placeholder column. The set shown is the one chosen in CboRxn.
        rxn = CboRxn.FindStringExact(CboRxn.Text) + 1
        ' FindStringExact returns -1 when the text matches no item, so rxn is 0 then and no
        ' activities are loaded, leaving only the placeholder column.
        If ControlContext.NRxnCfg.value > 0 And rxn > 0 Then ' If CFG file have reactions
            GetRxnActName(rxn, rxnacts)
        End If

        'populate table
        With ultraDataSource2
            .Reset()
            ' Two fixed rows: row 0 for activity names and row 1 for their values; column c1 holds
            ' the row labels.
            .Rows.SetCount(2)
            .Band.Columns.Add("c1", GetType(String))
        End With

        '' Add Extra Reations
        For i = 1 To rxnacts.Count
            ' Activity i goes in column c(i+1), at column index i; for example the second activity
            ' is column c3 at index 2, which matches rxnacts(2) in AfterExitEditMode.
            ultraDataSource2.Band.Columns.Add("c" + (i + 1).ToString)
        Next
        ''If no reactions add dummy column
        If rxnacts.Count = 0 Then
            ' The placeholder makes sure a second column exists, which the Columns(1) header
            ' setting below relies on.
            ultraDataSource2.Band.Columns.Add("c_placeholder")
        End If

        'Table appearance
        With UltraGrid_Reaction
            .DataSource = Nothing
            .DataSource = ultraDataSource2
            .DisplayLayout.Bands(0).Columns(0).Header.Appearance.BackColor = System.Drawing.SystemColors.Control
            .DisplayLayout.Bands(0).Columns(1).Header.Appearance.BackColor = System.Drawing.SystemColors.Control
            .DisplayLayout.Bands(0).Columns(0).Width = 60
            .DisplayLayout.Bands(0).Columns(0).Header.Caption = String.Empty
            .DisplayLayout.Bands(0).Columns(0).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit 'cell names not editable
            .DisplayLayout.Bands(0).Columns(0).CellAppearance.BackColorDisabled = System.Drawing.SystemColors.Control
            .DisplayLayout.Bands(0).Columns(0).CellAppearance.ForeColorDisabled = System.Drawing.Color.Black

            .Rows(0).Cells("c1").Value = "Name"
            .Rows(1).Cells("c1").Value = "Value"
            .Rows(0).Cells("c1").Appearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Rows(1).Cells("c1").Appearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Rows(0).Cells("c1").Appearance.BackColor = System.Drawing.SystemColors.Control
            .Rows(1).Cells("c1").Appearance.BackColor = System.Drawing.SystemColors.Control

            For i = 1 To rxnacts.Count
                .Rows(0).Cells("c" + (i + 1).ToString).Value = rxnacts(i)
                ' Only the reaction set chosen in CboRxn is shown and edited.
                .Rows(1).Cells("c" + (i + 1).ToString).Value = ControlContext.IRxnCfgModel(rxn).RxnAct(rxnacts(i)).value
                ' Name cells are locked one by one; BeforeEnterEditMode also cancels any edit
                ' started on row 0.
                .Rows(0).Cells("c" + (i + 1).ToString).Activation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
                .Rows(0).Cells("c" + (i + 1).ToString).Appearance.ForeColorDisabled = System.Drawing.Color.Black
                .Rows(0).Cells("c" + (i + 1).ToString).Appearance.BackColor = System.Drawing.SystemColors.Control
                .Rows(0).Cells("c" + (i + 1).ToString).Appearance.TextHAlign = Infragistics.Win.HAlign.Center

                '' Show values of reactions
                .Rows(1).Cells("c" + (i + 1).ToString).Activation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit
            Next

            ''If no reactions 
            If rxnacts.Count = 0 Then
                ' With no reactions, both placeholder cells are locked so nothing can be typed
                ' into an empty set.
                .Rows(0).Cells("c_placeholder").Activation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
                .Rows(0).Cells("c_placeholder").Appearance.BackColor = System.Drawing.SystemColors.Control
                .Rows(1).Cells("c_placeholder").Activation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            End If

            'Erase Headers
            For Each col As Infragistics.Win.UltraWinGrid.UltraGridColumn In .DisplayLayout.Bands(0).Columns
                ' Every header is blanked, including c1 and the placeholder, because row 0 already
                ' carries the names.
                col.Header.Caption = String.Empty
                col.Header.Appearance.BackColor = System.Drawing.SystemColors.Control
            Next

        End With

    End Sub
    Private Sub UltraGrid_Reaction_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid_Reaction.InitializeLayout
        Set_GridCopy_Layout(e.Layout)
    End Sub
    Private Sub UltraGrid_Reaction_DoubleClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickCellEventArgs) Handles UltraGrid_Reaction.DoubleClickCell
        ' Edit mode starts only on value-row cells outside the label column.
        If e.Cell.Column.Index > 0 AndAlso e.Cell.Row.Index > 0 Then
            EnterGridEditMode(UltraGrid_Reaction)
        End If
    End Sub
    Private Sub UltraGrid_Reaction_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid_Reaction.AfterExitEditMode
        'Exit After changing in grid-reaction cell value.
        Dim rxn As Short
        Dim rxnacts As New Collection

        ' There is nothing to save when no cell is active or the cell holds no value.
        If UltraGrid_Reaction.ActiveCell Is Nothing OrElse UltraGrid_Reaction.ActiveCell.Value Is Nothing Then
            Exit Sub
        End If

        ' Only value-row edits are written back; row 0 holds names and cannot be edited.
        If UltraGrid_Reaction.ActiveCell.Row.Index = 1 Then 'If the edited cell has a key activcell

            ' With no reactions configured, rxn stays 0 and rxnacts stays empty. A typed text
            ' that names no set falls back to set 1.
            If ControlContext.NRxnCfg.value > 0 Then
                rxn = CboRxn.FindStringExact(CboRxn.Text) + 1
                If rxn = 0 Then rxn = 1
                GetRxnActName(rxn, rxnacts)
            End If

            ' When the flag is set, the typed value goes into the model activity named by rxnacts
            ' at the cell's column index. Otherwise the model value is written back into the cell,
            ' undoing the edit, and the flag is set again so the next edit is saved.
            If _saveChangeforGridReaction Then
                ControlContext.IRxnCfgModel(rxn).RxnAct(rxnacts(UltraGrid_Reaction.ActiveCell.Column.Index)).value = UltraGrid_Reaction.ActiveCell.Value
            Else
                UltraGrid_Reaction.ActiveCell.Value = ControlContext.IRxnCfgModel(rxn).RxnAct(rxnacts(UltraGrid_Reaction.ActiveCell.Column.Index)).value ' Set Actual value 
                _saveChangeforGridReaction = True
            End If
        End If
    End Sub
    Private Sub UltraGrid_Reaction_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles UltraGrid_Reaction.KeyDown
        Dim grid As Infragistics.Win.UltraWinGrid.UltraGrid
        Dim RxnGridCell As Infragistics.Win.UltraWinGrid.UltraGridCell

        grid = UltraGrid_Reaction
        RxnGridCell = grid.ActiveCell

        If RxnGridCell IsNot Nothing Then ' Set Allow edits to componentwise cell range
            ' Only value cells outside the label column get the shared key handling, which
            ' receives the cell, the grid and _saveChangeforGridReaction.
            If RxnGridCell.Column.Index > 0 AndAlso RxnGridCell.Row.Index = 1 Then
                'Exits simulation trace edit mode, if enter/tab/escape is pressed.
                VBUtils_class.UltraGrid_KeyDown(RxnGridCell, grid, e, _saveChangeforGridReaction)
                UltraGrid_Reaction = grid
                Exit Sub
            End If
        End If
    End Sub
    Private Sub UltraGrid_Reaction_BeforeEnterEditMode(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles UltraGrid_Reaction.BeforeEnterEditMode
        If UltraGrid_Reaction.ActiveCell Is Nothing Then
            Exit Sub
        End If

        ' Cancels editing of the name row however edit mode is requested, not only by
        ' double-click.
        If UltraGrid_Reaction.ActiveCell.Row.Index = 0 Then
            e.Cancel = True
        End If
    End Sub


End Class
