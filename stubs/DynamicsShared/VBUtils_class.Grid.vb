' Stand-in for the maker's shared library (DynamicsShared), which is not to be had: the grid
' helpers of VBUtils_class that the forms call for their UltraGrids (edit mode, keys, column
' widths, look) and the check-and-store of a number typed in a grid cell.
Option Strict Off

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Public Class VBUtils_class

    ''' <summary>Puts the grid's active cell into edit mode (nothing if it is read-only).</summary>
    Public Shared Sub EnterGridEditMode(ByVal grid As UltraGrid)
        grid.EnterEditMode()
    End Sub

    ''' <summary>Keys pressed in a grid whose cell is being edited: Enter and Tab end the edit
    ''' keeping the typed text; Escape ends it dropping the text and sets saveChange False, so
    ''' the form's AfterExitEditMode handler puts the stored value back. Other keys, and any key
    ''' while no cell is edited, are left alone.</summary>
    Public Shared Sub UltraGrid_KeyDown(ByVal cell As UltraGridCell, ByRef grid As UltraGrid, ByVal e As KeyEventArgs, ByRef saveChange As Boolean)
        If Not grid.IsInEditMode Then Exit Sub
        Select Case e.KeyCode
            Case Keys.Enter
                grid.ExitEditMode(False)
                e.Handled = True ' stay on the cell
            Case Keys.Tab
                grid.ExitEditMode(False)
                e.Handled = True
            Case Keys.Escape
                saveChange = False
                grid.ExitEditMode(True)
                e.Handled = True
        End Select
    End Sub

    ''' <summary>Spreads the grid's width over its columns, keeping their proportions.</summary>
    Public Shared Sub ResizeGrid(ByVal grid As UltraGrid)
        Dim cols = grid.DisplayLayout.Bands(0).Columns
        Dim avail As Integer = grid.ClientSize.Width - 3
        Dim rowHeight As Integer = grid.Font.Height + 9
        If (grid.Rows.Count + 1) * rowHeight > grid.ClientSize.Height Then avail -= SystemInformation.VerticalScrollBarWidth
        Dim total As Integer = 0
        For Each c As UltraGridColumn In cols
            total += c.Width
        Next
        If avail <= 0 OrElse total <= 0 Then Exit Sub
        Dim used As Integer = 0
        For i As Integer = 0 To cols.Count - 1
            Dim w As Integer
            If i = cols.Count - 1 Then
                w = avail - used
            Else
                w = CInt(Math.Floor(cols(i).Width * CDbl(avail) / total))
            End If
            cols(i).Width = Math.Max(20, w)
            used += cols(i).Width
        Next
    End Sub

    ''' <summary>The usual look of an edit grid (component/holdup grids).</summary>
    Public Shared Sub Set_Grid_Layout(ByVal layout As UltraGridLayout)
        layout.CaptionVisible = DefaultableBoolean.False
        layout.Override.RowSelectors = DefaultableBoolean.False
        layout.Override.CellClickAction = CellClickAction.EditAndSelectText
        layout.ScrollBounds = ScrollBounds.ScrollToFill
    End Sub

    ''' <summary>The look of a copied (two-row name/value) grid such as the reaction grid.</summary>
    Public Shared Sub Set_GridCopy_Layout(ByVal layout As UltraGridLayout)
        Set_Grid_Layout(layout)
    End Sub

    ''' <summary>After a grid cell's edit: if saveChanges and the cell's text is a number, stores
    ''' it in var in the given units ("Current Units"/"CurrentUnits"/"" = the variable's own); then
    ''' shows the stored value in the cell, formatted. Text that is not a number, or an edit not
    ''' to be saved, just puts the stored value back.</summary>
    Public Sub GridEdit_CheckandSet(ByVal cell As UltraGridCell, ByVal var As Object, ByVal units As Object, ByVal format As String, ByVal saveChanges As Boolean)
        Dim u As String = CStr(units)
        If saveChanges AndAlso IsNumeric(cell.Text) Then StoreValue(var, u, cell.Text)
        cell.Value = FormatAsString(ReadValue(var, u), format)
    End Sub

End Class
