' Handles edits in the reaction and composition grids, and shows or hides pages of the
' configuration tabs. Edits to row index 1 of the reaction grid are written to the reaction
' configuration model. When the shared save flag is off, the edit is undone from the model
' instead, and the key handler passes that flag to UltraGrid_KeyDown. Composition cells are
' checked against their row's variable, and non-numeric text in UltraGrid1 keeps the cell in edit
' mode.
Option Strict Off
Option Explicit On

Imports Infragistics.Win.UltraWinGrid
Imports System.Collections.Generic
Imports DynamicsShared.VBUtils_class
Partial Public Class Flash2Conf
    Inherits DynamicsShared.UserControlBase

#Region "Global Variables"

#End Region

    '20061229 - TFS 7565

    Public Delegate Sub ControlContextChangeEventHandler()

    Private Sub UltraGrid_Reaction_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraGrid_Reaction.AfterExitEditMode
        Dim Reaction As Short
        If UltraGrid_Reaction.ActiveCell IsNot Nothing AndAlso UltraGrid_Reaction.ActiveCell.Value IsNot Nothing Then
            If UltraGrid_Reaction.ActiveCell.Row.Index = 1 Then

                ' Arr is read below by grid column index to pick the RxnAct entry for the edited
                ' cell.
                Dim Arr As New Collection
                If ControlContext.NRxnCfg.value > 0 Then
                    ' FindStringExact gives -1 for no match, which becomes 0 here; a match at list
                    ' index 2 selects set 3.
                    Reaction = CboRxn.FindStringExact(CboRxn.Text) + 1
                    ' A typed text that names no set edits set 1.
                    If Reaction = 0 Then Reaction = 1
                    GetRxnActName(Reaction, Arr)
                End If

                ' With the flag off, the edit is discarded by resetting the cell from the model,
                ' and the flag is turned back on so the next edit is saved.
                If _saveChangeforGridReaction Then
                    ControlContext.IRxnCfgModel(Reaction).RxnAct(Arr.Item(UltraGrid_Reaction.ActiveCell.Column.Index)).value = UltraGrid_Reaction.ActiveCell.Value
                Else
                    UltraGrid_Reaction.ActiveCell.Value = ControlContext.IRxnCfgModel(Reaction).RxnAct(Arr.Item(UltraGrid_Reaction.ActiveCell.Column.Index)).value
                    _saveChangeforGridReaction = True
                End If
            End If
        End If
    End Sub
    Private Sub UltraGrid_Reaction_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UltraGrid_Reaction.KeyDown
        Dim cell As UltraGridCell = UltraGrid_Reaction.ActiveCell

        ' Column 0 and rows other than index 1 keep the grid's default key handling.
        If cell IsNot Nothing AndAlso cell.Column.Index > 0 AndAlso _
        cell.Row.Index = 1 Then
            UltraGrid_KeyDown(cell, UltraGrid_Reaction, e, _saveChangeforGridReaction)
        End If

    End Sub


    ''' <summary>
    ''' Each of the three basis combos passes its own index to the shared cboinitbasis_Click.
    ''' </summary>
    Private Sub _cboinitbasis_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _cboinitbasis_2.SelectedIndexChanged
        cboinitbasis_Click(2)
    End Sub
    Private Sub _cboinitbasis_0_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _cboinitbasis_0.SelectedIndexChanged
        cboinitbasis_Click(0)
    End Sub
    Private Sub _cboinitbasis_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _cboinitbasis_1.SelectedIndexChanged
        cboinitbasis_Click(1)
    End Sub
    Private Sub cbocompuom_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbocompuom.SelectedIndexChanged
        ' Table1_ValidateEdit also reads this unit text when checking cells.
        BuildTable()
    End Sub


#Region "Private Methods"

    Private Sub HideTab(ByVal tab As System.Windows.Forms.TabControl, ByVal pageName As String)
        For Each page As TabPage In tab.TabPages
            ' Only pageName is trimmed, so a page whose own name has surrounding spaces never
            ' matches.
            If page.Name.Equals(pageName.Trim()) Then
                tab.TabPages.Remove(page)
                ' Leaving at once is needed, because continuing a For Each after removing from
                ' TabPages throws.
                Exit For
            End If
        Next
    End Sub


    Private Sub ShowTab(ByVal tab As System.Windows.Forms.TabControl, ByVal pageName As String, ByVal index As Short)
        For Each page As TabPage In tab.TabPages
            If page.Name = pageName Then
                Return
            End If
        Next

        ' Only these eleven pages can be restored, and a name not among them inserts nothing.
        Dim lstTabPageCollection As Generic.List(Of TabPage) = New Generic.List(Of TabPage)
        lstTabPageCollection.Add(_SSTabrcstrconfig_TabPage0)
        lstTabPageCollection.Add(_SSTabrcstrconfig_TabPage1)
        lstTabPageCollection.Add(_SSTabrcstrconfig_TabPage2)
        lstTabPageCollection.Add(_SSTabrcstrconfig_TabPage3)
        lstTabPageCollection.Add(_SSTabrcstrconfig_TabPage4)
        lstTabPageCollection.Add(_SSTabrcstrconfig_TabPage5)
        lstTabPageCollection.Add(_SSTabrcstrconfig_TabPage6)
        lstTabPageCollection.Add(_tabHeating_TabPage0)
        lstTabPageCollection.Add(_tabHeating_TabPage1)
        lstTabPageCollection.Add(_tabHeating_TabPage2)
        lstTabPageCollection.Add(_tabHeating_TabPage3)

        For Each page As TabPage In lstTabPageCollection
            If page.Name.ToString().Equals(pageName.Trim()) Then
                ' Inserting at Count appends, so any index past the end also appends: with 3
                ' pages, index 5 puts the page at 3.
                If index <= tab.TabPages.Count Then
                    tab.TabPages.Insert(index, page)
                Else
                    tab.TabPages.Insert(tab.TabPages.Count, page)
                End If
                Exit For
            End If
        Next
    End Sub

    Public Sub Table1_ValidateEdit(ByRef gridEdit As Infragistics.Win.UltraWinGrid.UltraGridCell, ByVal Row As Integer, ByVal saveChanges As Boolean) 'TFS20635 added saveChanges
        ' Grid rows start at 0 while compset is read from 1, so row 0 uses compset(1). The cell is
        ' stored in the unit the grid shows; the variable keeps its own, in which Normalise sums.
        IniVar = GetIniVar(Utils.compset(Row + 1))
        ' IniVar is a field, so this call uses the value set on the line above; saveChanges is
        ' passed through unchanged.
        Utils.GridEdit_CheckandSet(gridEdit, IniVar, cbocompuom.Text, ininumform, saveChanges) 'TFS20635 added saveChanges
    End Sub


    '20080530:Bug19172 - Validate if the entry is valid
    Private Sub UltraGrid1_BeforeExitEditMode(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeExitEditModeEventArgs) Handles UltraGrid1.BeforeExitEditMode
        Dim numericValue As Double

        ' TryParse fails on empty text too, so clearing a cell is refused like "12a"; setting
        ' Cancel keeps the cell in edit mode.
        If Not Double.TryParse(UltraGrid1.ActiveCell.Text, numericValue) Then
            ADMsgBox("The value you have entered is not numeric", vbExclamation, Nothing)
            e.Cancel = True
        End If
    End Sub
#End Region

End Class
