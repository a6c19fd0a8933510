Imports DynamicsShared.KineticsComponents
Imports DynamicsShared.SimulationStructureModels
Imports DynamicsShared.ReactionPackageModels.ReactionPackageModel
Imports DynamicsShared


Partial Public Class Flash2Conf
    Inherits DynamicsShared.UserControlBase

    Private Sub InitRxnCfgListBox()
        'Initialize the Reaction Configuration Listbox List1 with the list of all configurations.
        'List2 is the list of reactions in the operation and the one that will be used for the rxncfg section

        Dim i, j As Short
        Dim rxncfghold As String

        List1.Items.Clear()
        List2.Items.Clear()

        For i = 1 To RxnCfgInstances.Count
            List1.Items.Add(RxnCfgInstances.Item(i))
        Next i

        ' iRxnCfg runs from 1 to NRxnCfg.
        For i = 1 To ControlContext.NRxnCfg.value
            rxncfghold = StructureName(ControlContext.iRxnCfg(i))

            List2.Items.Add((rxncfghold))
            For j = 1 To List1.Items.Count
                ' ListBox items are zero-based while iRxnCfg and the Collections are one-based.
                ' Only the first exact match is removed, so a set already in use is not offered
                ' again.
                If List1.Items.Item(j - 1).Equals(rxncfghold) Then
                    List1.Items.RemoveAt(j - 1)
                    Exit For
                End If
            Next j
        Next i
    End Sub

    Private Sub InitCboRxn()
        'initialize the combo box with the items in list2
        Dim i As Short

        CboRxn.Items.Clear()
        For i = 0 To List2.Items.Count - 1
            CboRxn.Items.Add(List2.Items(i))
        Next i
        If (CboRxn.Items.Count > 0) Then
            ' Selects the first set in use, or clears the text when none is configured.
            CboRxn.Text = CboRxn.Items.Item(0).ToString()
        Else
            CboRxn.Text = ""
        End If

    End Sub

    Private Sub UpdateButton()
        'Update the add and remove buttons
        'Add button can be clicked only if list1.items.count > 0

        If List1.Items.Count > 0 Then
            cmdSel.Enabled = True
            cmdSelAll.Enabled = True
        Else
            cmdSel.Enabled = False
            cmdSelAll.Enabled = False
        End If
        If List2.Items.Count > 0 Then
            cmdUnsel.Enabled = True
            cmdUnselAll.Enabled = True
        Else
            cmdUnsel.Enabled = False
            cmdUnselAll.Enabled = False
        End If
    End Sub

    Private Sub UpdateEditRxnButton()
        ' Editing needs at least one set in use.
        cmdEditRxn.Enabled = List2.Items.Count > 0
    End Sub

    ''' <summary>
    ''' Releases the references held by the utilities and the user form.
    ''' </summary>
    Public Sub UserShutdownControl() 'RKSimUserControl
        'Clean up form
        Utils.MyTab = Nothing
        Utils.compset = Nothing
        Form_User.ControlContext = Nothing
    End Sub

    Public Sub GetStructureInstances(ByRef StructRefObj As Object, ByRef StructureType As String, _
                              ByRef StructCntr As Collection, ByRef StructInst As Collection)
        'Gets a list of structures and structure containers in the flowsheet given a structure type
        Dim Flowsheet As Object
        Dim Structs As Object
        Dim Struct As Object
        Dim StructContainers As Object
        Dim StructContainer As Object

        Flowsheet = StructRefObj.Parent.Parent
        ' The flowsheet is taken as the grandparent of the reference.
        Structs = Flowsheet.resolve(StructRefObj.value)
        StructContainers = Flowsheet.StructureContainers

        For Each StructContainer In StructContainers
            Struct = StructContainer.structures
            For Each Struct In Struct
                If Struct.TypeName = StructureType Then
                    StructCntr.Add(StructContainer.name)
                    StructInst.Add(Struct.name)
                End If
            Next
        Next StructContainer
    End Sub

    Public Sub GetARTRxnStructureInstances(ByRef StructCntr As Collection, ByRef StructInst As Collection)
        'Gets a list of structures and structure containers in the flowsheet given a structure type
        Dim Flowsheet As Object
        Dim Structs As Object
        Dim Struct As Object
        Dim StructContainers As Object
        Dim StructContainer As Object
        Dim StructureType As String

        StructureType = "ARTRxnCfg"

        ' Scans every container in the flowsheet, so the same name may appear under more than one
        ' container.
        Flowsheet = ControlContext.Application.Simulation.Flowsheet
        StructContainers = Flowsheet.StructureContainers

        For Each StructContainer In StructContainers
            Structs = StructContainer.structures
            For Each Struct In Structs
                ' Exact, case-sensitive type match.
                If Struct.TypeName.Equals(StructureType) Then
                    StructCntr.Add(StructContainer.name)
                    StructInst.Add(Struct.name)
                End If
            Next
        Next StructContainer
    End Sub

    Public Function StructureName(ByRef StructRefObj As Object) As String
        'Returns the short structure name

        Dim FlowSheet As Object
        Dim Structs As Object
        ' The flowsheet is taken as the grandparent of the reference.
        FlowSheet = StructRefObj.Parent.Parent
        Structs = FlowSheet.resolve(StructRefObj.value)
        Return (Structs.name)
    End Function

    Private Sub UpdateRxnCfg()
        'Update the RxnCfg object
        Dim i, j As Short
        Dim StructureName As String
        ' The count is set before entries 1 to count are written; entries past it are left
        ' untouched.
        ControlContext.NRxnCfg.value = List2.Items.Count
        For i = 1 To List2.Items.Count
            'form the full rxn name from structure instances and containers list
            StructureName = List2.Items.Item(i - 1)
            For j = 1 To RxnCfgInstances.Count
                ' Case-insensitive match. The first container recorded for the name wins, and an
                ' unmatched name is written bare.
                If StrComp(RxnCfgInstances.Item(j), StructureName, CompareMethod.Text) = 0 Then
                    ' Builds the full reference, e.g. Reactions.R1, from the container paired at
                    ' the same index.
                    StructureName = RxnCfgContainers.Item(j) & "." & StructureName
                    Exit For
                End If
            Next j
            ControlContext.iRxnCfg(i).value = StructureName
        Next i
        BuildTable2()
    End Sub

    Public Sub AddStructure(ByRef StructName As String)
        Dim FlowSheet As Object
        Dim StructContainers As Object
        Dim StructContainer As Object
        Dim ReactionStructCntr As Boolean
        Dim Structs As Object
        Dim StructureType As String

        FlowSheet = ControlContext.Application.Simulation.Flowsheet
        StructContainers = FlowSheet.StructureContainers
        ReactionStructCntr = False
        For Each StructContainer In StructContainers
            ' Case-insensitive, so an existing container spelled differently is not added again.
            If StrComp(StructContainer.name, "Reactions", CompareMethod.Text) = 0 Then ReactionStructCntr = True
        Next StructContainer

        If Not ReactionStructCntr Then FlowSheet.AddStructureContainer("Reactions")
        StructContainer = FlowSheet.Reactions

        ' With no set configured there is no type to copy, so ARTRxnCfg is used; otherwise the new
        ' set takes the type of the first configured one.
        If ControlContext.NRxnCfg.value = 0 Then
            ' Inserting a new structure into the flowsheet is complicated because we need
            ' to notify the formulation manager of the change.  Therefore, the best way
            ' to add a structure to the flowsheet is by calling the AddStructure method
            ' of the target flowsheet.  However, in order to add a structure to the flowsheet
            ' we will also need to have an object to represent the structure.  Since this
            ' control is for configuring the type of reaction that will be used, we can
            ' query the Application layer to create a instance of a reaction structure.
            ' Once the structure object has been created, we can add the structure to the
            ' flowsheet using AddStructure.
            StructureType = "ARTRxnCfg"
            Structs = StructContainer.AddStructure(StructureType, StructName)
        Else
            ' In future code from above, the AddStructure is called with the
            ' type of structure and the instance name of the structure to be used
            ' in the flowsheet.  In many tool kits, the developer will know the 
            ' type of structure that is going to be added to the flowsheet.  Therefore,
            ' the type of structure used with AddStructure can be hard-coded into
            ' the tool kit.  However, since these reaction structures are polymorphic,
            ' it is better to determine the structure type that should be used.  This 
            ' way, if you change which structure type should be used in the flowsheet 
            ' to represent reactions, then you will not need to re-compile the tool kit 
            ' to make use of the new structure type.
            StructureType = ControlContext.iRxnCfg(1).StructureType
            Structs = StructContainer.AddStructure(StructureType, StructName)
        End If
        ' The instance and its container are added together so both Collections stay index-aligned
        ' for UpdateRxnCfg.
        RxnCfgInstances.Add(StructName)
        RxnCfgContainers.Add("Reactions")

    End Sub

    Public Sub GetRxnActName(ByRef iRxnCfg As Short, ByRef actname As Collection)

        'reads the rxnact in rxncfg and adds each one to the list
        Dim RxnAct, Act, holdact As Object
        Dim str As String = "RxnAct(""" 'string to identify the beginning
        Dim i As Short, j As Short
        Dim var As String

        RxnAct = ControlContext.resolve("IRxnCfgModel(" & CShort(iRxnCfg) & ").RxnAct")
        ' The caller's collection is replaced, not appended to.
        actname = New Collection
        For Each Act In RxnAct
            var = Act.name
            i = InStrRev(var, str)
            j = InStrRev(var, ControlChars.Quote)
            ' Names look like ...RxnAct("R1"); the text between the last RxnAct(" and the last
            ' quote is kept. With A.RxnAct("R1"), i = 3 and j = 13, so Substring(10, 2) gives R1.
            ' Each name must hold both markers.
            var = var.Substring(i + Len(str) - 1, j - i - Len(str))
            actname.Add(var)
        Next Act
    End Sub

    Private Sub UltraGrid1_DoubleClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickCellEventArgs) Handles UltraGrid1.DoubleClickCell
        ' Only the Value column goes into edit mode; Component is read-only.
        If e.Cell.Column.Key = "Value" Then VBUtils_class.EnterGridEditMode(UltraGrid1)
    End Sub


    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid1.InitializeLayout
        VBUtils_class.Set_Grid_Layout(e.Layout)
    End Sub

    Friend Sub BuildTable()

        Dim value As Double
        Dim i As Integer
        Dim CompList As String
        Dim c As String

        CompList = cboComponent.Text

        With ultraDataSource
            ' Reset drops the old schema before the two columns are added again.
            .Reset()
            .Band.Columns.Add("Component", GetType(String))
            .Band.Columns.Add("Value", GetType(String))
            ' Rows are sized from compset, but filled from the component list named in
            ' cboComponent; the two must have the same count.
            .Rows.SetCount(Utils.compset.count)
        End With
        With UltraGrid1
            ' Clearing the source first makes the grid rebind to the new schema.
            .DataSource = Nothing
            .DataSource = ultraDataSource

            'Set the attributes for the first two columns of the free form table
            If .DisplayLayout.Bands(0).Columns.Count = 0 OrElse .Rows.Count = 0 OrElse .Rows(0).Cells.Count() = 0 Then Exit Sub
            .DisplayLayout.Bands(0).Columns(0).Header.Caption = "Component"
            .DisplayLayout.Bands(0).Columns(1).Header.Caption = "Value"
            .DisplayLayout.Bands(0).Columns(0).Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Center 'Add code to center column
            .DisplayLayout.Bands(0).Columns(0).Header.Appearance.BackColor = SystemColors.Control
            .DisplayLayout.Bands(0).Columns(1).Header.Appearance.BackColor = SystemColors.Control
            .DisplayLayout.Bands(0).Columns(0).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            .DisplayLayout.Bands(0).Columns(0).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .DisplayLayout.Bands(0).Columns(0).CellAppearance.BackColorDisabled = SystemColors.Control
            .DisplayLayout.Bands(0).Columns(0).CellAppearance.ForeColorDisabled = Color.Black

            .DisplayLayout.Bands(0).Columns(0).CellAppearance.BackColor = SystemColors.Control
            .DisplayLayout.Bands(0).Columns(1).CellAppearance.BackColor = SystemColors.Window
            .DisplayLayout.Bands(0).Columns(1).CellActivation = Infragistics.Win.UltraWinGrid.Activation.AllowEdit

            i = 1

            For Each c In Simulation.Properties.ComponentList(CompList).Components
                .Rows(i - 1).Cells("Component").Value = c

                ' Values are read in the unit chosen in cbocompuom and shown in the ininumform
                ' format.
                value = GetIniVar(c).value(cbocompuom.Text)
                .Rows(i - 1).Cells("Value").Value = VBUtils_class.FormatAsString(value, ininumform)


                i = i + 1
            Next
            ' Starts focus on the first editable cell.
            .ActiveCell = .Rows(0).Cells(1)
        End With


        VBUtils_class.ResizeGrid(UltraGrid1)

    End Sub

    Private Sub UltraGrid_Reaction_DoubleClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickCellEventArgs) Handles UltraGrid_Reaction.DoubleClickCell
        ' The first column holds labels and is not edited.
        If e.Cell.Column.Index > 0 Then VBUtils_class.EnterGridEditMode(UltraGrid_Reaction)
    End Sub
    Private Sub UltraGrid_Reaction_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid_Reaction.InitializeLayout
        VBUtils_class.Set_GridCopy_Layout(e.Layout)
    End Sub

    'Call update only after exiting edit mode. 
    Private Sub UltraGrid1_AfterExitEditMode(sender As Object, e As EventArgs) Handles UltraGrid1.AfterExitEditMode
        If UltraGrid1.ActiveCell IsNot Nothing AndAlso UltraGrid1.ActiveCell.Value IsNot Nothing Then
            ' Validation gets the flag as it stood before this edit. The flag is then set so later
            ' edits are saved.
            Table1_ValidateEdit(UltraGrid1.ActiveCell, UltraGrid1.ActiveCell.Row.Index, _saveChange)
            _saveChange = True
        End If
    End Sub

    Private Sub UltraGrid1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles UltraGrid1.KeyDown

        Dim cell As Infragistics.Win.UltraWinGrid.UltraGridCell = UltraGrid1.ActiveCell

        If cell IsNot Nothing AndAlso cell.Column.Index > 0 Then
            Dim uGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid = UltraGrid1
            ' The helper takes the grid ByRef.
            VBUtils_class.UltraGrid_KeyDown(cell, uGrid1, e, _saveChange)
            ' Writing back through the WithEvents field keeps the Handles clauses bound to the
            ' grid the helper leaves.
            UltraGrid1 = uGrid1
        End If
    End Sub

End Class
