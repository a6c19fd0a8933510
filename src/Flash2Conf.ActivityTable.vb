' Builds a two-row reaction table for the configuration picked in CboRxn. Row 0 shows reaction
' names and row 1 their editable activity values. BuildTable2 gets the names from GetRxnActName,
' rebuilds the columns of ultraDataSource2, rebinds UltraGrid_Reaction, then fills and styles the
' cells from ControlContext.IRxnCfgModel(i).RxnAct.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Flash2Conf
    Inherits DynamicsShared.UserControlBase

#Region "other code"

    Friend Sub BuildTable2()

        Dim i As Short
        Dim c As New Collection

        ' i stays 0 and c stays empty when there are no reaction configurations. The
        ' configuration read is the one chosen in CboRxn.
        If ControlContext.NRxnCfg.value > 0 Then
            ' FindStringExact returns a zero-based index, or -1 when the text is absent, so the
            ' third entry gives i = 3 and an unmatched text gives i = 0.
            i = CboRxn.FindStringExact(CboRxn.Text) + 1
            GetRxnActName(i, c)
        End If

        Dim j As Short

        With ultraDataSource2
            ' Reset drops the earlier rows and columns, so each call rebuilds the layout rather
            ' than adding to it.
            .Reset()
            .Rows.SetCount(2)
            .Band.Columns.Add("c1", GetType(String))
        End With

        ' Column names follow the 1-based Collection, so three reactions give c2, c3 and c4 after
        ' c1.
        For j = 1 To c.Count
            ultraDataSource2.Band.Columns.Add("c" & CStr(j + 1))
        Next

        ' The header styling below indexes Columns(1), so at least one column besides c1 must
        ' exist.
        If c.Count = 0 Then ultraDataSource2.Band.Columns.Add("c_placeholder")

        With UltraGrid_Reaction
            ' Clearing DataSource first makes the grid rebind to the rebuilt columns.
            .DataSource = Nothing
            .DataSource = ultraDataSource2
            .DisplayLayout.Bands(0).Columns(0).Header.Appearance.BackColor = System.Drawing.SystemColors.Control
            .DisplayLayout.Bands(0).Columns(1).Header.Appearance.BackColor = System.Drawing.SystemColors.Control
            .DisplayLayout.Bands(0).Columns(0).Width = CInt(60)
            .DisplayLayout.Bands(0).Columns(0).Header.Caption = String.Empty
            .DisplayLayout.Bands(0).Columns(0).CellActivation = Activation.NoEdit
            .DisplayLayout.Bands(0).Columns(0).CellAppearance.BackColorDisabled = System.Drawing.SystemColors.Control
            .DisplayLayout.Bands(0).Columns(0).CellAppearance.ForeColorDisabled = Color.Black
            .Rows(0).Cells("c1").Value = "Name"
            .Rows(1).Cells("c1").Value = "Value"
            .Rows(0).Cells("c1").Appearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Rows(1).Cells("c1").Appearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Rows(0).Cells("c1").Appearance.BackColor = System.Drawing.SystemColors.Control
            .Rows(1).Cells("c1").Appearance.BackColor = System.Drawing.SystemColors.Control

            ' Column c(j+1) holds reaction c(j): its name is read-only and its value is editable.
            For j = 1 To c.Count
                .Rows(0).Cells("c" & CStr(j + 1)).Value = c(j)
                ' c is only filled when i was set. Each reaction name is the key into RxnAct.
                .Rows(1).Cells("c" & CStr(j + 1)).Value = ControlContext.IRxnCfgModel(i).RxnAct(c(j)).value
                .Rows(0).Cells("c" & CStr(j + 1)).Activation = Activation.NoEdit
                .Rows(0).Cells("c" & CStr(j + 1)).Appearance.ForeColorDisabled = Color.Black
                .Rows(0).Cells("c" & CStr(j + 1)).Appearance.BackColor = System.Drawing.SystemColors.Control
                .Rows(0).Cells("c" & CStr(j + 1)).Appearance.TextHAlign = Infragistics.Win.HAlign.Center
                .Rows(1).Cells("c" & CStr(j + 1)).Activation = Activation.AllowEdit
            Next

            If c.Count = 0 Then
                .Rows(0).Cells("c_placeholder").Activation = Activation.NoEdit
                .Rows(0).Cells("c_placeholder").Appearance.BackColor = System.Drawing.SystemColors.Control
                .Rows(1).Cells("c_placeholder").Activation = Activation.NoEdit
            End If

            ' All captions are blanked, so the Name row serves as the visible header.
            For Each column As Infragistics.Win.UltraWinGrid.UltraGridColumn In .DisplayLayout.Bands(0).Columns
                column.Header.Caption = String.Empty
            Next
        End With
    End Sub

#End Region

End Class
